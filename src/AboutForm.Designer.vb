<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBoxPic = New System.Windows.Forms.PictureBox
        Me.LabelName = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        CType(Me.PictureBoxPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxPic
        '
        Me.PictureBoxPic.Image = Global.AGTH_Assistant.My.Resources.ResourceX.Pic
        Me.PictureBoxPic.Location = New System.Drawing.Point(12, 12)
        Me.PictureBoxPic.Name = "PictureBoxPic"
        Me.PictureBoxPic.Size = New System.Drawing.Size(96, 96)
        Me.PictureBoxPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxPic.TabIndex = 0
        Me.PictureBoxPic.TabStop = False
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.Location = New System.Drawing.Point(120, 40)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(160, 26)
        Me.LabelName.TabIndex = 1
        Me.LabelName.Text = "AGTH Assistant" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver 1.1.0.0 (Jan 19,2009)"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(110, 120)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(80, 22)
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "确定"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'AboutForm
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 152)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.LabelName)
        Me.Controls.Add(Me.PictureBoxPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "关于"
        CType(Me.PictureBoxPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBoxPic As System.Windows.Forms.PictureBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
