''' <summary>
''' Closes the About window when its OK button is pressed.
''' </summary>
Public Class AboutForm

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

End Class
