''' <summary>
''' Drives Form1 as the program does: a new form, shown so that Form1_Load reads config.ini
''' beside the program, and its buttons clicked. The message boxes the handlers show are
''' closed by a timer, as a user would close them.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The path is built from StartupPath, the same folder Form1_Load reads from, so the file the
    ''' tests write is the one the form loads.
    ''' </summary>
    Private ReadOnly configPath As String = Path.Combine(Application.StartupPath, "config.ini")
    Private ReadOnly workDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' This is captured before the constructor changes the current directory, so Dispose can put it
    ''' back.
    ''' </summary>
    Private ReadOnly startDir As String = Environment.CurrentDirectory

    Public Sub New()
        Directory.CreateDirectory(workDir)
        ' The tests below read setting.lua, new.dat, friend.ini and homuntalk.log by bare names,
        ' so those names resolve inside this fresh folder.
        Environment.CurrentDirectory = workDir
        ' Each test starts with no config.ini. File.Delete raises no error when the file is
        ' already absent.
        File.Delete(configPath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The process is moved out of workDir before that folder and its files are removed.
        Environment.CurrentDirectory = startDir
        File.Delete(configPath)
        Directory.Delete(workDir, True)
    End Sub

    Private Function OpenForm(ParamArray configLines As String()) As Form1
        ' With no lines, no file is written and every key loads as 0. Otherwise OpenForm("a=1")
        ' writes "[setting]" and then "a=1".
        If configLines.Length > 0 Then
            File.WriteAllLines(configPath, {"[setting]"}.Concat(configLines))
        End If
        Dim form As New Form1()
        ' Load is raised by Show and not by the constructor, so config.ini is read only at this
        ' point.
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(form As Form1, name As String) As T
        ' The search covers nested group boxes and tab pages. Single throws when the name matches
        ' no control or more than one, and DirectCast throws on a different control type, so a
        ' renamed or retyped control fails the test.
        Return DirectCast(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Clicks the button and closes the message box it opens.</summary>
    Private Shared Sub ClickAndCloseMessage(form As Form1, button As String)
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        ' ToList copies the forms first, because closing a form
                                        ' changes OpenForms while it is being enumerated.
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            ' The click's handler runs before this call returns. Leaving the Using block then
            ' disposes the timer, so it stops firing.
            Find(Of Button)(form, button).PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsConfigValuesOnTheForm()
        ' Tracing Form1_Load: round_direc=-1 picks "右回り" and atk_accel=2 picks the third text.
        Using form = OpenForm("wait_range=7", "act_type=1", "round_type=3", "round_direc=-1", "atk_accel=2")
            Assert.Equal("7", Find(Of TextBox)(form, "wait_range").Text)
            Assert.True(Find(Of CheckBox)(form, "check_act_type").Checked)
            Assert.True(Find(Of RadioButton)(form, "radio_round_type_3").Checked)
            Assert.Equal("右回り", Find(Of ComboBox)(form, "combo_round_direc").Text)
            Assert.Equal("高（ATTACK3回）", Find(Of ComboBox)(form, "combo_atk_accel").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsMaaiSwitchAndRangeUnderTheirOwnNames()
        Using form = OpenForm("maai_switch=1", "maai_range=4")
            Assert.True(Find(Of CheckBox)(form, "check_maai_switch").Checked)
            Assert.Equal("4", Find(Of TextBox)(form, "maai_range").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadWithoutConfigShowsZeroInEveryBox()
        Using form = OpenForm()
            ' TextBoxBase also covers masked boxes, so the no_skill boxes are checked too.
            ' NotEmpty stops Assert.All from passing on an empty list.
            Dim boxes = AllControls(form).OfType(Of TextBoxBase)().ToList()
            Assert.NotEmpty(boxes)
            Assert.All(boxes, Sub(box) Assert.Equal("0", box.Text))
        End Using
    End Sub

    Private Shared Function AllControls(parent As Control) As IEnumerable(Of Control)
        ' Each control is yielded before its descendants, depth first, at every nesting level.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>A value for every key Form1_Load reads: each box its own number, each flag 1, each choice not its first.</summary>
    Private Shared ReadOnly EveryKey As String() =
        {"wait_range", "che_search_range", "hom_search_range", "h_attack_hp_max", "h_attack_sp_max", "idiot_lv", "predator_lv",
         "no_skill_lv", "atk_range", "skl_range", "maai_range", "near_pc_range", "skill_sp", "auto_skill_lv", "skill_delay",
         "boost_hp", "skill_per_100", "skill_per_80", "skill_per_60", "skill_per_40", "skill_per_20", "first_skill_per", "app_hp",
         "app_lv", "app_delay", "app_stop_count", "round_area", "degree_inclement", "start_time", "round_speed", "msg_time",
         "hateful_lv", "no_skill_mdef1", "no_skill_mdef2", "no_skill_holy", "no_skill_Dark", "battle_range", "sbr_time", "mc_lv",
         "bl_lv", "bl_hp"}.Select(Function(key, i) key & "=" & (10 + i)).Concat(
        {"act_type", "act_type_switch", "atk_priority1", "active_priority", "owner_target", "lv_filter", "maai_switch",
         "option_mode", "no_side_atk", "near_pc", "atk_pc_to_mob", "atk_mob_to_pc", "as_switch", "first_skill", "skill_on_attack",
         "as_type", "app_switch", "app_type", "app_safety", "homuntalk", "random_msg", "auto_friend_load", "owner_cover",
         "sit_ramble", "semi_auto_sbr", "mc_switch", "mc_type", "bl_switch"}.Select(Function(key) key & "=1")).Concat(
        {"atk_priority2=3", "round_type=4", "round_direc=-1", "sideatk_lv=2", "atk_accel=1"}).ToArray()

    <Fact>
    Public Sub SaveWritesConfigSettingLuaAndNewDat()
        ' EveryKey gives its 41 boxes the values 10 to 50, from wait_range=10 to bl_hp=50, so a
        ' swapped pair of keys would show.
        Using form = OpenForm(EveryKey)
            Find(Of CheckBox)(form, "check_act_type").Checked = False
            Find(Of TextBox)(form, "wait_range").Text = "12"
            ClickAndCloseMessage(form, "Button3")
        End Using
        Dim config = File.ReadAllLines(configPath)
        Assert.Equal("[setting]", config(0))
        ' Exactly one wait_range line must remain, so a save that appended a line instead of
        ' replacing the old one fails here.
        Assert.Equal(1, config.Count(Function(line) line.StartsWith("wait_range=")))
        Assert.Contains("wait_range=12", config)
        Assert.Contains("act_type=0", config)
        ' Every key the test did not edit must be written back exactly as it was loaded.
        Assert.All(EveryKey.Where(Function(line) Not line.StartsWith("wait_range=") AndAlso Not line.StartsWith("act_type=")),
                   Sub(line) Assert.Contains(line, config))
        Dim lua = File.ReadAllLines("setting.lua")
        Assert.Contains("ACT_TYPE = 0", lua)
        Assert.Contains("WAIT_RANGE = 12", lua)
        Assert.Contains("ROUND_DIREC = -1", lua)
        Assert.Equal({"NEW"}, File.ReadAllLines("new.dat"))
    End Sub

    <Fact>
    Public Sub ResetFriendsLeavesOneEmptyLine()
        File.WriteAllText("friend.ini", "1234" & Environment.NewLine)
        Using form = OpenForm()
            ClickAndCloseMessage(form, "Button2")
        End Using
        ' After the reset, the file must hold only a line break, with the seeded 1234 gone.
        Assert.Equal(Environment.NewLine, File.ReadAllText("friend.ini"))
    End Sub

    <Fact>
    Public Sub TalkButtonStartsHomuntalkFromPath()
        Using form = OpenForm()
            Find(Of Button)(form, "Button1").PerformClick()
        End Using
        ' The log is written by a separate process, so the test polls every 100 ms for up to ten
        ' seconds before checking it.
        Dim deadline = DateTime.Now.AddSeconds(10)
        While Not (File.Exists("homuntalk.log") AndAlso File.ReadAllText("homuntalk.log").Contains(workDir)) AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Assert.Contains("homuntalk.exe started in " & workDir, File.ReadAllText("homuntalk.log"))
    End Sub
End Class
