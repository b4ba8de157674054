' Saves the settings form as two parallel copies of the same configuration and provides two small
' helper actions. When the change-settings button is clicked, Button3_Click reads every checkbox,
' radio group, combo box and text box, and reduces the choice controls to integer codes. It writes
' each value under the [setting] section of the ini file named by iniFileName, using the Win32
' WritePrivateProfileString call declared here. It then rewrites setting.lua as one NAME = value
' line per setting with the same values, shows a confirmation, and only after that creates new.dat
' holding NEW as a marker. The remaining handlers launch homuntalk.exe and empty friend.ini, and
' every file name here except iniFileName is a relative path resolved against the current
' directory.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds to the kernel32 WritePrivateProfileString export. A VB Declare with no Ansi, Unicode
    ''' or Auto modifier marshals strings as ANSI, so keys and values reach the ini file in the
    ''' system code page. The call creates the file, section or key when it is missing and replaces
    ''' the value of an existing key. Its Integer result is nonzero on success and zero on failure.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" _
    (ByVal lpAppName As String, ByVal lpKeyName As String, _
    ByVal lpString As String, ByVal lpFileName As String) As Integer

    '設定変更ボタンが押された時
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each make_ variable holds the integer code that one choice control is reduced to, so the
        ' ini file and setting.lua get the same number. VB starts Integer locals at 0, so any
        ' branch below that assigns nothing leaves that setting at 0. This covers an unchecked box
        ' with no Else, a radio group with no button checked, and combo text that matches no Case.
        ' Adding a setting means changing three places in this method: the conversion here, a
        ' WritePrivateProfileString call, and a Write/WriteLine pair for setting.lua.
        Dim make_act_type As Integer
        Dim make_act_type_switch As Integer
        Dim make_active_priority As Integer
        Dim make_as_switch As Integer
        Dim make_app_switch As Integer
        Dim make_app_type As Integer
        Dim make_as_type As Integer
        Dim make_app_safety As Integer
        Dim make_round_type As Integer
        Dim make_round_direc As Integer
        Dim make_homuntalk As Integer
        Dim make_auto_friend_load As Integer
        Dim make_random_msg As Integer
        Dim make_owner_target As Integer
        Dim make_atk_accel As Integer
        Dim make_lv_filter As Integer
        Dim make_maai_switch As Integer
        Dim make_option_mode As Integer
        Dim make_no_side_atk As Integer
        Dim make_near_pc As Integer
        Dim make_atk_pc_to_mob As Integer
        Dim make_atk_mob_to_pc As Integer
        Dim make_stuck_check As Integer
        Dim make_first_skill As Integer
        Dim make_skill_on_attack As Integer
        Dim make_atk_priority1 As Integer
        Dim make_atk_priority2 As Integer
        Dim make_sideatk_lv As Integer
        Dim make_owner_cover As Integer
        Dim make_sit_ramble As Integer
        Dim make_semi_auto_sbr As Integer
        Dim make_mc_switch As Integer
        Dim make_mc_type As Integer
        Dim make_bl_switch As Integer

        'チェックボックスの状態を取得
        If check_act_type.Checked = True Then
            ' A checked box becomes 1 and an unchecked one 0, the form every on/off setting takes
            ' in both output files.
            make_act_type = 1
        Else
            make_act_type = 0
        End If

        If check_act_type_switch.Checked = True Then
            make_act_type_switch = 1
        Else
            make_act_type_switch = 0
        End If

        ' The owner and homun radios give 0 or 1. If neither is checked, the variable keeps its
        ' default 0, the same code as the owner option.
        If radio_atk_priority1_owner.Checked = True Then
            make_atk_priority1 = 0
        ElseIf radio_atk_priority1_homun.Checked = True Then
            make_atk_priority1 = 1
        End If

        ' Four exclusive radios map in order to 0 through 3, so radio_lvhigh checked stores
        ' atk_priority2=2. With none checked the result is 0, the same as radio_dist_hom.
        If radio_dist_hom.Checked = True Then
            make_atk_priority2 = 0
        ElseIf radio_dist_owner.Checked = True Then
            make_atk_priority2 = 1
        ElseIf radio_lvhigh.Checked = True Then
            make_atk_priority2 = 2
        ElseIf radio_lvlow.Checked = True Then
            make_atk_priority2 = 3
        End If

        ' There is no Else branch, but the result still matches the other checkboxes, because an
        ' unchecked box leaves the default 0.
        If check_active_priority.Checked = True Then
            make_active_priority = 1
        End If

        If check_owner_target.Checked = True Then
            make_owner_target = 1
        Else
            make_owner_target = 0
        End If

        If check_lv_filter.Checked = True Then
            make_lv_filter = 1
        Else
            make_lv_filter = 0
        End If

        If check_maai_switch.Checked = True Then
            make_maai_switch = 1
        Else
            make_maai_switch = 0
        End If

        If check_option_mode.Checked = True Then
            make_option_mode = 1
        Else
            make_option_mode = 0
        End If

        If check_no_side_atk.Checked = True Then
            make_no_side_atk = 1
        Else
            make_no_side_atk = 0
        End If

        If check_near_pc.Checked = True Then
            make_near_pc = 1
        Else
            make_near_pc = 0
        End If

        If check_atk_pc_to_mob.Checked = True Then
            make_atk_pc_to_mob = 1
        Else
            make_atk_pc_to_mob = 0
        End If

        If check_atk_mob_to_pc.Checked = True Then
            make_atk_mob_to_pc = 1
        Else
            make_atk_mob_to_pc = 0
        End If

        If check_as_switch.Checked = True Then
            make_as_switch = 1
        Else
            make_as_switch = 0
        End If

        If check_first_skill.Checked = True Then
            make_first_skill = 1
        Else
            make_first_skill = 0
        End If

        If check_skill_on_attack.Checked = True Then
            make_skill_on_attack = 1
        Else
            make_skill_on_attack = 0
        End If

        ' Only the exact combo text "％" gives 0. Any other text, including an empty or hand-edited
        ' entry, gives 1.
        If combo_as_type.Text = "％" Then
            make_as_type = 0
        Else
            make_as_type = 1
        End If

        If check_app_switch.Checked = True Then
            make_app_switch = 1
        Else
            make_app_switch = 0
        End If

        ' Same rule as as_type: exactly "％" gives 0, and everything else gives 1.
        If combo_app_type.Text = "％" Then
            make_app_type = 0
        Else
            make_app_type = 1
        End If

        If check_app_safety.Checked = True Then
            make_app_safety = 1
        Else
            make_app_safety = 0
        End If

        ' Five radios map to 0 through 4 by position. radio_round_type_0 and a group with nothing
        ' checked both produce 0.
        If radio_round_type_0.Checked = True Then
            make_round_type = 0
        ElseIf radio_round_type_1.Checked = True Then
            make_round_type = 1
        ElseIf radio_round_type_2.Checked = True Then
            make_round_type = 2
        ElseIf radio_round_type_3.Checked = True Then
            make_round_type = 3
        ElseIf radio_round_type_4.Checked = True Then
            make_round_type = 4
        End If

        ' Unlike the 0/1 settings, this value is signed. Only the exact text "左回り" gives 1; any
        ' other text, including empty, gives -1, which later appears in setting.lua as ROUND_DIREC
        ' = -1.
        If combo_round_direc.Text = "左回り" Then
            make_round_direc = 1
        Else
            make_round_direc = -1
        End If

        If check_homuntalk.Checked = True Then
            make_homuntalk = 1
        Else
            make_homuntalk = 0
        End If

        If check_random_msg.Checked = True Then
            make_random_msg = 1
        Else
            make_random_msg = 0
        End If

        If check_auto_friend_load.Checked = True Then
            make_auto_friend_load = 1
        Else
            make_auto_friend_load = 0
        End If

        ' Codes here start at 1, so when none of the three radios is checked the stored value is
        ' 0, a code no radio produces.
        If radio_sideatk_lv1.Checked = True Then
            make_sideatk_lv = 1
        ElseIf radio_sideatk_lv2.Checked = True Then
            make_sideatk_lv = 2
        ElseIf radio_sideatk_lv3.Checked = True Then
            make_sideatk_lv = 3
        End If

        ' Matching uses the full displayed text, so an entry must read exactly as listed to give
        ' 0, 1 or 2. Any other text leaves 0, which cannot be told apart from the first entry.
        Select Case (combo_atk_accel.Text)
            Case "低（ATTACK1回）"
                make_atk_accel = 0
            Case "中（ATTACK2回）"
                make_atk_accel = 1
            Case "高（ATTACK3回）"
                make_atk_accel = 2
        End Select

        If check_owner_cover.Checked = True Then
            make_owner_cover = 1
        Else
            make_owner_cover = 0
        End If

        If check_sit_ramble.Checked = True Then
            make_sit_ramble = 1
        Else
            make_sit_ramble = 0
        End If

        If check_semi_auto_sbr.Checked = True Then
            make_semi_auto_sbr = 1
        Else
            make_semi_auto_sbr = 0
        End If

        If check_mc_switch.Checked = True Then
            make_mc_switch = 1
        Else
            make_mc_switch = 0
        End If

        ' The two texts give 0 and 1. Unmatched text leaves 0, the same as the first entry.
        Select Case (combo_mc_type.Text)
            Case "戦闘時"
                make_mc_type = 0
            Case "常時"
                make_mc_type = 1
        End Select

        If check_bl_switch.Checked = True Then
            make_bl_switch = 1
        Else
            make_bl_switch = 0
        End If

        ' The ini writes below pass Integer codes to a String parameter, and implicit conversion
        ' turns each number into its decimal text; for example, make_round_direc = -1 is stored as
        ' round_direc=-1. Text box contents pass through exactly as typed, so an empty box stores
        ' an empty value. The keys are written in the same order as the Lua lines further down.
        Dim ret As Integer

        'iniファイルに設定を書き込む
        ret = WritePrivateProfileString("setting", "act_type", make_act_type, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "act_type_switch", make_act_type_switch, _
            iniFileName)
        ' Text box values are not parsed or range-checked. The same string lands in the ini file
        ' and, later, on the right-hand side of a Lua assignment.
        ret = WritePrivateProfileString("setting", "wait_range", wait_range.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "atk_priority1", make_atk_priority1, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "atk_priority2", make_atk_priority2, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "active_priority", make_active_priority, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "che_search_range", che_search_range.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "hom_search_range", hom_search_range.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "owner_target", make_owner_target, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "h_attack_hp_max", h_attack_hp_max.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "h_attack_sp_max", h_attack_sp_max.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "lv_filter", make_lv_filter, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "idiot_lv", idiot_lv.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "predator_lv", predator_lv.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "no_skill_lv", no_skill_lv.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "atk_range", atk_range.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skl_range", skl_range.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "maai_switch", make_maai_switch, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "maai_range", maai_range.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "option_mode", make_option_mode, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "no_side_atk", make_no_side_atk, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "near_pc", make_near_pc, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "near_pc_range", near_pc_range.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "atk_pc_to_mob", make_atk_pc_to_mob, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "atk_mob_to_pc", make_atk_mob_to_pc, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "as_switch", make_as_switch, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "first_skill", make_first_skill, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skill_on_attack", make_skill_on_attack, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skill_sp", skill_sp.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "as_type", make_as_type, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "auto_skill_lv", auto_skill_lv.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skill_delay", skill_delay.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "boost_hp", boost_hp.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skill_per_100", skill_per_100.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skill_per_80", skill_per_80.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skill_per_60", skill_per_60.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skill_per_40", skill_per_40.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "skill_per_20", skill_per_20.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "first_skill_per", first_skill_per.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "app_switch", make_app_switch, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "app_hp", app_hp.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "app_type", make_app_type, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "app_lv", app_lv.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "app_delay", app_delay.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "app_safety", make_app_safety, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "app_stop_count", app_stop_count.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "round_type", make_round_type, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "round_area", round_area.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "round_direc", make_round_direc, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "degree_inclement", degree_inclement.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "start_time", start_time.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "round_speed", round_speed.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "homuntalk", make_homuntalk, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "random_msg", make_random_msg, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "msg_time", msg_time.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "auto_friend_load", make_auto_friend_load, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "sideatk_lv", make_sideatk_lv, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "hateful_lv", hateful_lv.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "no_skill_mdef1", no_skill_mdef1.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "no_skill_mdef2", no_skill_mdef2.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "no_skill_holy", no_skill_holy.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "no_skill_Dark", no_skill_Dark.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "battle_range", battle_range.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "atk_accel", make_atk_accel, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "owner_cover", make_owner_cover, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "sit_ramble", make_sit_ramble, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "semi_auto_sbr", make_semi_auto_sbr, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "sbr_time", sbr_time.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "mc_switch", make_mc_switch, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "mc_type", make_mc_type, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "mc_lv", mc_lv.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "bl_switch", make_bl_switch, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "bl_lv", bl_lv.Text, _
            iniFileName)
        ret = WritePrivateProfileString("setting", "bl_hp", bl_hp.Text, _
            iniFileName)

        'setting.luaで設定を読み込む
        Dim sw As New System.IO.StreamWriter("setting.lua")
        ' setting.lua was opened above with the StreamWriter(path) constructor, which truncates
        ' any existing file and writes UTF-8. Write emits the name and WriteLine emits the value
        ' plus a line break, so each setting becomes a line such as ACT_TYPE = 1. Integers come
        ' out as decimal text, and text box contents are copied verbatim, so whatever the user
        ' typed becomes the Lua value.
        sw.Write("ACT_TYPE = ")
        sw.WriteLine(make_act_type)
        sw.Write("ACT_TYPE_SWITCH = ")
        sw.WriteLine(make_act_type_switch)
        sw.Write("WAIT_RANGE = ")
        sw.WriteLine(wait_range.Text)
        sw.Write("ATK_PRIORITY1 = ")
        sw.WriteLine(make_atk_priority1)
        sw.Write("ATK_PRIORITY2 = ")
        sw.WriteLine(make_atk_priority2)
        sw.Write("ACTIVE_PRIORITY = ")
        sw.WriteLine(make_active_priority)
        sw.Write("CHE_SEARCH_RANGE = ")
        sw.WriteLine(che_search_range.Text)
        sw.Write("HOM_SEARCH_RANGE = ")
        sw.WriteLine(hom_search_range.Text)
        sw.Write("OWNER_TARGET = ")
        sw.WriteLine(make_owner_target)
        sw.Write("H_ATTACK_HP_MAX = ")
        sw.WriteLine(h_attack_hp_max.Text)
        sw.Write("H_ATTACK_SP_MAX = ")
        sw.WriteLine(h_attack_sp_max.Text)
        sw.Write("LV_FILTER = ")
        sw.WriteLine(make_lv_filter)
        sw.Write("IDIOT_LV = ")
        sw.WriteLine(idiot_lv.Text)
        sw.Write("PREDATOR_LV = ")
        sw.WriteLine(predator_lv.Text)
        sw.Write("NO_SKILL_LV = ")
        sw.WriteLine(no_skill_lv.Text)
        sw.Write("ATK_RANGE = ")
        sw.WriteLine(atk_range.Text)
        sw.Write("SKL_RANGE = ")
        sw.WriteLine(skl_range.Text)
        sw.Write("MAAI_SWITCH = ")
        sw.WriteLine(make_maai_switch)
        sw.Write("MAAI_RANGE = ")
        sw.WriteLine(maai_range.Text)
        sw.Write("OPTION_MODE = ")
        sw.WriteLine(make_option_mode)
        sw.Write("STUCK_CHECK = ")
        sw.WriteLine(make_stuck_check)
        sw.Write("NO_SIDE_ATK = ")
        sw.WriteLine(make_no_side_atk)
        sw.Write("NEAR_PC = ")
        sw.WriteLine(make_near_pc)
        sw.Write("NEAR_PC_RANGE = ")
        sw.WriteLine(near_pc_range.Text)
        sw.Write("ATK_PC_TO_MOB = ")
        sw.WriteLine(make_atk_pc_to_mob)
        sw.Write("ATK_MOB_TO_PC = ")
        sw.WriteLine(make_atk_mob_to_pc)
        sw.Write("AS_SWITCH = ")
        sw.WriteLine(make_as_switch)
        sw.Write("FIRST_SKILL = ")
        sw.WriteLine(make_first_skill)
        sw.Write("SKILL_ON_ATTACK = ")
        sw.WriteLine(make_skill_on_attack)
        sw.Write("SKILL_SP = ")
        sw.WriteLine(skill_sp.Text)
        sw.Write("AS_TYPE = ")
        sw.WriteLine(make_as_type)
        sw.Write("AUTO_SKILL_LV = ")
        sw.WriteLine(auto_skill_lv.Text)
        sw.Write("SKILL_DELAY = ")
        sw.WriteLine(skill_delay.Text)
        sw.Write("BOOST_HP = ")
        sw.WriteLine(boost_hp.Text)
        sw.Write("SKILL_PER_100 = ")
        sw.WriteLine(skill_per_100.Text)
        sw.Write("SKILL_PER_80 = ")
        sw.WriteLine(skill_per_80.Text)
        sw.Write("SKILL_PER_60 = ")
        sw.WriteLine(skill_per_60.Text)
        sw.Write("SKILL_PER_40 = ")
        sw.WriteLine(skill_per_40.Text)
        sw.Write("SKILL_PER_20 = ")
        sw.WriteLine(skill_per_20.Text)
        sw.Write("FIRST_SKILL_PER = ")
        sw.WriteLine(first_skill_per.Text)
        sw.Write("APP_SWITCH = ")
        sw.WriteLine(make_app_switch)
        sw.Write("APP_HP = ")
        sw.WriteLine(app_hp.Text)
        sw.Write("APP_TYPE = ")
        sw.WriteLine(make_app_type)
        sw.Write("APP_LV = ")
        sw.WriteLine(app_lv.Text)
        sw.Write("APP_DELAY = ")
        sw.WriteLine(app_delay.Text)
        sw.Write("APP_SAFETY = ")
        sw.WriteLine(make_app_safety)
        sw.Write("APP_STOP_COUNT = ")
        sw.WriteLine(app_stop_count.Text)
        sw.Write("ROUND_TYPE = ")
        sw.WriteLine(make_round_type)
        sw.Write("ROUND_AREA = ")
        sw.WriteLine(round_area.Text)
        ' make_round_direc can be -1, which WriteLine writes as the text -1, giving ROUND_DIREC =
        ' -1.
        sw.Write("ROUND_DIREC = ")
        sw.WriteLine(make_round_direc)
        sw.Write("DEGREE_INCLEMENT = ")
        sw.WriteLine(degree_inclement.Text)
        sw.Write("START_TIME = ")
        sw.WriteLine(start_time.Text)
        sw.Write("ROUND_SPEED = ")
        sw.WriteLine(round_speed.Text)
        sw.Write("HOMUNTALK = ")
        sw.WriteLine(make_homuntalk)
        sw.Write("RANDOM_MSG = ")
        sw.WriteLine(make_random_msg)
        sw.Write("MSG_TIME = ")
        sw.WriteLine(msg_time.Text)
        sw.Write("AUTO_FRIEND_LOAD = ")
        sw.WriteLine(make_auto_friend_load)
        sw.Write("SIDEATK_LV = ")
        sw.WriteLine(make_sideatk_lv)
        sw.Write("HATEFUL_LV = ")
        sw.WriteLine(hateful_lv.Text)
        sw.Write("NO_SKILL_MDEF1 = ")
        sw.WriteLine(no_skill_mdef1.Text)
        sw.Write("NO_SKILL_MDEF2 = ")
        sw.WriteLine(no_skill_mdef2.Text)
        sw.Write("NO_SKILL_HOLY = ")
        sw.WriteLine(no_skill_holy.Text)
        ' The ini key is no_skill_Dark while the Lua name is all upper case. The two outputs are
        ' paired by their position in this method, not by a naming rule.
        sw.Write("NO_SKILL_DARK = ")
        sw.WriteLine(no_skill_Dark.Text)
        sw.Write("BATTLE_RANGE = ")
        sw.WriteLine(battle_range.Text)
        sw.Write("ATK_ACCEL = ")
        sw.WriteLine(make_atk_accel)
        sw.Write("OWNER_COVER = ")
        sw.WriteLine(make_owner_cover)
        sw.Write("SIT_RAMBLE = ")
        sw.WriteLine(make_sit_ramble)
        sw.Write("SEMI_AUTO_SBR = ")
        sw.WriteLine(make_semi_auto_sbr)
        sw.Write("SBR_TIME = ")
        sw.WriteLine(sbr_time.Text)
        sw.Write("MC_SWITCH = ")
        sw.WriteLine(make_mc_switch)
        sw.Write("MC_TYPE = ")
        sw.WriteLine(make_mc_type)
        sw.Write("MC_LV = ")
        sw.WriteLine(mc_lv.Text)
        sw.Write("BL_SWITCH = ")
        sw.WriteLine(make_bl_switch)
        sw.Write("BL_LV = ")
        sw.WriteLine(bl_lv.Text)
        sw.Write("BL_HP = ")
        sw.WriteLine(bl_hp.Text)
        ' Close flushes the buffered text to disk. It runs before new.dat is created, so
        ' setting.lua is complete whenever the marker file exists.
        sw.Close()

        'ダイアログを表示
        MessageBox.Show("設定を変更しました")

        '設定変更があったことを示すファイルの作成
        Using sw2 As New System.IO.StreamWriter("new.dat")
            ' This line runs only after the modal MessageBox above has been dismissed and after
            ' setting.lua has been closed. The Using block disposes the writer, which flushes the
            ' single line NEW. Each click overwrites any earlier new.dat instead of appending to
            ' it.
            sw2.WriteLine("NEW")
        End Using
    End Sub

    'はおもんたるくボタンがクリックされた時
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shell starts homuntalk.exe as a separate process with a normal, focused window and
        ' returns its process ID right away, without waiting for it to exit. If the executable
        ' cannot be found, Shell throws FileNotFoundException, which propagates out of this
        ' handler.
        Dim rc As Integer
        rc = Shell("homuntalk.exe", AppWinStyle.NormalFocus)
    End Sub

    'フレンドリストを初期化するボタンがクリックされた時
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The StreamWriter constructor creates friend.ini or truncates the existing file, and
        ' WriteLine("") then leaves only a line break. The file ends up with no entries but is not
        ' deleted.
        Dim sw As New System.IO.StreamWriter("friend.ini")
        sw.WriteLine("")
        sw.Close()
        ' The confirmation appears only after Close has flushed the emptied file to disk.
        MessageBox.Show("友達リストを初期化しました")
    End Sub

End Class
