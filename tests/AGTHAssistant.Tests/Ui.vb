' The tests change the working folder, where LXcmd.db lives, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would. Each test body runs on a new STA thread in a new
''' working folder; the My.Forms default instances belong to a thread, so every test starts with
''' a fresh MainForm. Modal boxes are answered from a WinForms timer on that same thread.
''' </summary>
Public Module Ui
    Private answers As Queue(Of Action(Of Form))
    Private failure As String

    Public ReadOnly Property Agth As String
        Get
            Dim dir = AppDomain.CurrentDomain.BaseDirectory
            Do Until File.Exists(Path.Combine(dir, "stubs", "agth"))
                dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
            Loop
            Return Path.Combine(dir, "stubs", "agth")
        End Get
    End Property

    ''' <summary>
    ''' Runs body on its own thread in a new working folder, given to body, with LXcmd.db holding
    ''' lxcmd where it is given. A modal form that no Answer expects is cancelled and fails the test.
    ''' </summary>
    Public Sub OnUi(ByVal body As Action(Of String), Optional ByVal lxcmd As String = Nothing)
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        If lxcmd IsNot Nothing Then File.WriteAllText("LXcmd.db", lxcmd)
        answers = New Queue(Of Action(Of Form))
        failure = Nothing
        Dim err As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim tm As New System.Windows.Forms.Timer With {.Interval = 50}
                                Dim last As Form = Nothing
                                AddHandler tm.Tick, Sub()
                                                        Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                                        If f Is Nothing OrElse f Is last Then Return
                                                        last = f
                                                        AddHandler f.VisibleChanged, Sub() last = Nothing
                                                        Try
                                                            answers.Dequeue()(f)
                                                        Catch ex As Exception
                                                            failure = If(failure, "dialog """ & f.Text & """: " & ex.Message)
                                                            f.DialogResult = DialogResult.Cancel
                                                        End Try
                                                    End Sub
                                tm.Start()
                                Try
                                    body(dir)
                                Catch ex As Exception
                                    err = ex
                                End Try
                                tm.Dispose()
                                For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                    f.Dispose()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
        Assert.Null(failure)
    End Sub

    ''' <summary>Shows the MainForm default instance, as My.Application does at the start.</summary>
    Public Function Main() As AGTH_Assistant.MainForm
        Dim f = AGTH_Assistant.My.Forms.MainForm
        f.Show()
        Pump(100)
        Return f
    End Function

    ''' <summary>Each handler answers, in turn, the next modal form that opens.</summary>
    Public Sub Answer(ByVal ParamArray handlers As Action(Of Form)())
        For Each h In handlers
            answers.Enqueue(h)
        Next
    End Sub

    ''' <summary>Answers a message box: records its caption and text, then presses OK or Cancel.</summary>
    Public Function Box(ByVal seen As List(Of String), Optional ByVal ok As Boolean = True) As Action(Of Form)
        Return Sub(f)
                   Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                   seen.Add(f.Text & ": " & text)
                   f.DialogResult = If(ok, DialogResult.OK, DialogResult.Cancel)
               End Sub
    End Function

    ''' <summary>Answers an InputBox or a file dialog: types text, then presses OK (or Cancel).</summary>
    Public Function Enter(ByVal text As String, Optional ByVal ok As Boolean = True) As Action(Of Form)
        Return Sub(f)
                   Dim box As Control = f.Controls.OfType(Of TextBox).FirstOrDefault()
                   If box Is Nothing Then box = f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
                   box.Text = text
                   CType(If(ok, f.AcceptButton, f.CancelButton), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Whether the form's window is mapped on the screen, which Form.Visible doesn't always tell under Mono.</summary>
    Public Function OnScreen(ByVal f As Form) As Boolean
        Pump(200)
        Dim xplat = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI")
        Return CBool(xplat.GetMethod("IsVisible", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Invoke(Nothing, {f.Handle}))
    End Function

    ''' <summary>Runs the message loop for ms milliseconds.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Waits, pumping, until the file has something in it, and returns its lines.</summary>
    Public Function WaitForLines(ByVal name As String) As String()
        For i = 1 To 100
            If File.Exists(name) AndAlso New FileInfo(name).Length > 0 Then Exit For
            Pump(50)
        Next
        Return File.ReadAllLines(name)
    End Function

    ''' <summary>A game for the AGTH stand-in to start: an empty script whose name holds a space.</summary>
    Public Function Game(ByVal dir As String) As String
        Dim p = Path.Combine(dir, "my game")
        File.WriteAllText(p, "#!/bin/sh" & vbLf)
        Process.Start("chmod", "+x """ & p & """").WaitForExit()
        Return p
    End Function
End Module
