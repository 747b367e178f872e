''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests

    <Fact>
    Public Sub EverySwitchTakesItsBoxesInTheFixedOrder()
        OnUi(Sub(dir)
                 Dim f = Main()
                 ' Every switch box except L is ticked. L and R exclude each other, so L is left
                 ' until the end.
                 For Each c In {f.Check_P, f.Check_S, f.Check_W, f.Check_B, f.Check_X, f.Check_NJ, f.Check_NC, f.Check_NF, f.Check_NS, f.Check_V, f.Check_NH, f.Check_NX, f.Check_T, f.Check_KF, f.Check_KS, f.Check_C, f.Check_R}
                     c.Checked = True
                 Next
                 ' Each switch carries the default value from its own box, such as 411 for R or
                 ' 32:16 for KF. The expected order is the reverse of the ticking order above.
                 Assert.Equal(" /R411 /C150 /KS1 /KF32:16 /T /NX /NH /V /NS /NF /NC /NJ /X1 /B4:24:1000 /W0:any /S127.0.0.1 /P{process_id|Nprocess_name}", f.TextPrefixes.Text)
                 ' Ticking L unticks R and puts /L411 at the front in its place.
                 f.Check_L.Checked = True
                 Assert.False(f.Check_R.Checked)
                 Assert.StartsWith(" /L411 /C150 ", f.TextPrefixes.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub BoxEditsAfterTickingAreReadAgainOnSave()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.TextAgthLocation.Text = "/t/agth"
                 f.TextGameLocation.Text = "/g/x.exe"
                 f.Check_L.Checked = True
                 ' The L box is edited after L is ticked, so the save must read the new value
                 ' rather than the text built at ticking time.
                 f.TextBox_L.Text = "804"
                 Answer(Enter("改过"))
                 f.cmdSave.PerformClick()
                 Assert.Equal("/t/agth  /L804  ""/g/x.exe""", f.ListViewXX.Items(0).SubItems(1).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub LoadWithoutFileOrWithoutEntriesGivesEmptyList()
        OnUi(Sub(dir)
                 ' Here there is no LXcmd.db at all.
                 Assert.Equal(0, Main().ListViewXX.Items.Count)
             End Sub)
        OnUi(Sub(dir)
                 Dim f = Main()
                 ' The file holds the code, the AGTH path and an empty game line, with no entries
                 ' after them. The code and the AGTH path load, and the list stays empty.
                 Assert.Equal({"13", "/t/agth", ""}, {f.Setting_Run, f.TextAgthLocation.Text, f.TextGameLocation.Text})
                 Assert.Equal(0, f.ListViewXX.Items.Count)
             End Sub, "13" & vbLf & "/t/agth" & vbLf & vbLf)
    End Sub

    <Fact>
    Public Sub RunClosesOnFirstDigitOneAndHidesOnTwo()
        ' cmdRun goes by the first digit: 13 starts with 1 and 21 with 2. OnUi waits for each body
        ' to finish, so the two runs never overlap.
        For Each code In {"13", "21"}
            OnUi(Sub(dir)
                     Dim f = Main()
                     f.Setting_Run = code
                     f.TextAgthLocation.Text = Agth
                     f.TextGameLocation.Text = Game(dir)
                     f.cmdRun.PerformClick()
                     WaitForLines("agth.log")
                     If code = "13" Then
                         Assert.True(f.IsDisposed)
                         ' With first digit 1, the form closes after the run and saves the file
                         ' first.
                         Assert.Equal("13", File.ReadAllLines("LXcmd.db")(0))
                     Else
                         ' With first digit 2, the window is hidden to the tray instead.
                         Assert.Equal({False, False, True}, {OnScreen(f), f.ShowInTaskbar, f.NotifyIconX.Visible})
                     End If
                 End Sub)
        Next
    End Sub

    <Fact>
    Public Sub DoubleClickedEntryRunsAndClosesOnSecondDigitOne()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim g = Game(dir)
                 f.Setting_Run = "31"
                 f.ListViewXX.Items.Add("甲").SubItems.Add(Agth & " /NH """ & g & """")
                 f.ListViewXX.Items(0).Selected = True
                 ' OnDoubleClick is protected, so reflection raises the list's DoubleClick as a
                 ' user's double-click would.
                 GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ListViewXX, {EventArgs.Empty})
                 Assert.Equal({"/NH """ & g & """"}, WaitForLines("agth.log"))
                 ' Code 31 has second digit 1, so the form closes after running the entry.
                 Assert.True(f.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub CustomModeShortcutLeavesAgthOutAndUntickingRestoresPanels()
        OnUi(Sub(dir)
                 Dim f = Main()
                 f.TextAgthLocation.Text = Agth
                 f.TextGameLocation.Text = "/g/x.exe"
                 f.CheckBoxCustomCode.Checked = True
                 f.TextBoxCustomCode.Text = "/HA8@41B010"
                 Dim lnk = Path.Combine(dir, "c.lnk")
                 Answer(Enter(lnk))
                 f.cmdShortcut.PerformClick()
                 ' In custom mode, the arguments are only the custom text and the quoted game,
                 ' with no leading spaces.
                 Assert.Equal("Arguments=/HA8@41B010 ""/g/x.exe""", File.ReadAllLines(lnk)(1))
                 f.CheckBoxCustomCode.Checked = False
                 Assert.Equal({False, True, True}, {f.TextBoxCustomCode.Enabled, f.Panel2.Enabled, f.Panel3.Enabled})
             End Sub)
    End Sub

    <Fact>
    Public Sub EmptyPathWarnsAndRunSaveAndShortcutDoNothing()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim seen As New List(Of String)
                 f.TextAgthLocation.Text = Agth
                 ' The game path is empty, so run, save and shortcut must each show the same
                 ' warning. None of them adds an entry or writes a file in the folder.
                 Answer(Box(seen), Box(seen), Box(seen))
                 f.cmdRun.PerformClick()
                 f.cmdSave.PerformClick()
                 f.cmdShortcut.PerformClick()
                 Pump(300)
                 Assert.Equal(Enumerable.Repeat("错误提示: 请检查AGTH程序路径或游戏路径是否为空。", 3), seen)
                 Assert.Equal(0, f.ListViewXX.Items.Count)
                 Assert.Empty(Directory.GetFiles(dir))
             End Sub)
    End Sub

    <Fact>
    Public Sub MissingAgthOrSelectionGivesItsMessage()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim seen As New List(Of String)
                 ' The AGTH path names a file that does not exist.
                 f.TextAgthLocation.Text = Path.Combine(dir, "none")
                 f.TextGameLocation.Text = "/g/x.exe"
                 Answer(Box(seen), Box(seen), Box(seen), Box(seen))
                 f.cmdRun.PerformClick()
                 f.ToolStripMenuItem_Run.PerformClick()
                 f.ToolStripMenuItem_Delete.PerformClick()
                 ' Delete without a selection asks for confirmation first, and only after that
                 ' reports that nothing is selected.
                 Assert.Equal({"错误提示: 请检查AGTH路径、程序路径或参数等是否设置正确。", "错误提示: 没有选中任一命令行，请选择你想要执行的命令行。",
                               "确认对话框: 删除后此命令行记录将丢失，确认要删除吗？", "错误提示: 没有选中任一命令行，请选择你想要删除的命令行。"}, seen)
             End Sub)
    End Sub

    <Fact>
    Public Sub UnknownCodeShowsNothingForBothAndOKStoresThirtyThree()
        OnUi(Sub(dir)
                 Dim f = Main()
                 Dim shown As String = Nothing
                 Answer(Sub(d)
                            Dim s = CType(d, AGTH_Assistant.SettingForm)
                            shown = s.RadioButton1_3.Checked & " " & s.RadioButton2_3.Checked
                            s.ButtonOK.PerformClick()
                        End Sub)
                 f.ToolStripMenuItemSetting.PerformClick()
                 Assert.Equal("True True", shown)
                 ' Without LXcmd.db, the dialog shows button 3 in both groups, and OK stores 33.
                 Assert.Equal("33", f.Setting_Run)
             End Sub)
    End Sub
End Class
