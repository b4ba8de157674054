Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any Handles clause on these names attach to the control. Assigning a new
    ''' control to a field moves its handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are plain TextBox fields, so any text can be typed in. Code reading them has to handle
    ''' empty and non-numeric values itself.
    ''' </summary>
    Friend WithEvents first_skill_per As System.Windows.Forms.TextBox
    Friend WithEvents skill_per_20 As System.Windows.Forms.TextBox
    Friend WithEvents skill_per_40 As System.Windows.Forms.TextBox
    Friend WithEvents skill_per_60 As System.Windows.Forms.TextBox
    Friend WithEvents skill_per_80 As System.Windows.Forms.TextBox
    Friend WithEvents skill_per_100 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend makes these fields visible across the whole assembly, so renaming one breaks every
    ''' reference to it outside this file as well.
    ''' </summary>
    Friend WithEvents app_stop_count As System.Windows.Forms.TextBox
    Friend WithEvents check_app_safety As System.Windows.Forms.CheckBox
    Friend WithEvents app_delay As System.Windows.Forms.TextBox
    Friend WithEvents app_lv As System.Windows.Forms.TextBox
    Friend WithEvents combo_app_type As System.Windows.Forms.ComboBox
    Friend WithEvents app_hp As System.Windows.Forms.TextBox
    Friend WithEvents check_app_switch As System.Windows.Forms.CheckBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents round_speed As System.Windows.Forms.TextBox
    Friend WithEvents start_time As System.Windows.Forms.TextBox
    Friend WithEvents degree_inclement As System.Windows.Forms.TextBox
    Friend WithEvents combo_round_direc As System.Windows.Forms.ComboBox
    Friend WithEvents round_area As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Only one RadioButton per parent container can be checked at a time. These five act as a
    ''' single choice only while they share one parent.
    ''' </summary>
    Friend WithEvents radio_round_type_4 As System.Windows.Forms.RadioButton
    Friend WithEvents radio_round_type_3 As System.Windows.Forms.RadioButton
    Friend WithEvents radio_round_type_2 As System.Windows.Forms.RadioButton
    Friend WithEvents radio_round_type_1 As System.Windows.Forms.RadioButton
    Friend WithEvents radio_round_type_0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents msg_time As System.Windows.Forms.TextBox
    Friend WithEvents check_random_msg As System.Windows.Forms.CheckBox
    Friend WithEvents check_homuntalk As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents check_auto_friend_load As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents check_active_priority As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The same rule applies here. These two exclude each other only while they share a parent
    ''' container.
    ''' </summary>
    Friend WithEvents radio_atk_priority1_homun As System.Windows.Forms.RadioButton
    Friend WithEvents radio_atk_priority1_owner As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents radio_sideatk_lv3 As System.Windows.Forms.RadioButton
    Friend WithEvents radio_sideatk_lv2 As System.Windows.Forms.RadioButton
    Friend WithEvents radio_sideatk_lv1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents hateful_lv As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaskedTextBox limits what can be typed to its Mask. Changing these fields to TextBox removes
    ''' that limit, and reading code would then get unfiltered text.
    ''' </summary>
    Friend WithEvents no_skill_Dark As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents no_skill_holy As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents no_skill_mdef2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents no_skill_mdef1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents check_owner_cover As System.Windows.Forms.CheckBox
    Friend WithEvents check_sit_ramble As System.Windows.Forms.CheckBox
    Friend WithEvents Label67 As System.Windows.Forms.Label

End Class
