Imports System.Runtime.InteropServices


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses anywhere in Form1 bind to these controls' events.
    ''' Form1_Load fills battle_range, sbr_time, mc_lv, bl_lv, bl_hp, combo_atk_accel, combo_mc_type
    ''' and the semi_auto_sbr, mc and bl check boxes from the file.
    ''' </summary>
    Friend WithEvents combo_atk_accel As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents battle_range As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents combo_mc_type As System.Windows.Forms.ComboBox
    Friend WithEvents check_mc_switch As System.Windows.Forms.CheckBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents sbr_time As System.Windows.Forms.TextBox
    Friend WithEvents check_semi_auto_sbr As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents bl_hp As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents bl_lv As System.Windows.Forms.TextBox
    Friend WithEvents check_bl_switch As System.Windows.Forms.CheckBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents mc_lv As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label

    ''' <summary>
    ''' Full path of the settings file. It holds only the bare name until Form1_Load adds the
    ''' startup folder in front of it, and every GetPrivateProfileInt call in the handler passes it.
    ''' </summary>
    Private iniFileName As String

    ''' <summary>
    ''' Win32 reader for one integer entry of an INI file. It returns nDefault when the file,
    ''' section or key is absent, which is how every setting here falls back to 0. CharSet.Auto
    ''' marshals the strings in the platform's native character set.
    ''' </summary>
    <DllImport("KERNEL32.DLL", CharSet:=CharSet.Auto)> _
    Public Shared Function GetPrivateProfileInt(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal nDefault As Int32, ByVal lpFileName As String) As Int32
    End Function

    ''' <summary>
    ''' Runs once as the form loads. Nothing is written back and no value is range-checked, so
    ''' whatever integer the file holds reaches the controls as is. With no config.ini at all, every
    ''' read returns 0. Text boxes then show "0" and each choice takes its code-0 option, while
    ''' check boxes and any group with no case for 0 keep their designer state.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iniFileName = "config.ini"
        Dim ini_path As String = Application.StartupPath
        ' A separator is added only when StartupPath lacks one. A folder of D:\Tools gives
        ' D:\Tools\config.ini, and a root such as D:\ does not become D:\\config.ini.
        If ini_path.EndsWith("\") = False Then ini_path += "\"
        iniFileName = ini_path + iniFileName
        ' Every setting is read into these locals first, so the block after the reads can apply
        ' all flags and codes in one place. They are all Int32 because the API returns only
        ' integers.
        Dim tmp_act_type As Int32, tmp_act_type_switch As Int32, tmp_wait_range As Int32, tmp_atk_priority1 As Int32, tmp_atk_priority2 As Int32, tmp_active_priority As Int32, tmp_che_search_range As Int32, tmp_hom_search_range As Int32, tmp_owner_target As Int32, tmp_h_attack_hp_max As Int32, tmp_h_attack_sp_max As Int32, tmp_lv_filter As Int32, tmp_idiot_lv As Int32, tmp_predator_lv As Int32, tmp_no_skill_lv As Int32, tmp_atk_range As Int32, tmp_skl_range As Int32, tmp_maai_range As Int32, tmp_maai_switch As Int32, tmp_option_mode As Int32, tmp_no_side_atk As Int32, tmp_near_pc As Int32, tmp_near_pc_range As Int32, tmp_atk_pc_to_mob As Int32, tmp_atk_mob_to_pc As Int32, tmp_as_switch As Int32, tmp_first_skill As Int32, tmp_skill_on_attack As Int32, tmp_skill_sp As Int32, tmp_as_type As Int32, tmp_auto_skill_lv As Int32, tmp_skill_delay As Int32, tmp_boost_hp As Int32
        Dim tmp_first_skill_per As Int32, tmp_skill_per_20 As Int32, tmp_skill_per_40 As Int32, tmp_skill_per_60 As Int32, tmp_skill_per_80 As Int32, tmp_skill_per_100 As Int32, tmp_app_switch As Int32, tmp_app_hp As Int32, tmp_app_type As Int32, tmp_app_lv As Int32, tmp_app_delay As Int32, tmp_safety As Int32, tmp_app_stop_count As Int32, tmp_round_type As Int32, tmp_round_area As Int32, tmp_round_direc As Int32, tmp_degree_inclement As Int32, tmp_start_time As Int32, tmp_round_speed As Int32, tmp_homuntalk As Int32, tmp_random_msg As Int32, tmp_msg_time As Int32, tmp_auto_friend_load As Int32, tmp_sideatk_lv As Int32, tmp_hateful_lv As Int32, tmp_no_skill_mdef1 As Int32, tmp_no_skill_mdef2 As Int32, tmp_no_skill_holy As Int32, tmp_no_skill_Dark As Int32, tmp_battle_range As Int32, tmp_atk_accel As Int32, tmp_owner_cover As Int32, tmp_ramble As Int32, tmp_semi_auto_sbr As Int32, tmp_sbr_time As Int32, tmp_mc_switch As Int32, tmp_mc_type As Int32, tmp_mc_lv As Int32, tmp_bl_switch As Int32, tmp_bl_lv As Int32, tmp_bl_hp As Int32


        '行動設定
        tmp_act_type = GetPrivateProfileInt("setting", "act_type", 0, iniFileName)
        tmp_act_type_switch = GetPrivateProfileInt("setting", "act_type_switch", 0, iniFileName)
        tmp_wait_range = GetPrivateProfileInt("setting", "wait_range", 0, iniFileName)
        ' Assigning an Int32 to Text relies on implicit conversion to its decimal string, so 0
        ' shows as "0" and 15 as "15". The same pattern repeats for every text box below.
        wait_range.Text = tmp_wait_range
        tmp_atk_priority1 = GetPrivateProfileInt("setting", "atk_priority1", 0, iniFileName)
        tmp_atk_priority2 = GetPrivateProfileInt("setting", "atk_priority2", 0, iniFileName)
        tmp_active_priority = GetPrivateProfileInt("setting", "active_priority", 0, iniFileName)
        tmp_che_search_range = GetPrivateProfileInt("setting", "che_search_range", 0, iniFileName)
        che_search_range.Text = tmp_che_search_range
        tmp_hom_search_range = GetPrivateProfileInt("setting", "hom_search_range", 0, iniFileName)
        hom_search_range.Text = tmp_hom_search_range
        tmp_owner_target = GetPrivateProfileInt("setting", "owner_target", 0, iniFileName)
        tmp_h_attack_hp_max = GetPrivateProfileInt("setting", "h_attack_hp_max", 0, iniFileName)
        h_attack_hp_max.Text = tmp_h_attack_hp_max
        tmp_h_attack_sp_max = GetPrivateProfileInt("setting", "h_attack_sp_max", 0, iniFileName)
        h_attack_sp_max.Text = tmp_h_attack_sp_max
        tmp_lv_filter = GetPrivateProfileInt("setting", "lv_filter", 0, iniFileName)
        tmp_idiot_lv = GetPrivateProfileInt("setting", "idiot_lv", 0, iniFileName)
        idiot_lv.Text = tmp_idiot_lv
        tmp_predator_lv = GetPrivateProfileInt("setting", "predator_lv", 0, iniFileName)
        predator_lv.Text = tmp_predator_lv
        tmp_no_skill_lv = GetPrivateProfileInt("setting", "no_skill_lv", 0, iniFileName)
        no_skill_lv.Text = tmp_no_skill_lv
        tmp_atk_range = GetPrivateProfileInt("setting", "atk_range", 0, iniFileName)
        atk_range.Text = tmp_atk_range
        tmp_skl_range = GetPrivateProfileInt("setting", "skl_range", 0, iniFileName)
        skl_range.Text = tmp_skl_range
        tmp_maai_range = GetPrivateProfileInt("setting", "maai_range", 0, iniFileName)
        ' maai_switch is read here but only reaches its check box in the flag block further down,
        ' while maai_range is shown at once.
        tmp_maai_switch = GetPrivateProfileInt("setting", "maai_switch", 0, iniFileName)
        maai_range.Text = tmp_maai_range
        tmp_option_mode = GetPrivateProfileInt("setting", "option_mode", 0, iniFileName)
        tmp_no_side_atk = GetPrivateProfileInt("setting", "no_side_atk", 0, iniFileName)
        tmp_near_pc = GetPrivateProfileInt("setting", "near_pc", 0, iniFileName)
        tmp_near_pc_range = GetPrivateProfileInt("setting", "near_pc_range", 0, iniFileName)
        near_pc_range.Text = tmp_near_pc_range
        tmp_atk_pc_to_mob = GetPrivateProfileInt("setting", "atk_pc_to_mob", 0, iniFileName)
        tmp_atk_mob_to_pc = GetPrivateProfileInt("setting", "atk_mob_to_pc", 0, iniFileName)

        'スキル（オートスキル）関係
        tmp_as_switch = GetPrivateProfileInt("setting", "as_switch", 0, iniFileName)
        tmp_first_skill = GetPrivateProfileInt("setting", "first_skill", 0, iniFileName)
        tmp_skill_on_attack = GetPrivateProfileInt("setting", "skill_on_attack", 0, iniFileName)
        tmp_skill_sp = GetPrivateProfileInt("setting", "skill_sp", 0, iniFileName)
        skill_sp.Text = tmp_skill_sp
        tmp_as_type = GetPrivateProfileInt("setting", "as_type", 0, iniFileName)
        tmp_auto_skill_lv = GetPrivateProfileInt("setting", "auto_skill_lv", 0, iniFileName)
        auto_skill_lv.Text = tmp_auto_skill_lv
        tmp_skill_delay = GetPrivateProfileInt("setting", "skill_delay", 0, iniFileName)
        skill_delay.Text = tmp_skill_delay
        tmp_boost_hp = GetPrivateProfileInt("setting", "boost_hp", 0, iniFileName)
        boost_hp.Text = tmp_boost_hp
        ' The skill_per values are read from 100 down to 20. Each lands in its own box, so their
        ' order among themselves does not affect the result.
        tmp_skill_per_100 = GetPrivateProfileInt("setting", "skill_per_100", 0, iniFileName)
        skill_per_100.Text = tmp_skill_per_100
        tmp_skill_per_80 = GetPrivateProfileInt("setting", "skill_per_80", 0, iniFileName)
        skill_per_80.Text = tmp_skill_per_80
        tmp_skill_per_60 = GetPrivateProfileInt("setting", "skill_per_60", 0, iniFileName)
        skill_per_60.Text = tmp_skill_per_60
        tmp_skill_per_40 = GetPrivateProfileInt("setting", "skill_per_40", 0, iniFileName)
        skill_per_40.Text = tmp_skill_per_40
        tmp_skill_per_20 = GetPrivateProfileInt("setting", "skill_per_20", 0, iniFileName)
        skill_per_20.Text = tmp_skill_per_20
        tmp_first_skill_per = GetPrivateProfileInt("setting", "first_skill_per", 0, iniFileName)
        first_skill_per.Text = tmp_first_skill_per

        tmp_app_switch = GetPrivateProfileInt("setting", "app_switch", 0, iniFileName)
        tmp_app_hp = GetPrivateProfileInt("setting", "app_hp", 0, iniFileName)
        app_hp.Text = tmp_app_hp
        tmp_app_type = GetPrivateProfileInt("setting", "app_type", 0, iniFileName)
        tmp_app_lv = GetPrivateProfileInt("setting", "app_lv", 0, iniFileName)
        app_lv.Text = tmp_app_lv
        tmp_app_delay = GetPrivateProfileInt("setting", "app_delay", 0, iniFileName)
        app_delay.Text = tmp_app_delay
        ' The key app_safety differs from the variable name tmp_safety. The key strings must match
        ' the file, so renaming a variable must leave its key string unchanged.
        tmp_safety = GetPrivateProfileInt("setting", "app_safety", 0, iniFileName)
        tmp_app_stop_count = GetPrivateProfileInt("setting", "app_stop_count", 0, iniFileName)
        app_stop_count.Text = tmp_app_stop_count
        'ラウンド設定
        tmp_round_type = GetPrivateProfileInt("setting", "round_type", 0, iniFileName)
        tmp_round_area = GetPrivateProfileInt("setting", "round_area", 0, iniFileName)
        round_area.Text = tmp_round_area
        tmp_round_direc = GetPrivateProfileInt("setting", "round_direc", 0, iniFileName)
        tmp_degree_inclement = GetPrivateProfileInt("setting", "degree_inclement", 0, iniFileName)
        degree_inclement.Text = tmp_degree_inclement
        tmp_start_time = GetPrivateProfileInt("setting", "start_time", 0, iniFileName)
        start_time.Text = tmp_start_time
        tmp_round_speed = GetPrivateProfileInt("setting", "round_speed", 0, iniFileName)
        round_speed.Text = tmp_round_speed


        ' homuntalk, random_msg and auto_friend_load are held until the flag block. Only msg_time
        ' has a text box to fill at this point.
        tmp_homuntalk = GetPrivateProfileInt("setting", "homuntalk", 0, iniFileName)
        tmp_random_msg = GetPrivateProfileInt("setting", "random_msg", 0, iniFileName)
        tmp_msg_time = GetPrivateProfileInt("setting", "msg_time", 0, iniFileName)
        msg_time.Text = tmp_msg_time
        tmp_auto_friend_load = GetPrivateProfileInt("setting", "auto_friend_load", 0, iniFileName)

        tmp_sideatk_lv = GetPrivateProfileInt("setting", "sideatk_lv", 0, iniFileName)
        tmp_hateful_lv = GetPrivateProfileInt("setting", "hateful_lv", 0, iniFileName)
        hateful_lv.Text = tmp_hateful_lv
        tmp_no_skill_mdef1 = GetPrivateProfileInt("setting", "no_skill_mdef1", 0, iniFileName)
        no_skill_mdef1.Text = tmp_no_skill_mdef1
        tmp_no_skill_mdef2 = GetPrivateProfileInt("setting", "no_skill_mdef2", 0, iniFileName)
        no_skill_mdef2.Text = tmp_no_skill_mdef2
        tmp_no_skill_holy = GetPrivateProfileInt("setting", "no_skill_holy", 0, iniFileName)
        no_skill_holy.Text = tmp_no_skill_holy
        tmp_no_skill_Dark = GetPrivateProfileInt("setting", "no_skill_Dark", 0, iniFileName)
        no_skill_Dark.Text = tmp_no_skill_Dark
        '戦闘補助に追加
        tmp_battle_range = GetPrivateProfileInt("setting", "battle_range", 0, iniFileName)
        battle_range.Text = tmp_battle_range
        tmp_atk_accel = GetPrivateProfileInt("setting", "atk_accel", 0, iniFileName)
        tmp_owner_cover = GetPrivateProfileInt("setting", "owner_cover", 0, iniFileName)
        ' The key sit_ramble does not match the name tmp_ramble. It is the key string, not the
        ' variable, that must stay in step with the file.
        tmp_ramble = GetPrivateProfileInt("setting", "sit_ramble", 0, iniFileName)
        tmp_semi_auto_sbr = GetPrivateProfileInt("setting", "semi_auto_sbr", 0, iniFileName)
        tmp_sbr_time = GetPrivateProfileInt("setting", "sbr_time", 0, iniFileName)
        sbr_time.Text = tmp_sbr_time

        ' mc_switch and mc_type are applied to controls at the end. Only mc_lv goes into a text
        ' box here.
        tmp_mc_switch = GetPrivateProfileInt("setting", "mc_switch", 0, iniFileName)
        tmp_mc_type = GetPrivateProfileInt("setting", "mc_type", 0, iniFileName)
        tmp_mc_lv = GetPrivateProfileInt("setting", "mc_lv", 0, iniFileName)
        mc_lv.Text = tmp_mc_lv

        tmp_bl_switch = GetPrivateProfileInt("setting", "bl_switch", 0, iniFileName)
        tmp_bl_lv = GetPrivateProfileInt("setting", "bl_lv", 0, iniFileName)
        bl_lv.Text = tmp_bl_lv
        tmp_bl_hp = GetPrivateProfileInt("setting", "bl_hp", 0, iniFileName)
        bl_hp.Text = tmp_bl_hp

        '行動設定１
        If tmp_act_type = 1 Then check_act_type.Checked = True
        ' Flags are applied one way only. Exactly 1 checks the box, while 0 or any other number
        ' leaves it as the designer set it, so this block never unchecks anything.
        If tmp_act_type_switch = 1 Then check_act_type_switch.Checked = True
        ' Any nonzero atk_priority1 selects radio_atk_priority1_homun, so only 0 picks the owner
        ' button.
        If tmp_atk_priority1 = 0 Then
            radio_atk_priority1_owner.Checked = True
        Else
            radio_atk_priority1_homun.Checked = True
        End If
        ' Codes 0 to 3 each select one radio button; for example, atk_priority2 = 2 selects
        ' radio_lvhigh. A value outside that range matches no case and leaves the group untouched.
        Select Case tmp_atk_priority2
            Case 0
                radio_dist_hom.Checked = True
            Case 1
                radio_dist_owner.Checked = True
            Case 2
                radio_lvhigh.Checked = True
            Case 3
                radio_lvlow.Checked = True
        End Select
        If tmp_active_priority = 1 Then check_active_priority.Checked = True
        If tmp_owner_target = 1 Then check_owner_target.Checked = True
        If tmp_lv_filter = 1 Then check_lv_filter.Checked = True
        If tmp_maai_switch = 1 Then check_maai_switch.Checked = True
        If tmp_option_mode = 1 Then check_option_mode.Checked = True
        If tmp_no_side_atk = 1 Then check_no_side_atk.Checked = True
        If tmp_near_pc = 1 Then check_near_pc.Checked = True
        If tmp_atk_pc_to_mob = 1 Then check_atk_pc_to_mob.Checked = True
        If tmp_atk_mob_to_pc = 1 Then check_atk_mob_to_pc.Checked = True

        'スキル設定
        If tmp_as_switch = 1 Then check_as_switch.Checked = True
        If tmp_first_skill = 1 Then check_first_skill.Checked = True
        If tmp_skill_on_attack = 1 Then check_skill_on_attack.Checked = True
        ' as_type 0 shows "％" and every other value shows "実値". A stray value such as 5 therefore
        ' still lands on the second choice. app_type below follows the same rule.
        If tmp_as_type = 0 Then
            combo_as_type.Text = "％"
        Else
            combo_as_type.Text = "実値"
        End If
        If tmp_app_switch = 1 Then check_app_switch.Checked = True
        If tmp_app_type = 0 Then
            combo_app_type.Text = "％"
        Else
            combo_app_type.Text = "実値"
        End If
        If tmp_safety = 1 Then check_app_safety.Checked = True
        'ラウンド設定

        Select Case tmp_round_type
            ' Codes 0 to 4 map by number to radio_round_type_0 through radio_round_type_4. Any
            ' other value selects none of them.
            Case 0
                radio_round_type_0.Checked = True
            Case 1
                radio_round_type_1.Checked = True
            Case 2
                radio_round_type_2.Checked = True
            Case 3
                radio_round_type_3.Checked = True
            Case 4
                radio_round_type_4.Checked = True
        End Select
        ' Direction is stored as a sign: 1 shows "左回り" and -1 shows "右回り". A 0 or any other value
        ' leaves the combo text unchanged.
        If tmp_round_direc = 1 Then
            combo_round_direc.Text = "左回り"
        ElseIf tmp_round_direc = -1 Then
            combo_round_direc.Text = "右回り"
        End If


        If tmp_homuntalk = 1 Then check_homuntalk.Checked = True
        If tmp_random_msg = 1 Then check_random_msg.Checked = True
        If tmp_auto_friend_load = 1 Then check_auto_friend_load.Checked = True

        ' Unlike the other groups, there is no case for 0. A missing sideatk_lv key, which reads
        ' as 0, leaves every radio_sideatk_lv button in its designer state.
        Select Case tmp_sideatk_lv
            Case 1
                radio_sideatk_lv1.Checked = True
            Case 2
                radio_sideatk_lv2.Checked = True
            Case 3
                radio_sideatk_lv3.Checked = True
        End Select

        ' atk_accel 0 to 2 picks the low, middle or high entry; for example, 1 gives
        ' "中（ATTACK2回）". Other values leave the combo text as it was.
        Select Case tmp_atk_accel
            Case 0
                combo_atk_accel.Text = "低（ATTACK1回）"
            Case 1
                combo_atk_accel.Text = "中（ATTACK2回）"
            Case 2
                combo_atk_accel.Text = "高（ATTACK3回）"
        End Select


        If tmp_owner_cover = 1 Then check_owner_cover.Checked = True
        If tmp_ramble = 1 Then check_sit_ramble.Checked = True
        If tmp_semi_auto_sbr = 1 Then check_semi_auto_sbr.Checked = True

        If tmp_mc_switch = 1 Then check_mc_switch.Checked = True
        ' mc_type 0 shows "戦闘時" and 1 shows "常時", with no fallback for other values. mc_lv and
        ' check_mc_switch come from separate keys, so the handler ties none of the three to the
        ' others.
        Select Case tmp_mc_type
            Case 0
                combo_mc_type.Text = "戦闘時"
            Case 1
                combo_mc_type.Text = "常時"
        End Select
        ' bl_switch only checks its box. bl_lv and bl_hp were already shown as numbers above and
        ' are not gated by this flag in the handler.
        If tmp_bl_switch = 1 Then check_bl_switch.Checked = True


    End Sub
End Class
