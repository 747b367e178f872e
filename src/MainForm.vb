' Builds a command line for an external program from a grid of option checkboxes, runs it, and
' keeps a named list of saved command lines. On the first Load, LXcmd.db supplies Setting_Run, the
' two paths and then title/command line pairs for ListViewXX. FormClosed writes all of these back
' in the same order. Every checkbox handler funnels into CheckChecked, which rebuilds
' TextPrefixes. Run, Save and Shortcut then join the program path, TextPrefixes, TextCode and the
' quoted target path, or use TextBoxCustomCode in place of the middle parts. Setting_Run decides
' whether the form closes, hides to the tray or stays after a launch.
Imports System.IO
Imports System.Text


Public Class MainForm

    ''' <summary>
    ''' First line of LXcmd.db, written back on close. Launches from the composed command test its
    ''' first character (1 closes the form, 2 hides it to the tray). Launches from the saved list
    ''' test its second character in the same way. Any other value leaves the form open.
    ''' </summary>
    Public Setting_Run As String

    ' Under Mono a new window handle, as a ShowInTaskbar change makes, raises Load again; only the
    ' first Load reads LXcmd.db, so hiding to the tray keeps what was changed since.
    Private Loaded As Boolean

    ''' <summary>
    ''' Rebuilds TextPrefixes from scratch on every call, so it must run after any checkbox or
    ''' option textbox change before TextPrefixes is read. Editing a textbox alone does not trigger
    ''' it, which is why the run, save and shortcut paths call it again first.
    ''' </summary>
    Private Sub CheckChecked()
        Dim OptionL As String
        Dim OptionR As String
        Dim OptionC As String
        Dim OptionKS As String
        Dim OptionKF As String
        Dim OptionT As String
        Dim OptionNX As String
        Dim OptionNH As String
        Dim OptionV As String
        Dim OptionNS As String
        Dim OptionNF As String
        Dim OptionNC As String
        Dim OptionNJ As String
        Dim OptionX As String
        Dim OptionB As String
        Dim OptionW As String
        Dim OptionS As String
        Dim OptionP As String
        ' When both are checked, L wins and R is left unassigned. The L and R handlers normally
        ' keep both from being checked at once.
        If Check_L.Checked = True Then
            OptionL = " /L" & TextBox_L.Text
        ElseIf Check_R.Checked = True Then
            OptionR = " /R" & TextBox_R.Text
        Else
            OptionL = ""
            OptionR = ""
        End If
        If Check_C.Checked = True Then
            OptionC = " /C" & TextBox_C.Text
        Else
            OptionC = ""
        End If
        If Check_KS.Checked = True Then
            OptionKS = " /KS" & TextBox_KS.Text
        Else
            OptionKS = ""
        End If
        If Check_KF.Checked = True Then
            ' Two-value options are joined with colons, e.g. KF with 32 and 16 gives " /KF32:16".
            OptionKF = " /KF" & TextBox_KF0.Text & ":" & TextBox_KF1.Text
        Else
            OptionKF = ""
        End If
        If Check_T.Checked = True Then
            OptionT = " /T"
        Else
            OptionT = ""
        End If
        If Check_NX.Checked = True Then
            OptionNX = " /NX"
        Else
            OptionNX = ""
        End If
        If Check_NH.Checked = True Then
            OptionNH = " /NH"
        Else
            OptionNH = ""
        End If
        If Check_V.Checked = True Then
            OptionV = " /V"
        Else
            OptionV = ""
        End If
        If Check_NS.Checked = True Then
            OptionNS = " /NS"
        Else
            OptionNS = ""
        End If
        If Check_NF.Checked = True Then
            OptionNF = " /NF"
        Else
            OptionNF = ""
        End If
        If Check_NC.Checked = True Then
            OptionNC = " /NC"
        Else
            OptionNC = ""
        End If

        If Check_NJ.Checked = True Then
            OptionNJ = " /NJ"
        Else
            OptionNJ = ""
        End If
        If Check_X.Checked = True Then
            OptionX = " /X" & TextBox_X.Text
        Else
            OptionX = ""
        End If
        If Check_B.Checked = True Then
            OptionB = " /B" & TextBox_B0.Text & ":" & TextBox_B1.Text & ":" & TextBox_B2.Text
        Else
            OptionB = ""
        End If
        If Check_W.Checked = True Then
            OptionW = " /W" & TextBox_W0.Text & ":" & TextBox_W1.Text
        Else
            OptionW = ""
        End If
        If Check_S.Checked = True Then
            OptionS = " /S" & TextBox_S.Text
        Else
            OptionS = ""
        End If
        If Check_P.Checked = True Then
            OptionP = " /P" & TextBox_P.Text
        Else
            OptionP = ""
        End If
        ' Each part starts with a space so the parts join cleanly, e.g. C=150 and T checked gives
        ' " /C150 /T". The join order differs from the order of the checks above. Unassigned
        ' locals are Nothing and concatenate as empty strings.
        TextPrefixes.Text = OptionL & OptionR & OptionC & OptionKS & OptionKF & OptionT & OptionNX & OptionNH & OptionV & OptionNS & OptionNF & OptionNC & OptionNJ & OptionX & OptionB & OptionW & OptionS & OptionP
        ReduceMemory()
    End Sub

    ''' <summary>
    ''' Restores the default option values and clears both paths and the code. It does not touch the
    ''' custom-code box, Setting_Run or the saved list. Each checkbox that actually changes fires
    ''' its handler, so CheckChecked runs during the reset, but once all boxes are unchecked
    ''' TextPrefixes ends empty.
    ''' </summary>
    Private Sub RestAll()
        TextAgthLocation.Text = ""
        TextGameLocation.Text = ""
        TextPrefixes.Text = ""
        TextCode.Text = ""
        Check_L.Checked = False
        TextBox_L.Text = "411"
        Check_R.Checked = False
        TextBox_R.Text = "411"
        Check_C.Checked = False
        TextBox_C.Text = "150"
        Check_KS.Checked = False
        TextBox_KS.Text = "1"
        Check_KF.Checked = False
        TextBox_KF0.Text = "32"
        TextBox_KF1.Text = "16"
        Check_P.Checked = False
        TextBox_P.Text = "{process_id|Nprocess_name}"
        Check_T.Checked = False
        Check_NX.Checked = False
        Check_X.Checked = False
        TextBox_X.Text = "1"
        Check_NH.Checked = False
        Check_B.Checked = False
        TextBox_B0.Text = "4"
        TextBox_B1.Text = "24"
        TextBox_B2.Text = "1000"
        Check_W.Checked = False
        TextBox_W0.Text = "0"
        TextBox_W1.Text = "any"
        Check_V.Checked = False
        Check_NS.Checked = False
        Check_NF.Checked = False
        Check_NC.Checked = False
        Check_NJ.Checked = False
        Check_S.Checked = False
        TextBox_S.Text = "127.0.0.1"
    End Sub

    ''' <summary>
    ''' Runs after every prefix rebuild and on each TimerX tick. Any exception from the
    ''' MinWorkingSet setter is swallowed, so it never interrupts its callers.
    ''' </summary>
    Private Sub ReduceMemory()
        Dim MyProcess As Process = Process.GetCurrentProcess()
        Try
            MyProcess.MinWorkingSet = New IntPtr(5)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads LXcmd.db as three header lines followed by title/command line pairs. A missing or
    ''' unreadable file ends the read silently, keeping whatever was loaded before the error.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Loaded Then Exit Sub
        Loaded = True
        ListViewXX.Items.Clear()
        Try
            Dim LoadFile As New StreamReader("LXcmd.db")
            Setting_Run = LoadFile.ReadLine
            TextAgthLocation.Text = LoadFile.ReadLine
            TextGameLocation.Text = LoadFile.ReadLine
            Dim LoadTitle As String
            Dim LoadCmd As String
            Dim LoadCount As Integer
            Dim LoadItem As ListViewItem
            ' LoadCount starts at -1 so it ends equal to the index of the last added item. With
            ' two stored pairs, items 0 and 1 are real, the third pass reads Nothing and adds item
            ' 2, and LoadCount reaches 2.
            LoadCount = -1
            Do
                LoadTitle = LoadFile.ReadLine
                LoadCmd = LoadFile.ReadLine
                LoadItem = ListViewXX.Items.Add(LoadTitle)
                With LoadItem
                    .SubItems.Add(LoadCmd)
                End With
                LoadCount += 1
            Loop Until LoadTitle Is Nothing
            LoadFile.Close()
            ' Removes the extra item added on the pass that hit end of file. This only works
            ' because LoadCount matches that item's index.
            ListViewXX.Items.RemoveAt(LoadCount)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Overwrites LXcmd.db in UTF-8 with the same layout Load reads. A title or command line
    ''' containing a line break would shift the pairing on the next load. Items cleared or deleted
    ''' in the list are dropped from the file here.
    ''' </summary>
    Private Sub MainForm_FormClose(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        Dim FILE_NAME As String = "LXcmd.db"
        Dim objWriter As New System.IO.StreamWriter(FILE_NAME, False, System.Text.Encoding.UTF8)
        objWriter.WriteLine(Setting_Run)
        objWriter.WriteLine(TextAgthLocation.Text)
        objWriter.WriteLine(TextGameLocation.Text)
        For i As Integer = 0 To ListViewXX.Items.Count - 1
            objWriter.WriteLine(ListViewXX.Items(i).Text)
            objWriter.Flush()
            ' Subitem 1 holds the full command line added by cmdSave_Click or the loader.
            objWriter.WriteLine(ListViewXX.Items(i).SubItems(1).Text)
            objWriter.Flush()
        Next i
        objWriter.Close()
    End Sub

    Private Sub ToolStripMenuItemSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSetting.Click
        SettingForm.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemExit.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutForm.ShowDialog()
    End Sub

    Private Sub Check_L_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_L.CheckedChanged
        ' Unchecking R here fires R's handler, so TextPrefixes is rebuilt twice for one click.
        If Check_L.Checked = True And Check_R.Checked = True Then
            Check_R.Checked = False
        End If
        CheckChecked()
    End Sub

    Private Sub Check_R_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_R.CheckedChanged
        ' Mirror of the L handler, so at most one of L and R stays checked.
        If Check_L.Checked = True And Check_R.Checked = True Then
            Check_L.Checked = False
        End If
        CheckChecked()
    End Sub

    Private Sub Check_C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_C.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_KS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_KS.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_KF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_KF.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_T_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_T.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_NX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NX.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_NH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NH.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_V_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_V.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_NS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NS.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_NF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NF.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_NC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NC.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_NJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_NJ.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_X_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_X.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_B.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_W_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_W.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_S_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_S.CheckedChanged
        CheckChecked()
    End Sub

    Private Sub Check_P_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_P.CheckedChanged
        CheckChecked()
    End Sub

    ''' <summary>
    ''' While custom code is on, Panel2 and Panel3 are disabled. Run, Save and Shortcut use
    ''' TextBoxCustomCode in place of TextPrefixes and TextCode. The box is emptied each time it is
    ''' switched on.
    ''' </summary>
    Private Sub CheckBoxCustomCode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCustomCode.CheckedChanged
        If CheckBoxCustomCode.Checked = True Then
            TextBoxCustomCode.Enabled = True
            TextBoxCustomCode.Text = ""
            Panel2.Enabled = False
            Panel3.Enabled = False
        Else
            TextBoxCustomCode.Enabled = False
            Panel2.Enabled = True
            Panel3.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            TextAgthLocation.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            TextGameLocation.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub cmdRest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRest.Click
        RestAll()
    End Sub

    Private Sub cmdRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRun.Click
        Dim sCmd As String
        Try
            ' Both paths must be non-empty. Nothing else about them is checked before launching.
            If TextAgthLocation.Text <> "" And TextGameLocation.Text <> "" Then
                If CheckBoxCustomCode.Checked = True Then
                    sCmd = TextAgthLocation.Text & " " & TextBoxCustomCode.Text & " " & """" & TextGameLocation.Text & """"
                Else
                    CheckChecked()
                    ' The parts are joined with single spaces and only the target path is quoted.
                    ' For example, with program C:\a.exe, prefixes " /T" and code "X", the result
                    ' is C:\a.exe  /T X "C:\g.exe" (the leading space of the prefixes doubles the
                    ' gap).
                    sCmd = TextAgthLocation.Text & " " & TextPrefixes.Text & " " & TextCode.Text & " " & """" & TextGameLocation.Text & """"
                End If

                ' A failed launch throws and lands in the catch below, so the close/hide step is
                ' skipped.
                Shell(sCmd, vbNormalFocus)
                ' This path reads the first character of Setting_Run.
                If Setting_Run = "11" Or Setting_Run = "12" Or Setting_Run = "13" Then
                    Me.Close()
                ElseIf Setting_Run = "21" Or Setting_Run = "22" Or Setting_Run = "23" Then
                    Me.ShowInTaskbar = False
                    Me.Hide()
                    NotifyIconX.Visible = True
                End If
            Else
                MsgBox("请检查AGTH程序路径或游戏路径是否为空。", vbExclamation, "错误提示")
            End If
        Catch ex As Exception
            MsgBox("请检查AGTH路径、程序路径或参数等是否设置正确。", vbExclamation, "错误提示")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same command line as cmdRun_Click but stores it instead of running it. It reaches
    ''' LXcmd.db only when the form closes.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim sTitle As String
        Dim sCmd As String
        If TextAgthLocation.Text <> "" And TextGameLocation.Text <> "" Then
            sTitle = InputBox("请输入新【命令行】的标题，此【命令行】将添加到右边列表里。", "请输入标题", "新命令行")
            ' An empty title, which is also what the InputBox returns on cancel, adds nothing.
            If sTitle = "" Then Exit Sub
            If CheckBoxCustomCode.Checked = True Then
                sCmd = TextAgthLocation.Text & " " & TextBoxCustomCode.Text & " " & """" & TextGameLocation.Text & """"
            Else
                CheckChecked()
                sCmd = TextAgthLocation.Text & " " & TextPrefixes.Text & " " & TextCode.Text & " " & """" & TextGameLocation.Text & """"
            End If

            ' Duplicate titles are allowed. Each save appends a new item with the command line in
            ' subitem 1.
            Dim mItem As ListViewItem = ListViewXX.Items.Add(sTitle)
            With mItem
                .SubItems.Add(sCmd)
            End With
        Else
            MsgBox("请检查AGTH程序路径或游戏路径是否为空。", vbExclamation, "错误提示")
        End If
    End Sub

    Private Sub cmdShortcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShortcut.Click
        If TextAgthLocation.Text <> "" And TextGameLocation.Text <> "" Then
            Dim sCmd As String
            If CheckBoxCustomCode.Checked = True Then
                ' The program path is left out because it becomes the shortcut's TargetPath. Only
                ' the options and the quoted target path go into Arguments.
                sCmd = TextBoxCustomCode.Text & " " & """" & TextGameLocation.Text & """"
            Else
                CheckChecked()
                sCmd = " " & TextPrefixes.Text & " " & TextCode.Text & " " & """" & TextGameLocation.Text & """"
            End If

            ' Cancelling the dialog writes nothing. Any exception while creating or saving the
            ' shortcut ends the handler without a message.
            Try
                If SaveFileDialoglnk.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
                ' Late-bound COM through WScript.Shell, so the shortcut members below are resolved
                ' only at run time.
                Dim WshShell As Object = CreateObject("WScript.Shell")
                Dim oShortcut As Object = WshShell.CreateShortcut(SaveFileDialoglnk.FileName)
                With oShortcut
                    .Arguments = sCmd
                    ' The shortcut takes its icon from the target program rather than from the
                    ' program it launches.
                    .IconLocation = TextGameLocation.Text
                    .TargetPath = TextAgthLocation.Text
                    .WindowStyle = 1
                    .Save()
                End With

            Catch ex As Exception
                Exit Sub
            End Try
        Else
            MsgBox("请检查AGTH程序路径或游戏路径是否为空。", vbExclamation, "错误提示")
        End If
    End Sub

    ''' <summary>
    ''' Runs the stored command line exactly as saved, without rebuilding it. SelectedItems(0)
    ''' throws when nothing is selected, which the catch reports.
    ''' </summary>
    Private Sub ToolStripMenuItem_Run_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Run.Click
        Try
            Shell(ListViewXX.SelectedItems(0).SubItems(1).Text, vbNormalFocus)
            ' Unlike cmdRun_Click, launches from the list read the second character of
            ' Setting_Run.
            If Setting_Run = "11" Or Setting_Run = "21" Or Setting_Run = "31" Then
                Me.Close()
            ElseIf Setting_Run = "12" Or Setting_Run = "22" Or Setting_Run = "32" Then
                Me.ShowInTaskbar = False
                Me.Hide()
                NotifyIconX.Visible = True
            End If
        Catch ex As Exception
            MsgBox("没有选中任一命令行，请选择你想要执行的命令行。", vbExclamation, "错误提示")
        End Try
    End Sub

    Private Sub ToolStripMenuItem_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Delete.Click
        Try
            ' The confirmation is asked before the selection is checked, so with nothing selected
            ' the user confirms and then sees the error.
            Dim iChk As MsgBoxResult = MsgBox("删除后此命令行记录将丢失，确认要删除吗？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "确认对话框")
            If iChk = MsgBoxResult.Ok Then
                ' Only the first selected item is removed, even if several are selected.
                Dim iIndex As Integer = ListViewXX.SelectedIndices(0)
                ListViewXX.Items.RemoveAt(iIndex)
            End If
        Catch ex As Exception
            MsgBox("没有选中任一命令行，请选择你想要删除的命令行。", vbExclamation, "错误提示")
        End Try
    End Sub

    Private Sub ToolStripMenuItem_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Clear.Click
        ' Clears only the in-memory list. The file loses the entries when FormClosed rewrites it.
        Dim iChk As MsgBoxResult = MsgBox("清空后所有命令行记录都将丢失，确认要清空吗？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "确认对话框")
        If iChk = MsgBoxResult.Ok Then
            ListViewXX.Items.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same run-and-close/hide logic as ToolStripMenuItem_Run_Click, reached by double-clicking an
    ''' item.
    ''' </summary>
    Private Sub ListViewXX_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewXX.DoubleClick
        Try
            Shell(ListViewXX.SelectedItems(0).SubItems(1).Text, vbNormalFocus)
            If Setting_Run = "11" Or Setting_Run = "21" Or Setting_Run = "31" Then
                Me.Close()
            ElseIf Setting_Run = "12" Or Setting_Run = "22" Or Setting_Run = "32" Then
                Me.ShowInTaskbar = False
                Me.Hide()
                NotifyIconX.Visible = True
            End If
        Catch ex As Exception
            MsgBox("命令行错误，请检查此命令行是否正确。", vbExclamation, "错误提示")
        End Try
    End Sub

    Private Sub TimerX_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerX.Tick
        ReduceMemory()
    End Sub

    Private Sub ToolStripMenuItem_Notify_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Notify_Exit.Click
        NotifyIconX.Visible = False
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem_Notify_Show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Notify_Show.Click
        ' Setting ShowInTaskbar back to True makes a new window handle. The Loaded guard keeps
        ' that from reloading LXcmd.db over the current state.
        Me.ShowInTaskbar = True
        Me.Show()
        NotifyIconX.Visible = False
    End Sub

    Private Sub NotifyIconX_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIconX.MouseDoubleClick
        ' Same restore as the tray menu's show item.
        Me.ShowInTaskbar = True
        Me.Show()
        NotifyIconX.Visible = False
    End Sub

End Class
