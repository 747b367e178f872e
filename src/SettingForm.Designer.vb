<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingForm))
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton2_3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2_2 = New System.Windows.Forms.RadioButton
        Me.RadioButton2_1 = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButton1_3 = New System.Windows.Forms.RadioButton
        Me.RadioButton1_2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1_1 = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(84, 190)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(80, 22)
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "确定"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(212, 190)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(80, 22)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "取消"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(367, 179)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(359, 153)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "执行选项"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.RadioButton2_3)
        Me.Panel2.Controls.Add(Me.RadioButton2_2)
        Me.Panel2.Controls.Add(Me.RadioButton2_1)
        Me.Panel2.Location = New System.Drawing.Point(1, 79)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(355, 72)
        Me.Panel2.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "从游戏列表中执行命令后"
        '
        'RadioButton2_3
        '
        Me.RadioButton2_3.AutoSize = True
        Me.RadioButton2_3.Checked = True
        Me.RadioButton2_3.Location = New System.Drawing.Point(161, 49)
        Me.RadioButton2_3.Name = "RadioButton2_3"
        Me.RadioButton2_3.Size = New System.Drawing.Size(109, 17)
        Me.RadioButton2_3.TabIndex = 2
        Me.RadioButton2_3.TabStop = True
        Me.RadioButton2_3.Text = "不作任何反应。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton2_3.UseVisualStyleBackColor = True
        '
        'RadioButton2_2
        '
        Me.RadioButton2_2.AutoSize = True
        Me.RadioButton2_2.Location = New System.Drawing.Point(161, 26)
        Me.RadioButton2_2.Name = "RadioButton2_2"
        Me.RadioButton2_2.Size = New System.Drawing.Size(196, 17)
        Me.RadioButton2_2.TabIndex = 1
        Me.RadioButton2_2.Text = "自动最小化AGTH Assistant程序。"
        Me.RadioButton2_2.UseVisualStyleBackColor = True
        '
        'RadioButton2_1
        '
        Me.RadioButton2_1.AutoSize = True
        Me.RadioButton2_1.Location = New System.Drawing.Point(161, 3)
        Me.RadioButton2_1.Name = "RadioButton2_1"
        Me.RadioButton2_1.Size = New System.Drawing.Size(184, 17)
        Me.RadioButton2_1.TabIndex = 0
        Me.RadioButton2_1.Text = "自动关闭AGTH Assistant程序。"
        Me.RadioButton2_1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.RadioButton1_3)
        Me.Panel1.Controls.Add(Me.RadioButton1_2)
        Me.Panel1.Controls.Add(Me.RadioButton1_1)
        Me.Panel1.Location = New System.Drawing.Point(1, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 72)
        Me.Panel1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "按【执行】按钮执行命令后"
        '
        'RadioButton1_3
        '
        Me.RadioButton1_3.AutoSize = True
        Me.RadioButton1_3.Checked = True
        Me.RadioButton1_3.Location = New System.Drawing.Point(160, 49)
        Me.RadioButton1_3.Name = "RadioButton1_3"
        Me.RadioButton1_3.Size = New System.Drawing.Size(109, 17)
        Me.RadioButton1_3.TabIndex = 3
        Me.RadioButton1_3.TabStop = True
        Me.RadioButton1_3.Text = "不作任何反应。"
        Me.RadioButton1_3.UseVisualStyleBackColor = True
        '
        'RadioButton1_2
        '
        Me.RadioButton1_2.AutoSize = True
        Me.RadioButton1_2.Location = New System.Drawing.Point(160, 26)
        Me.RadioButton1_2.Name = "RadioButton1_2"
        Me.RadioButton1_2.Size = New System.Drawing.Size(196, 17)
        Me.RadioButton1_2.TabIndex = 2
        Me.RadioButton1_2.Text = "自动最小化AGTH Assistant程序。"
        Me.RadioButton1_2.UseVisualStyleBackColor = True
        '
        'RadioButton1_1
        '
        Me.RadioButton1_1.AutoSize = True
        Me.RadioButton1_1.Location = New System.Drawing.Point(160, 3)
        Me.RadioButton1_1.Name = "RadioButton1_1"
        Me.RadioButton1_1.Size = New System.Drawing.Size(184, 17)
        Me.RadioButton1_1.TabIndex = 1
        Me.RadioButton1_1.Text = "自动关闭AGTH Assistant程序。"
        Me.RadioButton1_1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(359, 153)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " 其它"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SettingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 216)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设置"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
