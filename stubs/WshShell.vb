' Stand-in for the Windows Script Host object "WScript.Shell", which is COM and can't be had here.
' It is compiled into the program only where there is no COM, so CreateObject("WScript.Shell")
' makes this class. It holds only what MainForm.cmdShortcut_Click calls: Save writes the
' shortcut's four values to the file as plain lines, not as a Windows .lnk file.
<System.Runtime.InteropServices.ProgId("WScript.Shell")> _
Public Class WshShell

    Public Function CreateShortcut(ByVal PathLink As String) As WshShortcut
        Return New WshShortcut(PathLink)
    End Function

End Class

Public Class WshShortcut
    Private FullName As String
    Public Arguments As String
    Public IconLocation As String
    Public TargetPath As String
    Public WindowStyle As Integer

    Public Sub New(ByVal PathLink As String)
        FullName = PathLink
    End Sub

    Public Sub Save()
        System.IO.File.WriteAllLines(FullName, New String() {"TargetPath=" & TargetPath, "Arguments=" & Arguments, "IconLocation=" & IconLocation, "WindowStyle=" & WindowStyle})
    End Sub

End Class
