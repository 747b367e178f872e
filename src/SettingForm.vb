''' <summary>
''' Lets the user pick one option in each of two radio-button groups and stores the pair as one
''' two-digit code in MainForm.Setting_Run. On load the stored code selects the matching buttons.
''' Each button's CheckedChanged handler sets a private field: the tens part from the first group
''' and the units part from the second. OK writes their sum back and closes; Cancel closes without
''' writing.
''' </summary>
Public Class SettingForm
    ''' <summary>
    ''' Tens part of the code: 10, 20 or 30 from the first group.
    ''' </summary>
    Private Setting_1 As Integer
    ''' <summary>
    ''' Units part of the code: 1, 2 or 3 from the second group.
    ''' </summary>
    Private Setting_2 As Integer

    Private Sub SettingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first digit of the code picks the first-group button and the second digit picks the
        ' second-group button. Any unmatched value, including "33", falls to Case Else and selects
        ' the third button in each group.
        Select Case MainForm.Setting_Run
            Case "11"
                RadioButton1_1.Checked = True
                RadioButton2_1.Checked = True
            Case "12"
                RadioButton1_1.Checked = True
                RadioButton2_2.Checked = True
            Case "13"
                RadioButton1_1.Checked = True
                RadioButton2_3.Checked = True
            Case "21"
                RadioButton1_2.Checked = True
                RadioButton2_1.Checked = True
            Case "22"
                RadioButton1_2.Checked = True
                RadioButton2_2.Checked = True
            Case "23"
                RadioButton1_2.Checked = True
                RadioButton2_3.Checked = True
            Case "31"
                RadioButton1_3.Checked = True
                RadioButton2_1.Checked = True
            Case "32"
                RadioButton1_3.Checked = True
                RadioButton2_2.Checked = True
            Case Else
                RadioButton1_3.Checked = True
                RadioButton2_3.Checked = True
        End Select


    End Sub

    Private Sub RadioButton1_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1_1.CheckedChanged
        Setting_1 = 10
    End Sub

    Private Sub RadioButton1_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1_2.CheckedChanged
        Setting_1 = 20
    End Sub

    Private Sub RadioButton1_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1_3.CheckedChanged
        Setting_1 = 30
    End Sub

    Private Sub RadioButton2_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2_1.CheckedChanged
        Setting_2 = 1
    End Sub

    Private Sub RadioButton2_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2_2.CheckedChanged
        Setting_2 = 2
    End Sub

    Private Sub RadioButton2_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2_3.CheckedChanged
        Setting_2 = 3
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' For example, the second button of the first group and the third of the second give 20 +
        ' 3 = 23, which Load maps back to the same buttons.
        MainForm.Setting_Run = Setting_1 + Setting_2
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' MainForm.Setting_Run keeps its previous value.
        Me.Close()
    End Sub

  
End Class
