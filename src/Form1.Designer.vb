<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.wait_range = New System.Windows.Forms.TextBox()
        Me.check_act_type_switch = New System.Windows.Forms.CheckBox()
        Me.check_act_type = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.battle_range = New System.Windows.Forms.TextBox()
        Me.check_active_priority = New System.Windows.Forms.CheckBox()
        Me.check_owner_target = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.hom_search_range = New System.Windows.Forms.TextBox()
        Me.che_search_range = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radio_lvlow = New System.Windows.Forms.RadioButton()
        Me.radio_lvhigh = New System.Windows.Forms.RadioButton()
        Me.radio_dist_owner = New System.Windows.Forms.RadioButton()
        Me.radio_dist_hom = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radio_atk_priority1_homun = New System.Windows.Forms.RadioButton()
        Me.radio_atk_priority1_owner = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.combo_atk_accel = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.check_option_mode = New System.Windows.Forms.CheckBox()
        Me.maai_range = New System.Windows.Forms.TextBox()
        Me.check_maai_switch = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.skl_range = New System.Windows.Forms.TextBox()
        Me.atk_range = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.hateful_lv = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.no_skill_lv = New System.Windows.Forms.TextBox()
        Me.predator_lv = New System.Windows.Forms.TextBox()
        Me.idiot_lv = New System.Windows.Forms.TextBox()
        Me.check_lv_filter = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.h_attack_sp_max = New System.Windows.Forms.TextBox()
        Me.h_attack_hp_max = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.radio_sideatk_lv3 = New System.Windows.Forms.RadioButton()
        Me.radio_sideatk_lv2 = New System.Windows.Forms.RadioButton()
        Me.radio_sideatk_lv1 = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.check_atk_mob_to_pc = New System.Windows.Forms.CheckBox()
        Me.check_atk_pc_to_mob = New System.Windows.Forms.CheckBox()
        Me.near_pc_range = New System.Windows.Forms.TextBox()
        Me.check_near_pc = New System.Windows.Forms.CheckBox()
        Me.check_no_side_atk = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.check_owner_cover = New System.Windows.Forms.CheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.no_skill_Dark = New System.Windows.Forms.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.no_skill_holy = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.no_skill_mdef2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.no_skill_mdef1 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.first_skill_per = New System.Windows.Forms.TextBox()
        Me.skill_per_20 = New System.Windows.Forms.TextBox()
        Me.skill_per_40 = New System.Windows.Forms.TextBox()
        Me.skill_per_60 = New System.Windows.Forms.TextBox()
        Me.skill_per_80 = New System.Windows.Forms.TextBox()
        Me.skill_per_100 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.boost_hp = New System.Windows.Forms.TextBox()
        Me.skill_delay = New System.Windows.Forms.TextBox()
        Me.auto_skill_lv = New System.Windows.Forms.TextBox()
        Me.combo_as_type = New System.Windows.Forms.ComboBox()
        Me.skill_sp = New System.Windows.Forms.TextBox()
        Me.check_skill_on_attack = New System.Windows.Forms.CheckBox()
        Me.check_first_skill = New System.Windows.Forms.CheckBox()
        Me.check_as_switch = New System.Windows.Forms.CheckBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.bl_hp = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.bl_lv = New System.Windows.Forms.TextBox()
        Me.check_bl_switch = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.mc_lv = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.combo_mc_type = New System.Windows.Forms.ComboBox()
        Me.check_mc_switch = New System.Windows.Forms.CheckBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.sbr_time = New System.Windows.Forms.TextBox()
        Me.check_semi_auto_sbr = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.app_stop_count = New System.Windows.Forms.TextBox()
        Me.check_app_safety = New System.Windows.Forms.CheckBox()
        Me.app_delay = New System.Windows.Forms.TextBox()
        Me.app_lv = New System.Windows.Forms.TextBox()
        Me.combo_app_type = New System.Windows.Forms.ComboBox()
        Me.app_hp = New System.Windows.Forms.TextBox()
        Me.check_app_switch = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.check_sit_ramble = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.round_speed = New System.Windows.Forms.TextBox()
        Me.start_time = New System.Windows.Forms.TextBox()
        Me.degree_inclement = New System.Windows.Forms.TextBox()
        Me.combo_round_direc = New System.Windows.Forms.ComboBox()
        Me.round_area = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.radio_round_type_4 = New System.Windows.Forms.RadioButton()
        Me.radio_round_type_3 = New System.Windows.Forms.RadioButton()
        Me.radio_round_type_2 = New System.Windows.Forms.RadioButton()
        Me.radio_round_type_1 = New System.Windows.Forms.RadioButton()
        Me.radio_round_type_0 = New System.Windows.Forms.RadioButton()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.check_auto_friend_load = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.msg_time = New System.Windows.Forms.TextBox()
        Me.check_random_msg = New System.Windows.Forms.CheckBox()
        Me.check_homuntalk = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(2, 119)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(470, 380)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.wait_range)
        Me.TabPage1.Controls.Add(Me.check_act_type_switch)
        Me.TabPage1.Controls.Add(Me.check_act_type)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(462, 355)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "全般"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(117, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "マス離れたらケミの近くへ帰る"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "ケミから"
        '
        'wait_range
        '
        Me.wait_range.Location = New System.Drawing.Point(51, 50)
        Me.wait_range.Name = "wait_range"
        Me.wait_range.Size = New System.Drawing.Size(60, 19)
        Me.wait_range.TabIndex = 2
        '
        'check_act_type_switch
        '
        Me.check_act_type_switch.AutoSize = True
        Me.check_act_type_switch.Location = New System.Drawing.Point(6, 28)
        Me.check_act_type_switch.Name = "check_act_type_switch"
        Me.check_act_type_switch.Size = New System.Drawing.Size(248, 16)
        Me.check_act_type_switch.TabIndex = 1
        Me.check_act_type_switch.Text = "アクティブ/ノンアクティブ切り替え機能を使用する"
        Me.check_act_type_switch.UseVisualStyleBackColor = True
        '
        'check_act_type
        '
        Me.check_act_type.AutoSize = True
        Me.check_act_type.Location = New System.Drawing.Point(6, 6)
        Me.check_act_type.Name = "check_act_type"
        Me.check_act_type.Size = New System.Drawing.Size(119, 16)
        Me.check_act_type.TabIndex = 0
        Me.check_act_type.Text = "アクティブで行動する"
        Me.check_act_type.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.check_active_priority)
        Me.TabPage2.Controls.Add(Me.check_owner_target)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(462, 355)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "索敵"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label69)
        Me.GroupBox13.Controls.Add(Me.Label71)
        Me.GroupBox13.Controls.Add(Me.battle_range)
        Me.GroupBox13.Location = New System.Drawing.Point(213, 211)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(173, 49)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "戦闘可能範囲"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(123, 21)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(23, 12)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "マス"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 21)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(39, 12)
        Me.Label71.TabIndex = 2
        Me.Label71.Text = "ケミから"
        '
        'battle_range
        '
        Me.battle_range.Location = New System.Drawing.Point(57, 18)
        Me.battle_range.Name = "battle_range"
        Me.battle_range.Size = New System.Drawing.Size(60, 19)
        Me.battle_range.TabIndex = 0
        '
        'check_active_priority
        '
        Me.check_active_priority.AutoSize = True
        Me.check_active_priority.Location = New System.Drawing.Point(7, 83)
        Me.check_active_priority.Name = "check_active_priority"
        Me.check_active_priority.Size = New System.Drawing.Size(163, 16)
        Me.check_active_priority.TabIndex = 3
        Me.check_active_priority.Text = "アクティブモンスターを優先する"
        Me.check_active_priority.UseVisualStyleBackColor = True
        '
        'check_owner_target
        '
        Me.check_owner_target.AutoSize = True
        Me.check_owner_target.Location = New System.Drawing.Point(7, 105)
        Me.check_owner_target.Name = "check_owner_target"
        Me.check_owner_target.Size = New System.Drawing.Size(157, 16)
        Me.check_owner_target.TabIndex = 4
        Me.check_owner_target.Text = "ケミのターゲットを最優先する"
        Me.check_owner_target.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.hom_search_range)
        Me.GroupBox3.Controls.Add(Me.che_search_range)
        Me.GroupBox3.Location = New System.Drawing.Point(213, 127)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(173, 78)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "索敵範囲"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(123, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 12)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "マス"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(123, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 12)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "マス"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 12)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "ホムから"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "ケミから"
        '
        'hom_search_range
        '
        Me.hom_search_range.Location = New System.Drawing.Point(57, 43)
        Me.hom_search_range.Name = "hom_search_range"
        Me.hom_search_range.Size = New System.Drawing.Size(60, 19)
        Me.hom_search_range.TabIndex = 1
        '
        'che_search_range
        '
        Me.che_search_range.Location = New System.Drawing.Point(57, 18)
        Me.che_search_range.Name = "che_search_range"
        Me.che_search_range.Size = New System.Drawing.Size(60, 19)
        Me.che_search_range.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radio_lvlow)
        Me.GroupBox2.Controls.Add(Me.radio_lvhigh)
        Me.GroupBox2.Controls.Add(Me.radio_dist_owner)
        Me.GroupBox2.Controls.Add(Me.radio_dist_hom)
        Me.GroupBox2.Location = New System.Drawing.Point(213, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(173, 111)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "優先度２"
        '
        'radio_lvlow
        '
        Me.radio_lvlow.AutoSize = True
        Me.radio_lvlow.Location = New System.Drawing.Point(7, 85)
        Me.radio_lvlow.Name = "radio_lvlow"
        Me.radio_lvlow.Size = New System.Drawing.Size(129, 16)
        Me.radio_lvlow.TabIndex = 3
        Me.radio_lvlow.TabStop = True
        Me.radio_lvlow.Text = "レベルの低い敵を優先"
        Me.radio_lvlow.UseVisualStyleBackColor = True
        '
        'radio_lvhigh
        '
        Me.radio_lvhigh.AutoSize = True
        Me.radio_lvhigh.Location = New System.Drawing.Point(7, 63)
        Me.radio_lvhigh.Name = "radio_lvhigh"
        Me.radio_lvhigh.Size = New System.Drawing.Size(129, 16)
        Me.radio_lvhigh.TabIndex = 2
        Me.radio_lvhigh.TabStop = True
        Me.radio_lvhigh.Text = "レベルの高い敵を優先"
        Me.radio_lvhigh.UseVisualStyleBackColor = True
        '
        'radio_dist_owner
        '
        Me.radio_dist_owner.AutoSize = True
        Me.radio_dist_owner.Location = New System.Drawing.Point(7, 41)
        Me.radio_dist_owner.Name = "radio_dist_owner"
        Me.radio_dist_owner.Size = New System.Drawing.Size(122, 16)
        Me.radio_dist_owner.TabIndex = 1
        Me.radio_dist_owner.TabStop = True
        Me.radio_dist_owner.Text = "ケミの近くの敵を優先"
        Me.radio_dist_owner.UseVisualStyleBackColor = True
        '
        'radio_dist_hom
        '
        Me.radio_dist_hom.AutoSize = True
        Me.radio_dist_hom.Location = New System.Drawing.Point(7, 19)
        Me.radio_dist_hom.Name = "radio_dist_hom"
        Me.radio_dist_hom.Size = New System.Drawing.Size(126, 16)
        Me.radio_dist_hom.TabIndex = 0
        Me.radio_dist_hom.TabStop = True
        Me.radio_dist_hom.Text = "ホムの近くの敵を優先"
        Me.radio_dist_hom.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radio_atk_priority1_homun)
        Me.GroupBox1.Controls.Add(Me.radio_atk_priority1_owner)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 70)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "優先度１"
        '
        'radio_atk_priority1_homun
        '
        Me.radio_atk_priority1_homun.AutoSize = True
        Me.radio_atk_priority1_homun.Location = New System.Drawing.Point(7, 42)
        Me.radio_atk_priority1_homun.Name = "radio_atk_priority1_homun"
        Me.radio_atk_priority1_homun.Size = New System.Drawing.Size(122, 16)
        Me.radio_atk_priority1_homun.TabIndex = 1
        Me.radio_atk_priority1_homun.TabStop = True
        Me.radio_atk_priority1_homun.Text = "ホム自身の敵を優先"
        Me.radio_atk_priority1_homun.UseVisualStyleBackColor = True
        '
        'radio_atk_priority1_owner
        '
        Me.radio_atk_priority1_owner.AutoSize = True
        Me.radio_atk_priority1_owner.Location = New System.Drawing.Point(7, 20)
        Me.radio_atk_priority1_owner.Name = "radio_atk_priority1_owner"
        Me.radio_atk_priority1_owner.Size = New System.Drawing.Size(128, 16)
        Me.radio_atk_priority1_owner.TabIndex = 0
        Me.radio_atk_priority1_owner.TabStop = True
        Me.radio_atk_priority1_owner.Text = "ケミや友達の敵を優先"
        Me.radio_atk_priority1_owner.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.combo_atk_accel)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.h_attack_sp_max)
        Me.TabPage3.Controls.Add(Me.h_attack_hp_max)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(462, 355)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "戦闘"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(7, 329)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(77, 12)
        Me.Label67.TabIndex = 11
        Me.Label67.Text = "攻撃速度優先"
        '
        'combo_atk_accel
        '
        Me.combo_atk_accel.FormattingEnabled = True
        Me.combo_atk_accel.Items.AddRange(New Object() {"低（ATTACK1回）", "中（ATTACK2回）", "高（ATTACK3回）"})
        Me.combo_atk_accel.Location = New System.Drawing.Point(85, 326)
        Me.combo_atk_accel.Name = "combo_atk_accel"
        Me.combo_atk_accel.Size = New System.Drawing.Size(120, 20)
        Me.combo_atk_accel.TabIndex = 10
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.check_option_mode)
        Me.GroupBox6.Controls.Add(Me.maai_range)
        Me.GroupBox6.Controls.Add(Me.check_maai_switch)
        Me.GroupBox6.Location = New System.Drawing.Point(213, 220)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(241, 100)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "敵との間合い"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(148, 44)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 17)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "マス"
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 44)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 17)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "間合いの広さ"
        Me.Label25.UseCompatibleTextRendering = True
        '
        'check_option_mode
        '
        Me.check_option_mode.AutoSize = True
        Me.check_option_mode.Location = New System.Drawing.Point(6, 66)
        Me.check_option_mode.Name = "check_option_mode"
        Me.check_option_mode.Size = New System.Drawing.Size(147, 16)
        Me.check_option_mode.TabIndex = 2
        Me.check_option_mode.Text = "オプションモードを使用する"
        Me.check_option_mode.UseVisualStyleBackColor = True
        '
        'maai_range
        '
        Me.maai_range.Location = New System.Drawing.Point(82, 41)
        Me.maai_range.Name = "maai_range"
        Me.maai_range.Size = New System.Drawing.Size(60, 19)
        Me.maai_range.TabIndex = 1
        '
        'check_maai_switch
        '
        Me.check_maai_switch.AutoSize = True
        Me.check_maai_switch.Location = New System.Drawing.Point(6, 19)
        Me.check_maai_switch.Name = "check_maai_switch"
        Me.check_maai_switch.Size = New System.Drawing.Size(229, 16)
        Me.check_maai_switch.TabIndex = 0
        Me.check_maai_switch.Text = "ターゲット追跡時、敵と一定の間合いを取る"
        Me.check_maai_switch.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.skl_range)
        Me.GroupBox5.Controls.Add(Me.atk_range)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 220)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "射程（通常は変更しない）"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(165, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 12)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "マス"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(165, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 12)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "マス"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 12)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "スキルの射程"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(87, 12)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "通常攻撃の射程"
        '
        'skl_range
        '
        Me.skl_range.Location = New System.Drawing.Point(99, 43)
        Me.skl_range.Name = "skl_range"
        Me.skl_range.Size = New System.Drawing.Size(60, 19)
        Me.skl_range.TabIndex = 1
        '
        'atk_range
        '
        Me.atk_range.Location = New System.Drawing.Point(99, 18)
        Me.atk_range.Name = "atk_range"
        Me.atk_range.Size = New System.Drawing.Size(60, 19)
        Me.atk_range.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.hateful_lv)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.no_skill_lv)
        Me.GroupBox4.Controls.Add(Me.predator_lv)
        Me.GroupBox4.Controls.Add(Me.idiot_lv)
        Me.GroupBox4.Controls.Add(Me.check_lv_filter)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(310, 158)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "レベル別行動"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(72, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(182, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "レベル以上の敵にはスキル100％使用"
        '
        'hateful_lv
        '
        Me.hateful_lv.Location = New System.Drawing.Point(6, 115)
        Me.hateful_lv.Name = "hateful_lv"
        Me.hateful_lv.Size = New System.Drawing.Size(60, 19)
        Me.hateful_lv.TabIndex = 7
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(72, 93)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(214, 12)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "レベル以下の敵には自動スキルを使用しない"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(72, 68)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(143, 12)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "レベル以上の敵は攻撃しない"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(72, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(133, 12)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "レベル以下の敵は無視する"
        '
        'no_skill_lv
        '
        Me.no_skill_lv.Location = New System.Drawing.Point(6, 90)
        Me.no_skill_lv.Name = "no_skill_lv"
        Me.no_skill_lv.Size = New System.Drawing.Size(60, 19)
        Me.no_skill_lv.TabIndex = 3
        '
        'predator_lv
        '
        Me.predator_lv.Location = New System.Drawing.Point(6, 65)
        Me.predator_lv.Name = "predator_lv"
        Me.predator_lv.Size = New System.Drawing.Size(60, 19)
        Me.predator_lv.TabIndex = 2
        '
        'idiot_lv
        '
        Me.idiot_lv.Location = New System.Drawing.Point(6, 40)
        Me.idiot_lv.Name = "idiot_lv"
        Me.idiot_lv.Size = New System.Drawing.Size(60, 19)
        Me.idiot_lv.TabIndex = 1
        '
        'check_lv_filter
        '
        Me.check_lv_filter.AutoSize = True
        Me.check_lv_filter.Location = New System.Drawing.Point(6, 18)
        Me.check_lv_filter.Name = "check_lv_filter"
        Me.check_lv_filter.Size = New System.Drawing.Size(215, 16)
        Me.check_lv_filter.TabIndex = 0
        Me.check_lv_filter.Text = "敵のレベルによる行動パターン指定をする"
        Me.check_lv_filter.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(108, 34)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(162, 12)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "％以上あればアクティブ行動可能"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(108, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(162, 12)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "％以上あればアクティブ行動可能"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "SPが"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "HPが"
        '
        'h_attack_sp_max
        '
        Me.h_attack_sp_max.Location = New System.Drawing.Point(42, 31)
        Me.h_attack_sp_max.Name = "h_attack_sp_max"
        Me.h_attack_sp_max.Size = New System.Drawing.Size(60, 19)
        Me.h_attack_sp_max.TabIndex = 1
        '
        'h_attack_hp_max
        '
        Me.h_attack_hp_max.Location = New System.Drawing.Point(42, 6)
        Me.h_attack_hp_max.Name = "h_attack_hp_max"
        Me.h_attack_hp_max.Size = New System.Drawing.Size(60, 19)
        Me.h_attack_hp_max.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.check_atk_mob_to_pc)
        Me.TabPage4.Controls.Add(Me.check_atk_pc_to_mob)
        Me.TabPage4.Controls.Add(Me.near_pc_range)
        Me.TabPage4.Controls.Add(Me.check_near_pc)
        Me.TabPage4.Controls.Add(Me.check_no_side_atk)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(462, 355)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "横殴り防止"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.radio_sideatk_lv3)
        Me.GroupBox12.Controls.Add(Me.radio_sideatk_lv2)
        Me.GroupBox12.Controls.Add(Me.radio_sideatk_lv1)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 109)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(259, 90)
        Me.GroupBox12.TabIndex = 6
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "横殴りチェックのタイミング"
        '
        'radio_sideatk_lv3
        '
        Me.radio_sideatk_lv3.AutoSize = True
        Me.radio_sideatk_lv3.Location = New System.Drawing.Point(7, 62)
        Me.radio_sideatk_lv3.Name = "radio_sideatk_lv3"
        Me.radio_sideatk_lv3.Size = New System.Drawing.Size(228, 16)
        Me.radio_sideatk_lv3.TabIndex = 2
        Me.radio_sideatk_lv3.TabStop = True
        Me.radio_sideatk_lv3.Text = "索敵時と追跡時、攻撃中にも横殴りチェック"
        Me.radio_sideatk_lv3.UseVisualStyleBackColor = True
        '
        'radio_sideatk_lv2
        '
        Me.radio_sideatk_lv2.AutoSize = True
        Me.radio_sideatk_lv2.Location = New System.Drawing.Point(7, 40)
        Me.radio_sideatk_lv2.Name = "radio_sideatk_lv2"
        Me.radio_sideatk_lv2.Size = New System.Drawing.Size(197, 16)
        Me.radio_sideatk_lv2.TabIndex = 1
        Me.radio_sideatk_lv2.TabStop = True
        Me.radio_sideatk_lv2.Text = "索敵時と追跡時のみ横殴りのチェック"
        Me.radio_sideatk_lv2.UseVisualStyleBackColor = True
        '
        'radio_sideatk_lv1
        '
        Me.radio_sideatk_lv1.AutoSize = True
        Me.radio_sideatk_lv1.Location = New System.Drawing.Point(7, 18)
        Me.radio_sideatk_lv1.Name = "radio_sideatk_lv1"
        Me.radio_sideatk_lv1.Size = New System.Drawing.Size(153, 16)
        Me.radio_sideatk_lv1.TabIndex = 0
        Me.radio_sideatk_lv1.TabStop = True
        Me.radio_sideatk_lv1.Text = "索敵時のみ横殴りのチェック"
        Me.radio_sideatk_lv1.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(148, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(173, 12)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "マス以内に他PCがいたら攻撃しない"
        '
        'check_atk_mob_to_pc
        '
        Me.check_atk_mob_to_pc.AutoSize = True
        Me.check_atk_mob_to_pc.Location = New System.Drawing.Point(6, 75)
        Me.check_atk_mob_to_pc.Name = "check_atk_mob_to_pc"
        Me.check_atk_mob_to_pc.Size = New System.Drawing.Size(195, 16)
        Me.check_atk_mob_to_pc.TabIndex = 4
        Me.check_atk_mob_to_pc.Text = "他PCを攻撃している敵を攻撃しない"
        Me.check_atk_mob_to_pc.UseVisualStyleBackColor = True
        '
        'check_atk_pc_to_mob
        '
        Me.check_atk_pc_to_mob.AutoSize = True
        Me.check_atk_pc_to_mob.Location = New System.Drawing.Point(6, 52)
        Me.check_atk_pc_to_mob.Name = "check_atk_pc_to_mob"
        Me.check_atk_pc_to_mob.Size = New System.Drawing.Size(196, 16)
        Me.check_atk_pc_to_mob.TabIndex = 3
        Me.check_atk_pc_to_mob.Text = "他PCが攻撃している敵を攻撃しない"
        Me.check_atk_pc_to_mob.UseVisualStyleBackColor = True
        '
        'near_pc_range
        '
        Me.near_pc_range.Location = New System.Drawing.Point(82, 27)
        Me.near_pc_range.Name = "near_pc_range"
        Me.near_pc_range.Size = New System.Drawing.Size(60, 19)
        Me.near_pc_range.TabIndex = 2
        '
        'check_near_pc
        '
        Me.check_near_pc.AutoSize = True
        Me.check_near_pc.Location = New System.Drawing.Point(6, 29)
        Me.check_near_pc.Name = "check_near_pc"
        Me.check_near_pc.Size = New System.Drawing.Size(70, 16)
        Me.check_near_pc.TabIndex = 1
        Me.check_near_pc.Text = "敵の周囲"
        Me.check_near_pc.UseVisualStyleBackColor = True
        '
        'check_no_side_atk
        '
        Me.check_no_side_atk.AutoSize = True
        Me.check_no_side_atk.Location = New System.Drawing.Point(6, 6)
        Me.check_no_side_atk.Name = "check_no_side_atk"
        Me.check_no_side_atk.Size = New System.Drawing.Size(156, 16)
        Me.check_no_side_atk.TabIndex = 0
        Me.check_no_side_atk.Text = "横殴り防止機能を使用する"
        Me.check_no_side_atk.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.check_owner_cover)
        Me.TabPage5.Controls.Add(Me.Label65)
        Me.TabPage5.Controls.Add(Me.Label66)
        Me.TabPage5.Controls.Add(Me.no_skill_Dark)
        Me.TabPage5.Controls.Add(Me.Label8)
        Me.TabPage5.Controls.Add(Me.Label9)
        Me.TabPage5.Controls.Add(Me.no_skill_holy)
        Me.TabPage5.Controls.Add(Me.Label6)
        Me.TabPage5.Controls.Add(Me.Label7)
        Me.TabPage5.Controls.Add(Me.no_skill_mdef2)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.no_skill_mdef1)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.Label30)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.boost_hp)
        Me.TabPage5.Controls.Add(Me.skill_delay)
        Me.TabPage5.Controls.Add(Me.auto_skill_lv)
        Me.TabPage5.Controls.Add(Me.combo_as_type)
        Me.TabPage5.Controls.Add(Me.skill_sp)
        Me.TabPage5.Controls.Add(Me.check_skill_on_attack)
        Me.TabPage5.Controls.Add(Me.check_first_skill)
        Me.TabPage5.Controls.Add(Me.check_as_switch)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(462, 355)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "スキル"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'check_owner_cover
        '
        Me.check_owner_cover.AutoSize = True
        Me.check_owner_cover.Location = New System.Drawing.Point(276, 101)
        Me.check_owner_cover.Name = "check_owner_cover"
        Me.check_owner_cover.Size = New System.Drawing.Size(178, 16)
        Me.check_owner_cover.TabIndex = 29
        Me.check_owner_cover.Text = "ケミのターゲットに援護射撃をする"
        Me.check_owner_cover.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(317, 305)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(123, 12)
        Me.Label65.TabIndex = 28
        Me.Label65.Text = "以上の敵にはスキル不可"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(249, 287)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(41, 12)
        Me.Label66.TabIndex = 27
        Me.Label66.Text = "闇属性"
        '
        'no_skill_Dark
        '
        Me.no_skill_Dark.Location = New System.Drawing.Point(251, 302)
        Me.no_skill_Dark.Name = "no_skill_Dark"
        Me.no_skill_Dark.Size = New System.Drawing.Size(60, 19)
        Me.no_skill_Dark.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(317, 268)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 12)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "以上の敵にはスキル不可"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(249, 250)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 12)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "聖属性"
        '
        'no_skill_holy
        '
        Me.no_skill_holy.Location = New System.Drawing.Point(251, 265)
        Me.no_skill_holy.Name = "no_skill_holy"
        Me.no_skill_holy.Size = New System.Drawing.Size(60, 19)
        Me.no_skill_holy.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(317, 231)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 12)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "以上の敵にはスキル不可"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(249, 213)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 12)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "減算MDEFが"
        '
        'no_skill_mdef2
        '
        Me.no_skill_mdef2.Location = New System.Drawing.Point(251, 228)
        Me.no_skill_mdef2.Name = "no_skill_mdef2"
        Me.no_skill_mdef2.Size = New System.Drawing.Size(60, 19)
        Me.no_skill_mdef2.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(317, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 12)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "以上の敵にはスキル不可"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(249, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 12)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "乗算MDEFが"
        '
        'no_skill_mdef1
        '
        Me.no_skill_mdef1.Location = New System.Drawing.Point(251, 191)
        Me.no_skill_mdef1.Name = "no_skill_mdef1"
        Me.no_skill_mdef1.Size = New System.Drawing.Size(60, 19)
        Me.no_skill_mdef1.TabIndex = 17
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.first_skill_per)
        Me.GroupBox7.Controls.Add(Me.skill_per_20)
        Me.GroupBox7.Controls.Add(Me.skill_per_40)
        Me.GroupBox7.Controls.Add(Me.skill_per_60)
        Me.GroupBox7.Controls.Add(Me.skill_per_80)
        Me.GroupBox7.Controls.Add(Me.skill_per_100)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 176)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(228, 172)
        Me.GroupBox7.TabIndex = 16
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "スキル使用確率"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(192, 146)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 12)
        Me.Label47.TabIndex = 17
        Me.Label47.Text = "倍"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(183, 121)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 12)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "％"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(183, 96)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(17, 12)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "％"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(183, 71)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(17, 12)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "％"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(183, 46)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(17, 12)
        Me.Label43.TabIndex = 13
        Me.Label43.Text = "％"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(183, 21)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(17, 12)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "％"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 146)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(114, 12)
        Me.Label41.TabIndex = 11
        Me.Label41.Text = "初弾のスキルは発動率"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 121)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(93, 12)
        Me.Label40.TabIndex = 10
        Me.Label40.Text = "SPが0～20％の時"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(99, 12)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "SPが20～40％の時"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 71)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(99, 12)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "SPが40～60％の時"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 46)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(99, 12)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "SPが60～80％の時"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 21)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(105, 12)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "SPが80～100％の時"
        '
        'first_skill_per
        '
        Me.first_skill_per.Location = New System.Drawing.Point(126, 143)
        Me.first_skill_per.Name = "first_skill_per"
        Me.first_skill_per.Size = New System.Drawing.Size(60, 19)
        Me.first_skill_per.TabIndex = 5
        '
        'skill_per_20
        '
        Me.skill_per_20.Location = New System.Drawing.Point(117, 118)
        Me.skill_per_20.Name = "skill_per_20"
        Me.skill_per_20.Size = New System.Drawing.Size(60, 19)
        Me.skill_per_20.TabIndex = 4
        '
        'skill_per_40
        '
        Me.skill_per_40.Location = New System.Drawing.Point(117, 93)
        Me.skill_per_40.Name = "skill_per_40"
        Me.skill_per_40.Size = New System.Drawing.Size(60, 19)
        Me.skill_per_40.TabIndex = 3
        '
        'skill_per_60
        '
        Me.skill_per_60.Location = New System.Drawing.Point(117, 68)
        Me.skill_per_60.Name = "skill_per_60"
        Me.skill_per_60.Size = New System.Drawing.Size(60, 19)
        Me.skill_per_60.TabIndex = 2
        '
        'skill_per_80
        '
        Me.skill_per_80.Location = New System.Drawing.Point(117, 43)
        Me.skill_per_80.Name = "skill_per_80"
        Me.skill_per_80.Size = New System.Drawing.Size(60, 19)
        Me.skill_per_80.TabIndex = 1
        '
        'skill_per_100
        '
        Me.skill_per_100.Location = New System.Drawing.Point(117, 18)
        Me.skill_per_100.Name = "skill_per_100"
        Me.skill_per_100.Size = New System.Drawing.Size(60, 19)
        Me.skill_per_100.TabIndex = 0
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(106, 153)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(138, 12)
        Me.Label35.TabIndex = 15
        Me.Label35.Text = "％以下になったらスキル全開"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 153)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 12)
        Me.Label34.TabIndex = 14
        Me.Label34.Text = "HPが"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(192, 126)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(31, 12)
        Me.Label33.TabIndex = 13
        Me.Label33.Text = "ミリ秒"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(4, 126)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(116, 12)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "スキル使用判定の間隔"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(192, 101)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 12)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "レベル"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(4, 101)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(116, 12)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "使用するスキルのレベル"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(173, 75)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(146, 12)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "以上あればスキルを使用可能"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(4, 75)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 12)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "SPが"
        '
        'boost_hp
        '
        Me.boost_hp.Location = New System.Drawing.Point(40, 150)
        Me.boost_hp.Name = "boost_hp"
        Me.boost_hp.Size = New System.Drawing.Size(60, 19)
        Me.boost_hp.TabIndex = 7
        '
        'skill_delay
        '
        Me.skill_delay.Location = New System.Drawing.Point(126, 123)
        Me.skill_delay.Name = "skill_delay"
        Me.skill_delay.Size = New System.Drawing.Size(60, 19)
        Me.skill_delay.TabIndex = 6
        '
        'auto_skill_lv
        '
        Me.auto_skill_lv.Location = New System.Drawing.Point(126, 98)
        Me.auto_skill_lv.Name = "auto_skill_lv"
        Me.auto_skill_lv.Size = New System.Drawing.Size(60, 19)
        Me.auto_skill_lv.TabIndex = 5
        '
        'combo_as_type
        '
        Me.combo_as_type.FormattingEnabled = True
        Me.combo_as_type.Items.AddRange(New Object() {"％", "実値"})
        Me.combo_as_type.Location = New System.Drawing.Point(107, 72)
        Me.combo_as_type.Name = "combo_as_type"
        Me.combo_as_type.Size = New System.Drawing.Size(60, 20)
        Me.combo_as_type.TabIndex = 4
        '
        'skill_sp
        '
        Me.skill_sp.Location = New System.Drawing.Point(41, 72)
        Me.skill_sp.Name = "skill_sp"
        Me.skill_sp.Size = New System.Drawing.Size(60, 19)
        Me.skill_sp.TabIndex = 3
        '
        'check_skill_on_attack
        '
        Me.check_skill_on_attack.AutoSize = True
        Me.check_skill_on_attack.Location = New System.Drawing.Point(6, 50)
        Me.check_skill_on_attack.Name = "check_skill_on_attack"
        Me.check_skill_on_attack.Size = New System.Drawing.Size(252, 16)
        Me.check_skill_on_attack.TabIndex = 2
        Me.check_skill_on_attack.Text = "手動で攻撃スキル使用後、ターゲット攻撃に移る"
        Me.check_skill_on_attack.UseVisualStyleBackColor = True
        '
        'check_first_skill
        '
        Me.check_first_skill.AutoSize = True
        Me.check_first_skill.Location = New System.Drawing.Point(6, 28)
        Me.check_first_skill.Name = "check_first_skill"
        Me.check_first_skill.Size = New System.Drawing.Size(358, 16)
        Me.check_first_skill.TabIndex = 1
        Me.check_first_skill.Text = "ターゲット発見後、攻撃する前に遠距離から初弾自動スキルを使用する"
        Me.check_first_skill.UseVisualStyleBackColor = True
        '
        'check_as_switch
        '
        Me.check_as_switch.AutoSize = True
        Me.check_as_switch.Location = New System.Drawing.Point(6, 6)
        Me.check_as_switch.Name = "check_as_switch"
        Me.check_as_switch.Size = New System.Drawing.Size(218, 16)
        Me.check_as_switch.TabIndex = 0
        Me.check_as_switch.Text = "戦闘中、自動的に攻撃スキルを使用する"
        Me.check_as_switch.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox16)
        Me.TabPage9.Controls.Add(Me.GroupBox15)
        Me.TabPage9.Controls.Add(Me.GroupBox14)
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(462, 355)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "奥義"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label76)
        Me.GroupBox16.Controls.Add(Me.Label75)
        Me.GroupBox16.Controls.Add(Me.bl_hp)
        Me.GroupBox16.Controls.Add(Me.Label74)
        Me.GroupBox16.Controls.Add(Me.bl_lv)
        Me.GroupBox16.Controls.Add(Me.check_bl_switch)
        Me.GroupBox16.Location = New System.Drawing.Point(222, 102)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(225, 100)
        Me.GroupBox16.TabIndex = 11
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "自動ブラッドラスト"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(108, 69)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(102, 12)
        Me.Label76.TabIndex = 8
        Me.Label76.Text = "％以下なら使用する"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 69)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(30, 12)
        Me.Label75.TabIndex = 7
        Me.Label75.Text = "HPが"
        '
        'bl_hp
        '
        Me.bl_hp.Location = New System.Drawing.Point(42, 66)
        Me.bl_hp.Name = "bl_hp"
        Me.bl_hp.Size = New System.Drawing.Size(60, 19)
        Me.bl_hp.TabIndex = 6
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 43)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(106, 12)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "使用するスキルレベル"
        '
        'bl_lv
        '
        Me.bl_lv.Location = New System.Drawing.Point(118, 40)
        Me.bl_lv.Name = "bl_lv"
        Me.bl_lv.Size = New System.Drawing.Size(60, 19)
        Me.bl_lv.TabIndex = 4
        '
        'check_bl_switch
        '
        Me.check_bl_switch.AutoSize = True
        Me.check_bl_switch.Location = New System.Drawing.Point(7, 18)
        Me.check_bl_switch.Name = "check_bl_switch"
        Me.check_bl_switch.Size = New System.Drawing.Size(179, 16)
        Me.check_bl_switch.TabIndex = 4
        Me.check_bl_switch.Text = "自動的にブラッドラストを使用する"
        Me.check_bl_switch.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label73)
        Me.GroupBox15.Controls.Add(Me.mc_lv)
        Me.GroupBox15.Controls.Add(Me.Label72)
        Me.GroupBox15.Controls.Add(Me.combo_mc_type)
        Me.GroupBox15.Controls.Add(Me.check_mc_switch)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 102)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "自動メンタルチェンジ"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 69)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(106, 12)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "使用するスキルレベル"
        '
        'mc_lv
        '
        Me.mc_lv.Location = New System.Drawing.Point(118, 66)
        Me.mc_lv.Name = "mc_lv"
        Me.mc_lv.Size = New System.Drawing.Size(60, 19)
        Me.mc_lv.TabIndex = 4
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 43)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(90, 12)
        Me.Label72.TabIndex = 10
        Me.Label72.Text = "使用するタイミング"
        '
        'combo_mc_type
        '
        Me.combo_mc_type.FormattingEnabled = True
        Me.combo_mc_type.Items.AddRange(New Object() {"常時", "戦闘時"})
        Me.combo_mc_type.Location = New System.Drawing.Point(102, 40)
        Me.combo_mc_type.Name = "combo_mc_type"
        Me.combo_mc_type.Size = New System.Drawing.Size(80, 20)
        Me.combo_mc_type.TabIndex = 9
        '
        'check_mc_switch
        '
        Me.check_mc_switch.AutoSize = True
        Me.check_mc_switch.Location = New System.Drawing.Point(7, 18)
        Me.check_mc_switch.Name = "check_mc_switch"
        Me.check_mc_switch.Size = New System.Drawing.Size(191, 16)
        Me.check_mc_switch.TabIndex = 4
        Me.check_mc_switch.Text = "自動的にメンタルチェンジを使用する"
        Me.check_mc_switch.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label70)
        Me.GroupBox14.Controls.Add(Me.Label68)
        Me.GroupBox14.Controls.Add(Me.sbr_time)
        Me.GroupBox14.Controls.Add(Me.check_semi_auto_sbr)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(255, 79)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "セミオートSBR44"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(202, 49)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(31, 12)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "ミリ秒"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 49)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(126, 12)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "セミオートで連射する時間"
        '
        'sbr_time
        '
        Me.sbr_time.Location = New System.Drawing.Point(136, 46)
        Me.sbr_time.Name = "sbr_time"
        Me.sbr_time.Size = New System.Drawing.Size(60, 19)
        Me.sbr_time.TabIndex = 1
        '
        'check_semi_auto_sbr
        '
        Me.check_semi_auto_sbr.AutoSize = True
        Me.check_semi_auto_sbr.Location = New System.Drawing.Point(7, 19)
        Me.check_semi_auto_sbr.Name = "check_semi_auto_sbr"
        Me.check_semi_auto_sbr.Size = New System.Drawing.Size(189, 16)
        Me.check_semi_auto_sbr.TabIndex = 0
        Me.check_semi_auto_sbr.Text = "SBR44のセミオート連射を使用する"
        Me.check_semi_auto_sbr.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label54)
        Me.TabPage6.Controls.Add(Me.Label53)
        Me.TabPage6.Controls.Add(Me.Label52)
        Me.TabPage6.Controls.Add(Me.Label51)
        Me.TabPage6.Controls.Add(Me.Label50)
        Me.TabPage6.Controls.Add(Me.Label49)
        Me.TabPage6.Controls.Add(Me.Label48)
        Me.TabPage6.Controls.Add(Me.app_stop_count)
        Me.TabPage6.Controls.Add(Me.check_app_safety)
        Me.TabPage6.Controls.Add(Me.app_delay)
        Me.TabPage6.Controls.Add(Me.app_lv)
        Me.TabPage6.Controls.Add(Me.combo_app_type)
        Me.TabPage6.Controls.Add(Me.app_hp)
        Me.TabPage6.Controls.Add(Me.check_app_switch)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(462, 355)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "自動PP"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(223, 106)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(188, 12)
        Me.Label54.TabIndex = 13
        Me.Label54.Text = "回使用しても回復しない場合停止する"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(203, 81)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 12)
        Me.Label53.TabIndex = 12
        Me.Label53.Text = "ミリ秒"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(4, 81)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(127, 12)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = "ポーションピッチャーの間隔"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(251, 55)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 12)
        Me.Label51.TabIndex = 10
        Me.Label51.Text = "レベル"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(4, 55)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(175, 12)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "使用するポーションピッチャーのレベル"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(202, 30)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(258, 12)
        Me.Label49.TabIndex = 8
        Me.Label49.Text = "以下になったら自動的にポーションピッチャーを使用する"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(4, 30)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 12)
        Me.Label48.TabIndex = 7
        Me.Label48.Text = "ホムのHPが"
        '
        'app_stop_count
        '
        Me.app_stop_count.Location = New System.Drawing.Point(157, 103)
        Me.app_stop_count.Name = "app_stop_count"
        Me.app_stop_count.Size = New System.Drawing.Size(60, 19)
        Me.app_stop_count.TabIndex = 6
        '
        'check_app_safety
        '
        Me.check_app_safety.AutoSize = True
        Me.check_app_safety.Location = New System.Drawing.Point(6, 105)
        Me.check_app_safety.Name = "check_app_safety"
        Me.check_app_safety.Size = New System.Drawing.Size(145, 16)
        Me.check_app_safety.TabIndex = 5
        Me.check_app_safety.Text = "ポーションピッチャーを連続"
        Me.check_app_safety.UseVisualStyleBackColor = True
        '
        'app_delay
        '
        Me.app_delay.Location = New System.Drawing.Point(137, 78)
        Me.app_delay.Name = "app_delay"
        Me.app_delay.Size = New System.Drawing.Size(60, 19)
        Me.app_delay.TabIndex = 4
        '
        'app_lv
        '
        Me.app_lv.Location = New System.Drawing.Point(185, 53)
        Me.app_lv.Name = "app_lv"
        Me.app_lv.Size = New System.Drawing.Size(60, 19)
        Me.app_lv.TabIndex = 3
        '
        'combo_app_type
        '
        Me.combo_app_type.FormattingEnabled = True
        Me.combo_app_type.Items.AddRange(New Object() {"％", "実値"})
        Me.combo_app_type.Location = New System.Drawing.Point(136, 27)
        Me.combo_app_type.Name = "combo_app_type"
        Me.combo_app_type.Size = New System.Drawing.Size(60, 20)
        Me.combo_app_type.TabIndex = 2
        '
        'app_hp
        '
        Me.app_hp.Location = New System.Drawing.Point(70, 27)
        Me.app_hp.Name = "app_hp"
        Me.app_hp.Size = New System.Drawing.Size(60, 19)
        Me.app_hp.TabIndex = 1
        '
        'check_app_switch
        '
        Me.check_app_switch.AutoSize = True
        Me.check_app_switch.Location = New System.Drawing.Point(6, 6)
        Me.check_app_switch.Name = "check_app_switch"
        Me.check_app_switch.Size = New System.Drawing.Size(209, 16)
        Me.check_app_switch.TabIndex = 0
        Me.check_app_switch.Text = "自動的にポーションピッチャーを使用する"
        Me.check_app_switch.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.check_sit_ramble)
        Me.TabPage7.Controls.Add(Me.Label62)
        Me.TabPage7.Controls.Add(Me.Label61)
        Me.TabPage7.Controls.Add(Me.Label60)
        Me.TabPage7.Controls.Add(Me.Label59)
        Me.TabPage7.Controls.Add(Me.Label58)
        Me.TabPage7.Controls.Add(Me.Label57)
        Me.TabPage7.Controls.Add(Me.Label56)
        Me.TabPage7.Controls.Add(Me.Label55)
        Me.TabPage7.Controls.Add(Me.round_speed)
        Me.TabPage7.Controls.Add(Me.start_time)
        Me.TabPage7.Controls.Add(Me.degree_inclement)
        Me.TabPage7.Controls.Add(Me.combo_round_direc)
        Me.TabPage7.Controls.Add(Me.round_area)
        Me.TabPage7.Controls.Add(Me.GroupBox8)
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(462, 355)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "旋回行動"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'check_sit_ramble
        '
        Me.check_sit_ramble.AutoSize = True
        Me.check_sit_ramble.Location = New System.Drawing.Point(144, 132)
        Me.check_sit_ramble.Name = "check_sit_ramble"
        Me.check_sit_ramble.Size = New System.Drawing.Size(149, 16)
        Me.check_sit_ramble.TabIndex = 14
        Me.check_sit_ramble.Text = "ケミが座ったら旋回をやめる"
        Me.check_sit_ramble.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(142, 110)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(72, 12)
        Me.Label62.TabIndex = 13
        Me.Label62.Text = "移動のウェイト"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(304, 85)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(109, 12)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "ミリ秒後に移動を開始"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(142, 85)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 12)
        Me.Label60.TabIndex = 11
        Me.Label60.Text = "ケミが立ち止まって"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(337, 60)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(60, 12)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "度ずつ移動"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(142, 60)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(123, 12)
        Me.Label58.TabIndex = 9
        Me.Label58.Text = "円形移動時の角度増加"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(142, 34)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(72, 12)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "移動する方向"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(286, 9)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(23, 12)
        Me.Label56.TabIndex = 7
        Me.Label56.Text = "マス"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(142, 9)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 12)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "移動する範囲"
        '
        'round_speed
        '
        Me.round_speed.Location = New System.Drawing.Point(220, 107)
        Me.round_speed.Name = "round_speed"
        Me.round_speed.Size = New System.Drawing.Size(60, 19)
        Me.round_speed.TabIndex = 5
        '
        'start_time
        '
        Me.start_time.Location = New System.Drawing.Point(238, 82)
        Me.start_time.Name = "start_time"
        Me.start_time.Size = New System.Drawing.Size(60, 19)
        Me.start_time.TabIndex = 4
        '
        'degree_inclement
        '
        Me.degree_inclement.Location = New System.Drawing.Point(271, 57)
        Me.degree_inclement.Name = "degree_inclement"
        Me.degree_inclement.Size = New System.Drawing.Size(60, 19)
        Me.degree_inclement.TabIndex = 3
        '
        'combo_round_direc
        '
        Me.combo_round_direc.FormattingEnabled = True
        Me.combo_round_direc.Items.AddRange(New Object() {"左回り", "右回り"})
        Me.combo_round_direc.Location = New System.Drawing.Point(220, 31)
        Me.combo_round_direc.Name = "combo_round_direc"
        Me.combo_round_direc.Size = New System.Drawing.Size(80, 20)
        Me.combo_round_direc.TabIndex = 2
        '
        'round_area
        '
        Me.round_area.Location = New System.Drawing.Point(220, 6)
        Me.round_area.Name = "round_area"
        Me.round_area.Size = New System.Drawing.Size(60, 19)
        Me.round_area.TabIndex = 1
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.radio_round_type_4)
        Me.GroupBox8.Controls.Add(Me.radio_round_type_3)
        Me.GroupBox8.Controls.Add(Me.radio_round_type_2)
        Me.GroupBox8.Controls.Add(Me.radio_round_type_1)
        Me.GroupBox8.Controls.Add(Me.radio_round_type_0)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(118, 144)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "移動のタイプ"
        '
        'radio_round_type_4
        '
        Me.radio_round_type_4.AutoSize = True
        Me.radio_round_type_4.Location = New System.Drawing.Point(6, 106)
        Me.radio_round_type_4.Name = "radio_round_type_4"
        Me.radio_round_type_4.Size = New System.Drawing.Size(80, 16)
        Me.radio_round_type_4.TabIndex = 4
        Me.radio_round_type_4.TabStop = True
        Me.radio_round_type_4.Text = "円形に移動"
        Me.radio_round_type_4.UseVisualStyleBackColor = True
        '
        'radio_round_type_3
        '
        Me.radio_round_type_3.AutoSize = True
        Me.radio_round_type_3.Location = New System.Drawing.Point(6, 84)
        Me.radio_round_type_3.Name = "radio_round_type_3"
        Me.radio_round_type_3.Size = New System.Drawing.Size(83, 16)
        Me.radio_round_type_3.TabIndex = 3
        Me.radio_round_type_3.TabStop = True
        Me.radio_round_type_3.Text = "ランダム移動"
        Me.radio_round_type_3.UseVisualStyleBackColor = True
        '
        'radio_round_type_2
        '
        Me.radio_round_type_2.AutoSize = True
        Me.radio_round_type_2.Location = New System.Drawing.Point(6, 62)
        Me.radio_round_type_2.Name = "radio_round_type_2"
        Me.radio_round_type_2.Size = New System.Drawing.Size(68, 16)
        Me.radio_round_type_2.TabIndex = 2
        Me.radio_round_type_2.TabStop = True
        Me.radio_round_type_2.Text = "◇に移動"
        Me.radio_round_type_2.UseVisualStyleBackColor = True
        '
        'radio_round_type_1
        '
        Me.radio_round_type_1.AutoSize = True
        Me.radio_round_type_1.Location = New System.Drawing.Point(6, 40)
        Me.radio_round_type_1.Name = "radio_round_type_1"
        Me.radio_round_type_1.Size = New System.Drawing.Size(68, 16)
        Me.radio_round_type_1.TabIndex = 1
        Me.radio_round_type_1.TabStop = True
        Me.radio_round_type_1.Text = "□に移動"
        Me.radio_round_type_1.UseVisualStyleBackColor = True
        '
        'radio_round_type_0
        '
        Me.radio_round_type_0.AutoSize = True
        Me.radio_round_type_0.Location = New System.Drawing.Point(6, 18)
        Me.radio_round_type_0.Name = "radio_round_type_0"
        Me.radio_round_type_0.Size = New System.Drawing.Size(76, 16)
        Me.radio_round_type_0.TabIndex = 0
        Me.radio_round_type_0.TabStop = True
        Me.radio_round_type_0.Text = "移動しない"
        Me.radio_round_type_0.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox11)
        Me.TabPage8.Controls.Add(Me.GroupBox10)
        Me.TabPage8.Controls.Add(Me.GroupBox9)
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(462, 355)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "その他"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.check_auto_friend_load)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 102)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(285, 44)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "友達機能"
        '
        'check_auto_friend_load
        '
        Me.check_auto_friend_load.AutoSize = True
        Me.check_auto_friend_load.Location = New System.Drawing.Point(6, 18)
        Me.check_auto_friend_load.Name = "check_auto_friend_load"
        Me.check_auto_friend_load.Size = New System.Drawing.Size(271, 16)
        Me.check_auto_friend_load.TabIndex = 0
        Me.check_auto_friend_load.Text = "AI読み込みと同時に友達リストを自動的にロードする"
        Me.check_auto_friend_load.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(6, 114)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(0, 0)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "友達機能"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.msg_time)
        Me.GroupBox9.Controls.Add(Me.check_random_msg)
        Me.GroupBox9.Controls.Add(Me.check_homuntalk)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(285, 90)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "ほむTALK"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(222, 65)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(31, 12)
        Me.Label64.TabIndex = 4
        Me.Label64.Text = "ミリ秒"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 65)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(144, 12)
        Me.Label63.TabIndex = 3
        Me.Label63.Text = "ランダムメッセージの発言間隔"
        '
        'msg_time
        '
        Me.msg_time.Location = New System.Drawing.Point(156, 62)
        Me.msg_time.Name = "msg_time"
        Me.msg_time.Size = New System.Drawing.Size(60, 19)
        Me.msg_time.TabIndex = 2
        '
        'check_random_msg
        '
        Me.check_random_msg.AutoSize = True
        Me.check_random_msg.Location = New System.Drawing.Point(6, 40)
        Me.check_random_msg.Name = "check_random_msg"
        Me.check_random_msg.Size = New System.Drawing.Size(212, 16)
        Me.check_random_msg.TabIndex = 1
        Me.check_random_msg.Text = "待機中にランダムでメッセージを表示する"
        Me.check_random_msg.UseVisualStyleBackColor = True
        '
        'check_homuntalk
        '
        Me.check_homuntalk.AutoSize = True
        Me.check_homuntalk.Location = New System.Drawing.Point(6, 18)
        Me.check_homuntalk.Name = "check_homuntalk"
        Me.check_homuntalk.Size = New System.Drawing.Size(124, 16)
        Me.check_homuntalk.TabIndex = 0
        Me.check_homuntalk.Text = "ほむTALKを使用する"
        Me.check_homuntalk.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(5, 505)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "ほむTALKを起動"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(117, 505)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(123, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "友達ファイルをリセット"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(337, 505)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "AIの設定を変更する"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(468, 110)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 532)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(480, 560)
        Me.MinimumSize = New System.Drawing.Size(480, 560)
        Me.Name = "Form1"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.Text = "rhapsoAI設定ツール"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
