''' <summary>One test a job of JOBS.md, through MainForm as the program joins it.</summary>
Public Class JobTests
    ''' <summary>
    ''' Sample LXcmd.db as the tests expect it: the first line is the run code, then the AGTH path
    ''' and the game path, then a title line and a command line for each saved entry. The game path
    ''' holds a space, and each entry takes two lines, so a third entry's title lands at index 7.
    ''' </summary>
    Private Const Lxcmd As String = "23" & vbLf & "/opt/agth" & vbLf & "/opt/my game.exe" & vbLf & "甲" & vbLf & "/opt/agth /L411 ""/opt/a.exe""" & vbLf & "乙" & vbLf & "/opt/agth /T ""/opt/b.exe""" & vbLf

    <Fact>
    Public Sub J1_StartShowsMainFormWithLXcmdAndKeepsRunning()
        OnUi(Sub(dir)
                 Dim app = AGTH_Assistant.My.Application
                 Dim seen As New List(Of String)
                 ' The check runs from a timer because app.Run stays in the message loop until
                 ' MainForm closes. The 1500 ms delay gives startup time to load LXcmd.db and show
                 ' the form.
                 Dim later As New System.Windows.Forms.Timer With {.Interval = 1500}
                 AddHandler later.Tick, Sub()
                                            later.Stop()
                                            Dim f = AGTH_Assistant.My.Forms.MainForm
                                            ' The first field is True only when MainForm is the
                                            ' sole open form, so startup must show no other
                                            ' window. The remaining fields must echo the run code
                                            ' and the two paths from the file's first three lines.
                                            seen.Add(CStr(app.OpenForms.Cast(Of Form).Single() Is f) & " " & f.Visible & " " & f.Setting_Run & " " & f.TextAgthLocation.Text & " " & f.TextGameLocation.Text)
                                            seen.AddRange(f.ListViewXX.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "=" & i.SubItems(1).Text))
                                            ' Closing the main form ends app.Run, so the assertion
                                            ' after it only runs once this timer has fired.
                                            f.Close()
                                        End Sub
                 later.Start()
                 app.Run(New String() {})
                 Assert.Equal({"True True 23 /opt/agth /opt/my game.exe", "甲=/opt/agth /L411 ""/opt/a.exe""", "乙=/opt/agth /T ""/opt/b.exe"""}, seen)
             End Sub, Lxcmd)
    End Sub

    <Fact>
    Public Sub J2_SwitchesComeOutInFixedOrderAndLExcludesR()
        OnUi(Sub(dir)
                 Dim f = Main()
                 ' T is ticked before L, yet the expected text puts /L411 first.
                 f.Check_T.Checked = True
                 f.Check_L.Checked = True
                 Assert.Equal(" /L411 /T", f.TextPrefixes.Text)
                 ' Ticking R must untick L, and /R411 then takes the place of /L411 ahead of /T.
                 f.Check_R.Checked = True
                 Assert.False(f.Check_L.Checked)
                 Assert.Equal(" /R411 /T", f.TextPrefixes.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub J3_DialogChoicesLandInBothPaths()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim g = Game(dir)
                 ' Both answers go to file dialogs: the first to the one Button1 opens, the second
                 ' to the one Button2 opens. Enter types into the dialog's combo box when the
                 ' dialog has no TextBox.
                 Answer(Enter(Agth), Enter(g))
                 f.Button1.PerformClick()
                 f.Button2.PerformClick()
                 Assert.Equal(Agth, f.TextAgthLocation.Text)
                 Assert.Equal(g, f.TextGameLocation.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub J4_ResetRestoresDefaultsAndKeepsList()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.Check_KF.Checked = True
                 f.TextBox_KF0.Text = "8"
                 f.TextCode.Text = "/HA8@41B010"
                 ' Reset empties the path, prefix and code boxes, but puts the KF box back to 32
                 ' rather than empty, and unticks KF.
                 f.cmdRest.PerformClick()
                 Assert.Equal({"", "", "", "", "32"}, {f.TextAgthLocation.Text, f.TextGameLocation.Text, f.TextPrefixes.Text, f.TextCode.Text, f.TextBox_KF0.Text})
                 Assert.False(f.Check_KF.Checked)
                 ' The two entries loaded from Lxcmd survive the reset.
                 Assert.Equal(2, f.ListViewXX.Items.Count)
             End Sub, Lxcmd)
    End Sub

    <Fact>
    Public Sub J5_CustomModeUsesOnlyTheCustomText()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.TextAgthLocation.Text = Agth
                 f.TextGameLocation.Text = "/g/x.exe"
                 f.Check_T.Checked = True
                 f.CheckBoxCustomCode.Checked = True
                 ' Custom mode enables only its own text box and disables both switch panels. The
                 ' box starts empty even though T is ticked.
                 Assert.Equal({True, False, False}, {f.TextBoxCustomCode.Enabled, f.Panel2.Enabled, f.Panel3.Enabled})
                 Assert.Equal("", f.TextBoxCustomCode.Text)
                 f.TextBoxCustomCode.Text = "/HA8@41B010"
                 Answer(Enter("自定义"))
                 f.cmdSave.PerformClick()
                 ' T was ticked before custom mode, yet it is absent. The stored line is only the
                 ' AGTH path, the custom text and the quoted game, each separated by one space.
                 Assert.Equal(Agth & " /HA8@41B010 ""/g/x.exe""", f.ListViewXX.Items(0).SubItems(1).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub J6_RunStartsAgthWithSwitchesCodeAndQuotedGame()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim g = Game(dir)
                 f.TextAgthLocation.Text = Agth
                 f.TextGameLocation.Text = g
                 f.Check_L.Checked = True
                 f.TextCode.Text = "/HA8@41B010"
                 f.cmdRun.PerformClick()
                 ' agth.log is expected to hold the arguments AGTH was started with: the switches,
                 ' the code and the game path, which is quoted because it contains a space. The
                 ' AGTH path itself is not among them.
                 Assert.Equal({"/L411 /HA8@41B010 """ & g & """"}, WaitForLines("agth.log"))
                 ' Without LXcmd.db, the window stays visible after a run.
                 Assert.True(f.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub J7_SaveAddsTitleAndCommandLine()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.TextAgthLocation.Text = "/t/agth"
                 f.TextGameLocation.Text = "/g/x.exe"
                 f.Check_L.Checked = True
                 ' There are two answers for two saves: the first names the entry and the second
                 ' cancels. As a result, only one entry is added.
                 Answer(Enter("新游戏"), Enter("不要", ok:=False))
                 f.cmdSave.PerformClick()
                 f.cmdSave.PerformClick()
                 Assert.Equal(1, f.ListViewXX.Items.Count)
                 Assert.Equal("新游戏", f.ListViewXX.Items(0).Text)
                 ' Two spaces sit on each side of /L411. On one side, the prefix text brings its
                 ' own leading space. On the other, the empty code box leaves a second gap before
                 ' the quoted game.
                 Assert.Equal("/t/agth  /L411  ""/g/x.exe""", f.ListViewXX.Items(0).SubItems(1).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub J8_ShortcutWritesTargetArgumentsIconAndStyle()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.TextAgthLocation.Text = Agth
                 f.TextGameLocation.Text = "/g/x.exe"
                 f.Check_T.Checked = True
                 f.TextCode.Text = "/HA8@41B010"
                 Dim lnk = Path.Combine(dir, "x.lnk")
                 Answer(Enter(lnk))
                 f.cmdShortcut.PerformClick()
                 ' The shortcut targets the AGTH program, uses the game path as its icon, and has
                 ' window style 1. Its arguments start with two spaces, just as the saved command
                 ' line does after the AGTH path.
                 Assert.Equal({"TargetPath=" & Agth, "Arguments=  /T /HA8@41B010 ""/g/x.exe""", "IconLocation=/g/x.exe", "WindowStyle=1"}, File.ReadAllLines(lnk))
                 f.Check_NX.Checked = True
                 Answer(Enter(lnk, ok:=False))
                 f.cmdShortcut.PerformClick()
                 ' Cancelling the second dialog leaves the file as it was, so the /NX ticked in
                 ' between never reaches it.
                 Assert.Equal("Arguments=  /T /HA8@41B010 ""/g/x.exe""", File.ReadAllLines(lnk)(1))
             End Sub)
    End Sub

    <Fact>
    Public Sub J9_SavedEntryRunsAsStored()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim g = Game(dir)
                 ' Run code 33 keeps the window visible after a saved entry is run from the menu.
                 f.Setting_Run = "33"
                 ' The entry's command line starts with the AGTH path, and only the rest is
                 ' expected in agth.log.
                 f.ListViewXX.Items.Add("甲").SubItems.Add(Agth & " /T """ & g & """")
                 f.ListViewXX.Items(0).Selected = True
                 f.ToolStripMenuItem_Run.PerformClick()
                 Assert.Equal({"/T """ & g & """"}, WaitForLines("agth.log"))
                 Assert.True(f.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub J10_DeleteRemovesSelectedEntryOnlyOnOK()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim seen As New List(Of String)
                 f.ListViewXX.Items(0).Selected = True
                 ' The first delete is cancelled and the second confirmed, each through a message
                 ' box.
                 Answer(Box(seen, ok:=False), Box(seen))
                 f.ToolStripMenuItem_Delete.PerformClick()
                 Assert.Equal(2, f.ListViewXX.Items.Count)
                 f.ToolStripMenuItem_Delete.PerformClick()
                 ' Item 0 was selected, so after the confirmed delete only the second loaded entry
                 ' remains.
                 Assert.Equal({"乙"}, f.ListViewXX.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
             End Sub, Lxcmd)
    End Sub

    <Fact>
    Public Sub J11_ClearEmptiesListOnlyOnOK()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim seen As New List(Of String)
                 Answer(Box(seen, ok:=False), Box(seen))
                 f.ToolStripMenuItem_Clear.PerformClick()
                 Assert.Equal(2, f.ListViewXX.Items.Count)
                 f.ToolStripMenuItem_Clear.PerformClick()
                 Assert.Equal(0, f.ListViewXX.Items.Count)
             End Sub, Lxcmd)
    End Sub

    <Fact>
    Public Sub J12_CloseSavesStateForTheNextStart()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.Setting_Run = "12"
                 f.TextAgthLocation.Text = "/t/agth"
                 f.TextGameLocation.Text = "/g/游戏.exe"
                 f.ListViewXX.Items.Add("丙").SubItems.Add("/t/agth /T ""/g/c.exe""")
                 f.Close()
                 ' Closing writes the run code, both paths and every entry, including the one
                 ' added here, as UTF-8. Line endings are turned into LF before comparing, so CRLF
                 ' in the file does not matter.
                 Assert.Equal(Lxcmd.Replace("23", "12").Replace("/opt/agth" & vbLf & "/opt/my game.exe", "/t/agth" & vbLf & "/g/游戏.exe") & "丙" & vbLf & "/t/agth /T ""/g/c.exe""" & vbLf,
                              File.ReadAllText("LXcmd.db", Text.Encoding.UTF8).Replace(vbCrLf, vbLf))
                 ' The closed form is gone, so Main returns a new default instance, which must
                 ' read back the file just written.
                 Dim again = Main()
                 Assert.NotSame(f, again)
                 Assert.Equal({"12", "/t/agth", "/g/游戏.exe"}, {again.Setting_Run, again.TextAgthLocation.Text, again.TextGameLocation.Text})
                 Assert.Equal({"甲", "乙", "丙"}, again.ListViewXX.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
             End Sub, Lxcmd)
    End Sub

    <Fact>
    Public Sub J13_SettingsShowAndStoreTheCode()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim shown As String = Nothing
                 ' The first dialog shows the digits of 23 as button 2 of group one and button 3
                 ' of group two. It then changes a button and presses Cancel, which must leave the
                 ' code unchanged.
                 Answer(Sub(d)
                            Dim s = CType(d, AGTH_Assistant.SettingForm)
                            shown = s.RadioButton1_2.Checked & " " & s.RadioButton2_3.Checked
                            s.RadioButton2_1.Checked = True
                            s.ButtonCancel.PerformClick()
                        End Sub,
                        Sub(d)
                            Dim s = CType(d, AGTH_Assistant.SettingForm)
                            s.RadioButton1_1.Checked = True
                            s.RadioButton2_2.Checked = True
                            ' Button 1 of group one and button 2 of group two make code 12 once OK
                            ' is pressed.
                            s.ButtonOK.PerformClick()
                        End Sub)
                 f.ToolStripMenuItemSetting.PerformClick()
                 Assert.Equal("True True", shown)
                 Assert.Equal("23", f.Setting_Run)
                 f.ToolStripMenuItemSetting.PerformClick()
                 Assert.Equal("12", f.Setting_Run)
             End Sub, Lxcmd)
    End Sub

    <Fact>
    Public Sub J14_AboutShowsPictureAndCloses()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim shown As String = Nothing
                 Answer(Sub(d)
                            Dim a = CType(d, AGTH_Assistant.AboutForm)
                            ' The caption, the picture width and the start of the name label are
                            ' read while the About box is still open.
                            shown = a.Text & " " & a.PictureBoxPic.Image.Width & " " & a.LabelName.Text.StartsWith("AGTH Assistant")
                            a.ButtonOK.PerformClick()
                        End Sub)
                 f.AboutToolStripMenuItem.PerformClick()
                 Assert.Equal("关于 96 True", shown)
                 ' OK closes the About box, so its default instance is no longer visible.
                 Assert.False(AGTH_Assistant.My.Forms.AboutForm.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub J15_TrayBringsWindowBackAndExits()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.ListViewXX.Items.Add("丙").SubItems.Add(Agth & " /T """ & Game(dir) & """")
                 ' The entry is added after the two loaded ones, which is why it sits at index 2.
                 f.ListViewXX.Items(2).Selected = True
                 f.Setting_Run = "12"
                 ' With second digit 2, running from the menu hides the window from the screen and
                 ' the taskbar and shows the tray icon.
                 f.ToolStripMenuItem_Run.PerformClick()
                 Assert.Equal({False, False, True}, {OnScreen(f), f.ShowInTaskbar, f.NotifyIconX.Visible})
                 ' The tray menu's Show brings the window back and hides the tray icon again.
                 f.ToolStripMenuItem_Notify_Show.PerformClick()
                 Assert.Equal({True, True, False}, {OnScreen(f), f.ShowInTaskbar, f.NotifyIconX.Visible})
                 f.ToolStripMenuItem_Run.PerformClick()
                 f.ToolStripMenuItem_Notify_Exit.PerformClick()
                 Assert.Equal({True, False}, {f.IsDisposed, f.NotifyIconX.Visible})
                 Dim saved = File.ReadAllLines("LXcmd.db")
                 Assert.Equal({"12", "丙"}, {saved(0), saved(7)})
             End Sub, Lxcmd)
    End Sub

    <Fact>
    Public Sub J16_ExitClosesAndSaves()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.Setting_Run = "31"
                 ' The Exit menu item closes the form and saves the run code as the file's first
                 ' line.
                 f.ToolStripMenuItemExit.PerformClick()
                 Assert.True(f.IsDisposed)
                 Assert.Equal("31", File.ReadAllLines("LXcmd.db")(0))
             End Sub, Lxcmd)
    End Sub
End Class
