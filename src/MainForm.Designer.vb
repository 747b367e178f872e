<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Menu = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextPrefixes = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_KF1 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox_KF0 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Check_KF = New System.Windows.Forms.CheckBox()
        Me.TextCode = New System.Windows.Forms.TextBox()
        Me.TextBox_KS = New System.Windows.Forms.TextBox()
        Me.TextBox_C = New System.Windows.Forms.TextBox()
        Me.TextBox_R = New System.Windows.Forms.TextBox()
        Me.TextBox_L = New System.Windows.Forms.TextBox()
        Me.Check_KS = New System.Windows.Forms.CheckBox()
        Me.Check_C = New System.Windows.Forms.CheckBox()
        Me.Check_R = New System.Windows.Forms.CheckBox()
        Me.Check_L = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextGameLocation = New System.Windows.Forms.TextBox()
        Me.TextAgthLocation = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox_P = New System.Windows.Forms.TextBox()
        Me.Check_NX = New System.Windows.Forms.CheckBox()
        Me.Check_NH = New System.Windows.Forms.CheckBox()
        Me.TextBox_X = New System.Windows.Forms.TextBox()
        Me.Check_X = New System.Windows.Forms.CheckBox()
        Me.TextBox_W1 = New System.Windows.Forms.TextBox()
        Me.TextBox_W0 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_B2 = New System.Windows.Forms.TextBox()
        Me.TextBox_B1 = New System.Windows.Forms.TextBox()
        Me.TextBox_B0 = New System.Windows.Forms.TextBox()
        Me.TextBox_S = New System.Windows.Forms.TextBox()
        Me.Check_NC = New System.Windows.Forms.CheckBox()
        Me.Check_NS = New System.Windows.Forms.CheckBox()
        Me.Check_S = New System.Windows.Forms.CheckBox()
        Me.Check_V = New System.Windows.Forms.CheckBox()
        Me.Check_NF = New System.Windows.Forms.CheckBox()
        Me.Check_NJ = New System.Windows.Forms.CheckBox()
        Me.Check_W = New System.Windows.Forms.CheckBox()
        Me.Check_B = New System.Windows.Forms.CheckBox()
        Me.Check_T = New System.Windows.Forms.CheckBox()
        Me.Check_P = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCustomCode = New System.Windows.Forms.CheckBox()
        Me.TextBoxCustomCode = New System.Windows.Forms.TextBox()
        Me.cmdRest = New System.Windows.Forms.Button()
        Me.cmdRun = New System.Windows.Forms.Button()
        Me.ContextMenuXX = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem_Run = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Link = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Clear = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ListViewXX = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdShortcut = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SaveFileDialoglnk = New System.Windows.Forms.SaveFileDialog()
        Me.TimerX = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIconX = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuX = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem_Notify_Show = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Notify_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Menu.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ContextMenuXX.SuspendLayout()
        Me.ContextMenuX.SuspendLayout()
        Me.Status.SuspendLayout()
        Me.SuspendLayout()
        '
        'Menu
        '
        Me.Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.Menu.Location = New System.Drawing.Point(0, 0)
        Me.Menu.Name = "Menu"
        Me.Menu.Size = New System.Drawing.Size(621, 24)
        Me.Menu.TabIndex = 5
        Me.Menu.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCode, Me.ToolStripMenuItemSetting, Me.ToolStripMenuItemExit})
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.MenuToolStripMenuItem.Text = "菜单"
        '
        'ToolStripMenuItemCode
        '
        Me.ToolStripMenuItemCode.Name = "ToolStripMenuItemCode"
        Me.ToolStripMenuItemCode.Size = New System.Drawing.Size(134, 22)
        Me.ToolStripMenuItemCode.Text = "特殊码管理"
        Me.ToolStripMenuItemCode.Visible = False
        '
        'ToolStripMenuItemSetting
        '
        Me.ToolStripMenuItemSetting.Name = "ToolStripMenuItemSetting"
        Me.ToolStripMenuItemSetting.Size = New System.Drawing.Size(134, 22)
        Me.ToolStripMenuItemSetting.Text = "设置"
        '
        'ToolStripMenuItemExit
        '
        Me.ToolStripMenuItemExit.Name = "ToolStripMenuItemExit"
        Me.ToolStripMenuItemExit.Size = New System.Drawing.Size(134, 22)
        Me.ToolStripMenuItemExit.Text = "退出"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AboutToolStripMenuItem.Text = "关于"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(4, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(360, 256)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextPrefixes)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(352, 230)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " 基本 "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "参数:"
        '
        'TextPrefixes
        '
        Me.TextPrefixes.Enabled = False
        Me.TextPrefixes.Location = New System.Drawing.Point(49, 207)
        Me.TextPrefixes.Name = "TextPrefixes"
        Me.TextPrefixes.Size = New System.Drawing.Size(296, 20)
        Me.TextPrefixes.TabIndex = 23
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.TextBox_KF1)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.TextBox_KF0)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Check_KF)
        Me.Panel2.Controls.Add(Me.TextCode)
        Me.Panel2.Controls.Add(Me.TextBox_KS)
        Me.Panel2.Controls.Add(Me.TextBox_C)
        Me.Panel2.Controls.Add(Me.TextBox_R)
        Me.Panel2.Controls.Add(Me.TextBox_L)
        Me.Panel2.Controls.Add(Me.Check_KS)
        Me.Panel2.Controls.Add(Me.Check_C)
        Me.Panel2.Controls.Add(Me.Check_R)
        Me.Panel2.Controls.Add(Me.Check_L)
        Me.Panel2.Location = New System.Drawing.Point(1, 64)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(348, 138)
        Me.Panel2.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(144, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "e.g.  /HA8@41B010"
        '
        'TextBox_KF1
        '
        Me.TextBox_KF1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_KF1.Location = New System.Drawing.Point(95, 87)
        Me.TextBox_KF1.Name = "TextBox_KF1"
        Me.TextBox_KF1.Size = New System.Drawing.Size(37, 20)
        Me.TextBox_KF1.TabIndex = 10
        Me.TextBox_KF1.Text = "16"
        Me.TextBox_KF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(259, 109)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 22)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "查找特殊码"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'TextBox_KF0
        '
        Me.TextBox_KF0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_KF0.Location = New System.Drawing.Point(48, 87)
        Me.TextBox_KF0.Name = "TextBox_KF0"
        Me.TextBox_KF0.Size = New System.Drawing.Size(37, 20)
        Me.TextBox_KF0.TabIndex = 9
        Me.TextBox_KF0.Text = "32"
        Me.TextBox_KF0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "特殊码:"
        '
        'Check_KF
        '
        Me.Check_KF.AutoSize = True
        Me.Check_KF.Location = New System.Drawing.Point(6, 90)
        Me.Check_KF.Name = "Check_KF"
        Me.Check_KF.Size = New System.Drawing.Size(77, 17)
        Me.Check_KF.TabIndex = 8
        Me.Check_KF.Text = "/KF           "
        Me.Check_KF.UseVisualStyleBackColor = True
        '
        'TextCode
        '
        Me.TextCode.Location = New System.Drawing.Point(48, 111)
        Me.TextCode.Name = "TextCode"
        Me.TextCode.Size = New System.Drawing.Size(89, 20)
        Me.TextCode.TabIndex = 21
        '
        'TextBox_KS
        '
        Me.TextBox_KS.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_KS.Location = New System.Drawing.Point(48, 67)
        Me.TextBox_KS.Name = "TextBox_KS"
        Me.TextBox_KS.Size = New System.Drawing.Size(37, 20)
        Me.TextBox_KS.TabIndex = 7
        Me.TextBox_KS.Text = "1"
        Me.TextBox_KS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_C
        '
        Me.TextBox_C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_C.Location = New System.Drawing.Point(48, 46)
        Me.TextBox_C.Name = "TextBox_C"
        Me.TextBox_C.Size = New System.Drawing.Size(37, 20)
        Me.TextBox_C.TabIndex = 6
        Me.TextBox_C.Text = "150"
        Me.TextBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_R
        '
        Me.TextBox_R.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_R.Location = New System.Drawing.Point(48, 25)
        Me.TextBox_R.Name = "TextBox_R"
        Me.TextBox_R.Size = New System.Drawing.Size(37, 20)
        Me.TextBox_R.TabIndex = 5
        Me.TextBox_R.Text = "411"
        Me.TextBox_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_L
        '
        Me.TextBox_L.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox_L.Location = New System.Drawing.Point(48, 3)
        Me.TextBox_L.Name = "TextBox_L"
        Me.TextBox_L.Size = New System.Drawing.Size(37, 20)
        Me.TextBox_L.TabIndex = 4
        Me.TextBox_L.Text = "411"
        Me.TextBox_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check_KS
        '
        Me.Check_KS.AutoSize = True
        Me.Check_KS.Location = New System.Drawing.Point(6, 69)
        Me.Check_KS.Name = "Check_KS"
        Me.Check_KS.Size = New System.Drawing.Size(45, 17)
        Me.Check_KS.TabIndex = 3
        Me.Check_KS.Text = "/KS"
        Me.Check_KS.UseVisualStyleBackColor = True
        '
        'Check_C
        '
        Me.Check_C.AutoSize = True
        Me.Check_C.Location = New System.Drawing.Point(6, 48)
        Me.Check_C.Name = "Check_C"
        Me.Check_C.Size = New System.Drawing.Size(38, 17)
        Me.Check_C.TabIndex = 2
        Me.Check_C.Text = "/C"
        Me.Check_C.UseVisualStyleBackColor = True
        '
        'Check_R
        '
        Me.Check_R.AutoSize = True
        Me.Check_R.Location = New System.Drawing.Point(6, 27)
        Me.Check_R.Name = "Check_R"
        Me.Check_R.Size = New System.Drawing.Size(39, 17)
        Me.Check_R.TabIndex = 1
        Me.Check_R.Text = "/R"
        Me.Check_R.UseVisualStyleBackColor = True
        '
        'Check_L
        '
        Me.Check_L.AutoSize = True
        Me.Check_L.Location = New System.Drawing.Point(6, 6)
        Me.Check_L.Name = "Check_L"
        Me.Check_L.Size = New System.Drawing.Size(37, 17)
        Me.Check_L.TabIndex = 0
        Me.Check_L.Text = "/L"
        Me.Check_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check_L.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextGameLocation)
        Me.Panel1.Controls.Add(Me.TextAgthLocation)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(348, 57)
        Me.Panel1.TabIndex = 17
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(313, 29)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 22)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(313, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 22)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextGameLocation
        '
        Me.TextGameLocation.Location = New System.Drawing.Point(70, 30)
        Me.TextGameLocation.Name = "TextGameLocation"
        Me.TextGameLocation.Size = New System.Drawing.Size(237, 20)
        Me.TextGameLocation.TabIndex = 17
        '
        'TextAgthLocation
        '
        Me.TextAgthLocation.Location = New System.Drawing.Point(70, 5)
        Me.TextAgthLocation.Name = "TextAgthLocation"
        Me.TextAgthLocation.Size = New System.Drawing.Size(237, 20)
        Me.TextAgthLocation.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "游戏路径:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "AGTH 路径:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.CheckBoxCustomCode)
        Me.TabPage2.Controls.Add(Me.TextBoxCustomCode)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(352, 230)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "进阶"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.TextBox_P)
        Me.Panel3.Controls.Add(Me.Check_NX)
        Me.Panel3.Controls.Add(Me.Check_NH)
        Me.Panel3.Controls.Add(Me.TextBox_X)
        Me.Panel3.Controls.Add(Me.Check_X)
        Me.Panel3.Controls.Add(Me.TextBox_W1)
        Me.Panel3.Controls.Add(Me.TextBox_W0)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.TextBox_B2)
        Me.Panel3.Controls.Add(Me.TextBox_B1)
        Me.Panel3.Controls.Add(Me.TextBox_B0)
        Me.Panel3.Controls.Add(Me.TextBox_S)
        Me.Panel3.Controls.Add(Me.Check_NC)
        Me.Panel3.Controls.Add(Me.Check_NS)
        Me.Panel3.Controls.Add(Me.Check_S)
        Me.Panel3.Controls.Add(Me.Check_V)
        Me.Panel3.Controls.Add(Me.Check_NF)
        Me.Panel3.Controls.Add(Me.Check_NJ)
        Me.Panel3.Controls.Add(Me.Check_W)
        Me.Panel3.Controls.Add(Me.Check_B)
        Me.Panel3.Controls.Add(Me.Check_T)
        Me.Panel3.Controls.Add(Me.Check_P)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Location = New System.Drawing.Point(1, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(348, 183)
        Me.Panel3.TabIndex = 2
        '
        'TextBox_P
        '
        Me.TextBox_P.Location = New System.Drawing.Point(39, 1)
        Me.TextBox_P.Name = "TextBox_P"
        Me.TextBox_P.Size = New System.Drawing.Size(200, 20)
        Me.TextBox_P.TabIndex = 22
        Me.TextBox_P.Text = "{process_id|Nprocess_name}"
        Me.TextBox_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check_NX
        '
        Me.Check_NX.AutoSize = True
        Me.Check_NX.Location = New System.Drawing.Point(195, 23)
        Me.Check_NX.Name = "Check_NX"
        Me.Check_NX.Size = New System.Drawing.Size(142, 17)
        Me.Check_NX.TabIndex = 21
        Me.Check_NX.Text = "/NX  AGTH自动退出。"
        Me.Check_NX.UseVisualStyleBackColor = True
        '
        'Check_NH
        '
        Me.Check_NH.AutoSize = True
        Me.Check_NH.Location = New System.Drawing.Point(195, 43)
        Me.Check_NH.Name = "Check_NH"
        Me.Check_NH.Size = New System.Drawing.Size(148, 17)
        Me.Check_NH.TabIndex = 2
        Me.Check_NH.Text = "/NH  只加载Applocale。"
        Me.Check_NH.UseVisualStyleBackColor = True
        '
        'TextBox_X
        '
        Me.TextBox_X.Location = New System.Drawing.Point(39, 41)
        Me.TextBox_X.Name = "TextBox_X"
        Me.TextBox_X.Size = New System.Drawing.Size(24, 20)
        Me.TextBox_X.TabIndex = 20
        Me.TextBox_X.Text = "1"
        Me.TextBox_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check_X
        '
        Me.Check_X.AutoSize = True
        Me.Check_X.Location = New System.Drawing.Point(4, 43)
        Me.Check_X.Name = "Check_X"
        Me.Check_X.Size = New System.Drawing.Size(38, 17)
        Me.Check_X.TabIndex = 19
        Me.Check_X.Text = "/X"
        Me.Check_X.UseVisualStyleBackColor = True
        '
        'TextBox_W1
        '
        Me.TextBox_W1.Location = New System.Drawing.Point(253, 60)
        Me.TextBox_W1.Name = "TextBox_W1"
        Me.TextBox_W1.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_W1.TabIndex = 18
        Me.TextBox_W1.Text = "any"
        Me.TextBox_W1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_W0
        '
        Me.TextBox_W0.Location = New System.Drawing.Point(231, 60)
        Me.TextBox_W0.Name = "TextBox_W0"
        Me.TextBox_W0.Size = New System.Drawing.Size(16, 20)
        Me.TextBox_W0.TabIndex = 17
        Me.TextBox_W0.Text = "0"
        Me.TextBox_W0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(195, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "内文。[内文]:[次要内文]"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(181, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "[分离倍数][:[部长时间][:分离时间]]"
        '
        'TextBox_B2
        '
        Me.TextBox_B2.Location = New System.Drawing.Point(89, 62)
        Me.TextBox_B2.Name = "TextBox_B2"
        Me.TextBox_B2.Size = New System.Drawing.Size(37, 20)
        Me.TextBox_B2.TabIndex = 14
        Me.TextBox_B2.Text = "1000"
        Me.TextBox_B2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_B1
        '
        Me.TextBox_B1.Location = New System.Drawing.Point(60, 62)
        Me.TextBox_B1.Name = "TextBox_B1"
        Me.TextBox_B1.Size = New System.Drawing.Size(24, 20)
        Me.TextBox_B1.TabIndex = 13
        Me.TextBox_B1.Text = "24"
        Me.TextBox_B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_B0
        '
        Me.TextBox_B0.Location = New System.Drawing.Point(39, 62)
        Me.TextBox_B0.Name = "TextBox_B0"
        Me.TextBox_B0.Size = New System.Drawing.Size(15, 20)
        Me.TextBox_B0.TabIndex = 12
        Me.TextBox_B0.Text = "4"
        Me.TextBox_B0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_S
        '
        Me.TextBox_S.Location = New System.Drawing.Point(39, 160)
        Me.TextBox_S.Name = "TextBox_S"
        Me.TextBox_S.Size = New System.Drawing.Size(106, 20)
        Me.TextBox_S.TabIndex = 11
        Me.TextBox_S.Text = "127.0.0.1"
        Me.TextBox_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Check_NC
        '
        Me.Check_NC.AutoSize = True
        Me.Check_NC.Location = New System.Drawing.Point(195, 123)
        Me.Check_NC.Name = "Check_NC"
        Me.Check_NC.Size = New System.Drawing.Size(148, 17)
        Me.Check_NC.TabIndex = 10
        Me.Check_NC.Text = "/NC  不挂钩衍生程序。"
        Me.Check_NC.UseVisualStyleBackColor = True
        '
        'Check_NS
        '
        Me.Check_NS.AutoSize = True
        Me.Check_NS.Location = New System.Drawing.Point(195, 103)
        Me.Check_NS.Name = "Check_NS"
        Me.Check_NS.Size = New System.Drawing.Size(148, 17)
        Me.Check_NS.TabIndex = 9
        Me.Check_NS.Text = "/NS  不使用次要文本。"
        Me.Check_NS.UseVisualStyleBackColor = True
        '
        'Check_S
        '
        Me.Check_S.AutoSize = True
        Me.Check_S.Location = New System.Drawing.Point(4, 162)
        Me.Check_S.Name = "Check_S"
        Me.Check_S.Size = New System.Drawing.Size(38, 17)
        Me.Check_S.TabIndex = 8
        Me.Check_S.Text = "/S"
        Me.Check_S.UseVisualStyleBackColor = True
        '
        'Check_V
        '
        Me.Check_V.AutoSize = True
        Me.Check_V.Location = New System.Drawing.Point(4, 103)
        Me.Check_V.Name = "Check_V"
        Me.Check_V.Size = New System.Drawing.Size(188, 17)
        Me.Check_V.TabIndex = 7
        Me.Check_V.Text = "/V  从系统内容处理文本线程。"
        Me.Check_V.UseVisualStyleBackColor = True
        '
        'Check_NF
        '
        Me.Check_NF.AutoSize = True
        Me.Check_NF.Location = New System.Drawing.Point(4, 123)
        Me.Check_NF.Name = "Check_NF"
        Me.Check_NF.Size = New System.Drawing.Size(156, 17)
        Me.Check_NF.TabIndex = 6
        Me.Check_NF.Text = "/NF 禁止过滤某些字符。"
        Me.Check_NF.UseVisualStyleBackColor = True
        '
        'Check_NJ
        '
        Me.Check_NJ.AutoSize = True
        Me.Check_NJ.Location = New System.Drawing.Point(4, 143)
        Me.Check_NJ.Name = "Check_NJ"
        Me.Check_NJ.Size = New System.Drawing.Size(342, 17)
        Me.Check_NJ.TabIndex = 5
        Me.Check_NJ.Text = "/NJ  俘获非Unicode文本时，使用线程代码页，不进行转换。"
        Me.Check_NJ.UseVisualStyleBackColor = True
        '
        'Check_W
        '
        Me.Check_W.AutoSize = True
        Me.Check_W.Location = New System.Drawing.Point(195, 63)
        Me.Check_W.Name = "Check_W"
        Me.Check_W.Size = New System.Drawing.Size(42, 17)
        Me.Check_W.TabIndex = 4
        Me.Check_W.Text = "/W"
        Me.Check_W.UseVisualStyleBackColor = True
        '
        'Check_B
        '
        Me.Check_B.AutoSize = True
        Me.Check_B.Location = New System.Drawing.Point(4, 64)
        Me.Check_B.Name = "Check_B"
        Me.Check_B.Size = New System.Drawing.Size(38, 17)
        Me.Check_B.TabIndex = 3
        Me.Check_B.Text = "/B"
        Me.Check_B.UseVisualStyleBackColor = True
        '
        'Check_T
        '
        Me.Check_T.AutoSize = True
        Me.Check_T.Location = New System.Drawing.Point(4, 23)
        Me.Check_T.Name = "Check_T"
        Me.Check_T.Size = New System.Drawing.Size(158, 17)
        Me.Check_T.TabIndex = 1
        Me.Check_T.Text = "/T  AGTH总是在最上方。"
        Me.Check_T.UseVisualStyleBackColor = True
        '
        'Check_P
        '
        Me.Check_P.AutoSize = True
        Me.Check_P.Location = New System.Drawing.Point(4, 3)
        Me.Check_P.Name = "Check_P"
        Me.Check_P.Size = New System.Drawing.Size(38, 17)
        Me.Check_P.TabIndex = 0
        Me.Check_P.Text = "/P"
        Me.Check_P.UseVisualStyleBackColor = True
        '
        'CheckBoxCustomCode
        '
        Me.CheckBoxCustomCode.AutoSize = True
        Me.CheckBoxCustomCode.Location = New System.Drawing.Point(6, 189)
        Me.CheckBoxCustomCode.Name = "CheckBoxCustomCode"
        Me.CheckBoxCustomCode.Size = New System.Drawing.Size(320, 17)
        Me.CheckBoxCustomCode.TabIndex = 1
        Me.CheckBoxCustomCode.Text = "完全以自定义参数执行程序。(其它参数选项将不被执行)"
        Me.CheckBoxCustomCode.UseVisualStyleBackColor = True
        '
        'TextBoxCustomCode
        '
        Me.TextBoxCustomCode.Enabled = False
        Me.TextBoxCustomCode.Location = New System.Drawing.Point(3, 207)
        Me.TextBoxCustomCode.Name = "TextBoxCustomCode"
        Me.TextBoxCustomCode.Size = New System.Drawing.Size(344, 20)
        Me.TextBoxCustomCode.TabIndex = 0
        Me.TextBoxCustomCode.Text = "从这里输入参数，含特殊码。Agth和游戏路径将引用基本设置。"
        '
        'cmdRest
        '
        Me.cmdRest.Location = New System.Drawing.Point(91, 285)
        Me.cmdRest.Name = "cmdRest"
        Me.cmdRest.Size = New System.Drawing.Size(80, 22)
        Me.cmdRest.TabIndex = 17
        Me.cmdRest.Text = "重置"
        Me.cmdRest.UseVisualStyleBackColor = True
        '
        'cmdRun
        '
        Me.cmdRun.Location = New System.Drawing.Point(3, 285)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.Size = New System.Drawing.Size(80, 22)
        Me.cmdRun.TabIndex = 18
        Me.cmdRun.Text = "执行"
        Me.cmdRun.UseVisualStyleBackColor = True
        '
        'ContextMenuXX
        '
        Me.ContextMenuXX.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Run, Me.ToolStripMenuItem_Link, Me.ToolStripMenuItem_Edit, Me.ToolStripMenuItem_Delete, Me.ToolStripMenuItem_Clear})
        Me.ContextMenuXX.Name = "ContextMenu"
        Me.ContextMenuXX.Size = New System.Drawing.Size(147, 114)
        '
        'ToolStripMenuItem_Run
        '
        Me.ToolStripMenuItem_Run.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem_Run.Name = "ToolStripMenuItem_Run"
        Me.ToolStripMenuItem_Run.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem_Run.Text = "执行"
        '
        'ToolStripMenuItem_Link
        '
        Me.ToolStripMenuItem_Link.Name = "ToolStripMenuItem_Link"
        Me.ToolStripMenuItem_Link.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem_Link.Text = "创建快捷方式"
        Me.ToolStripMenuItem_Link.Visible = False
        '
        'ToolStripMenuItem_Edit
        '
        Me.ToolStripMenuItem_Edit.Name = "ToolStripMenuItem_Edit"
        Me.ToolStripMenuItem_Edit.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem_Edit.Text = "修改"
        Me.ToolStripMenuItem_Edit.Visible = False
        '
        'ToolStripMenuItem_Delete
        '
        Me.ToolStripMenuItem_Delete.Name = "ToolStripMenuItem_Delete"
        Me.ToolStripMenuItem_Delete.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem_Delete.Text = "删除"
        '
        'ToolStripMenuItem_Clear
        '
        Me.ToolStripMenuItem_Clear.Name = "ToolStripMenuItem_Clear"
        Me.ToolStripMenuItem_Clear.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItem_Clear.Text = "清空"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "(*.exe)|*.exe|All files (*.*)|*.*"
        Me.OpenFileDialog.RestoreDirectory = True
        '
        'ListViewXX
        '
        Me.ListViewXX.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListViewXX.ContextMenuStrip = Me.ContextMenuXX
        Me.ListViewXX.FullRowSelect = True
        Me.ListViewXX.Location = New System.Drawing.Point(367, 47)
        Me.ListViewXX.MultiSelect = False
        Me.ListViewXX.Name = "ListViewXX"
        Me.ListViewXX.Size = New System.Drawing.Size(250, 235)
        Me.ListViewXX.TabIndex = 15
        Me.ListViewXX.UseCompatibleStateImageBehavior = False
        Me.ListViewXX.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "标题"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "命令行"
        Me.ColumnHeader2.Width = 96
        '
        'cmdShortcut
        '
        Me.cmdShortcut.Location = New System.Drawing.Point(182, 285)
        Me.cmdShortcut.Name = "cmdShortcut"
        Me.cmdShortcut.Size = New System.Drawing.Size(93, 22)
        Me.cmdShortcut.TabIndex = 20
        Me.cmdShortcut.Text = "创建快捷方式"
        Me.cmdShortcut.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(283, 285)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 22)
        Me.cmdSave.TabIndex = 19
        Me.cmdSave.Text = "保存到列表"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(364, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "游戏执行列表："
        '
        'SaveFileDialoglnk
        '
        Me.SaveFileDialoglnk.Filter = "(*.lnk)|*.lnk"
        Me.SaveFileDialoglnk.RestoreDirectory = True
        '
        'TimerX
        '
        Me.TimerX.Enabled = True
        Me.TimerX.Interval = 200
        '
        'NotifyIconX
        '
        Me.NotifyIconX.ContextMenuStrip = Me.ContextMenuX
        Me.NotifyIconX.Icon = CType(resources.GetObject("NotifyIconX.Icon"), System.Drawing.Icon)
        '
        'ContextMenuX
        '
        Me.ContextMenuX.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Notify_Show, Me.ToolStripMenuItem_Notify_Exit})
        Me.ContextMenuX.Name = "ContextMenuX"
        Me.ContextMenuX.Size = New System.Drawing.Size(140, 48)
        '
        'ToolStripMenuItem_Notify_Show
        '
        Me.ToolStripMenuItem_Notify_Show.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripMenuItem_Notify_Show.Name = "ToolStripMenuItem_Notify_Show"
        Me.ToolStripMenuItem_Notify_Show.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem_Notify_Show.Text = "显示主窗口"
        '
        'ToolStripMenuItem_Notify_Exit
        '
        Me.ToolStripMenuItem_Notify_Exit.Name = "ToolStripMenuItem_Notify_Exit"
        Me.ToolStripMenuItem_Notify_Exit.Size = New System.Drawing.Size(139, 22)
        Me.ToolStripMenuItem_Notify_Exit.Text = "退出程序"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(43, 17)
        Me.ToolStripStatusLabel1.Text = "提示："
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(367, 17)
        Me.StatusLabel.Text = "一般基本设置选项已足够使用，进阶设置选项请参考相关资料使用。"
        '
        'Status
        '
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.StatusLabel})
        Me.Status.Location = New System.Drawing.Point(0, 310)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(621, 22)
        Me.Status.TabIndex = 13
        Me.Status.Text = "StatusStrip1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(89, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(241, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "转程序[语系代码]，需Applocale，与/R冲突。"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(89, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(192, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "转程序[语系代码]，无需Applocale。"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(88, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(229, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "自动复制捕获的文字至剪贴板。[延时毫秒]"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(88, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(157, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "移除[数字]次数的重复信号。"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(136, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(202, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "防止词语重复。[词语底数]:[词语倍数]"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(84, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = ":"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(245, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "附加处理，慎用。"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(65, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(127, 13)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "扩大钩子功能的数集。"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(147, 163)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(193, 13)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "将文本发送到指定的计算机。[地址]"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(127, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "段落分离"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(53, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 13)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = ":"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(82, 65)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(10, 13)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = ":"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(285, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 13)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "自动选择"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(246, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(10, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = ":"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 332)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ListViewXX)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.Menu)
        Me.Controls.Add(Me.cmdShortcut)
        Me.Controls.Add(Me.cmdRun)
        Me.Controls.Add(Me.cmdRest)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MainMenuStrip = Me.Menu
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AGTH Assistant    Ver 1.1.0.0 (Jan 19,2009)"
        Me.Menu.ResumeLayout(False)
        Me.Menu.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ContextMenuXX.ResumeLayout(False)
        Me.ContextMenuX.ResumeLayout(False)
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Menu As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextGameLocation As System.Windows.Forms.TextBox
    Friend WithEvents TextAgthLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Check_R As System.Windows.Forms.CheckBox
    Friend WithEvents Check_L As System.Windows.Forms.CheckBox
    Friend WithEvents cmdRest As System.Windows.Forms.Button
    Friend WithEvents cmdRun As System.Windows.Forms.Button
    Friend WithEvents Check_C As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuXX As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Check_KS As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_L As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_R As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_KS As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_C As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextCode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextPrefixes As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_KF1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_KF0 As System.Windows.Forms.TextBox
    Friend WithEvents Check_KF As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ListViewXX As System.Windows.Forms.ListView
    Friend WithEvents cmdShortcut As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolStripMenuItem_Run As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Edit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialoglnk As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TextBoxCustomCode As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxCustomCode As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Check_V As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NF As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NJ As System.Windows.Forms.CheckBox
    Friend WithEvents Check_W As System.Windows.Forms.CheckBox
    Friend WithEvents Check_B As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NH As System.Windows.Forms.CheckBox
    Friend WithEvents Check_T As System.Windows.Forms.CheckBox
    Friend WithEvents Check_P As System.Windows.Forms.CheckBox
    Friend WithEvents Check_S As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_S As System.Windows.Forms.TextBox
    Friend WithEvents Check_NC As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NS As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_B2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_B1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_B0 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_W1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_W0 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_X As System.Windows.Forms.TextBox
    Friend WithEvents Check_X As System.Windows.Forms.CheckBox
    Friend WithEvents Check_NX As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_P As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem_Clear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerX As System.Windows.Forms.Timer
    Friend WithEvents NotifyIconX As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuX As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem_Notify_Show As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Notify_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripMenuItem_Link As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

End Class
