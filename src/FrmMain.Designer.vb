<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC915ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC915AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC915BToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC615ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC615S05ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.PortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ReadConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ModuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LimitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LanguageMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ChineseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewToolStripSplitButton = New System.Windows.Forms.ToolStripSplitButton
        Me.FPC915ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC915AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC915BToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC615ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FPC615S05ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ReadToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.WriteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.AddressToolStrip = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripComboBox
        Me.PortToolStrip = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripComboBox
        Me.RefreshToolStrip = New System.Windows.Forms.ToolStripButton
        Me.ConfigFileToolStrip = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.Label2 = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Label1 = New System.Windows.Forms.Label
        Me.TmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ConnectMenu, Me.OptionMenu, Me.LanguageMenu, Me.ToolsMenu, Me.HelpMenu, Me.ToolStripComboBox3})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1016, 26)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(68, 22)
        Me.FileMenu.Text = "文件(&F)"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FPC915ToolStripMenuItem, Me.FPC915AToolStripMenuItem, Me.FPC915BToolStripMenuItem, Me.FPC615ToolStripMenuItem, Me.FPC615S05ToolStripMenuItem})
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.NewToolStripMenuItem.Text = "新建(&N)"
        '
        'FPC915ToolStripMenuItem
        '
        Me.FPC915ToolStripMenuItem.Name = "FPC915ToolStripMenuItem"
        Me.FPC915ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.FPC915ToolStripMenuItem.Text = "FPC915"
        '
        'FPC915AToolStripMenuItem
        '
        Me.FPC915AToolStripMenuItem.Name = "FPC915AToolStripMenuItem"
        Me.FPC915AToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.FPC915AToolStripMenuItem.Text = "FPC915A"
        '
        'FPC915BToolStripMenuItem
        '
        Me.FPC915BToolStripMenuItem.Name = "FPC915BToolStripMenuItem"
        Me.FPC915BToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.FPC915BToolStripMenuItem.Text = "FPC915B"
        '
        'FPC615ToolStripMenuItem
        '
        Me.FPC615ToolStripMenuItem.Name = "FPC615ToolStripMenuItem"
        Me.FPC615ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.FPC615ToolStripMenuItem.Text = "FPC615"
        '
        'FPC615S05ToolStripMenuItem
        '
        Me.FPC615S05ToolStripMenuItem.Name = "FPC615S05ToolStripMenuItem"
        Me.FPC615S05ToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.FPC615S05ToolStripMenuItem.Text = "FPC615-S05"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.OpenToolStripMenuItem.Text = "打开(&O)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(169, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.SaveToolStripMenuItem.Text = "保存(&S)"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.SaveAsToolStripMenuItem.Text = "另存为(&A)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(169, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PrintToolStripMenuItem.Text = "打印(&P)"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "打印预览(&V)"
        Me.PrintPreviewToolStripMenuItem.Visible = False
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PrintSetupToolStripMenuItem.Text = "打印设置"
        Me.PrintSetupToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(169, 6)
        Me.ToolStripSeparator5.Visible = False
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ExitToolStripMenuItem.Text = "退出(&X)"
        '
        'ConnectMenu
        '
        Me.ConnectMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortToolStripMenuItem, Me.toolStripSeparator13, Me.ReadConfigToolStripMenuItem, Me.WriteToolStripMenuItem})
        Me.ConnectMenu.Name = "ConnectMenu"
        Me.ConnectMenu.Size = New System.Drawing.Size(68, 22)
        Me.ConnectMenu.Text = "连接(&E)"
        '
        'PortToolStripMenuItem
        '
        Me.PortToolStripMenuItem.Name = "PortToolStripMenuItem"
        Me.PortToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.PortToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.PortToolStripMenuItem.Text = "端口(&U)"
        Me.PortToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'toolStripSeparator13
        '
        Me.toolStripSeparator13.Name = "toolStripSeparator13"
        Me.toolStripSeparator13.Size = New System.Drawing.Size(197, 6)
        '
        'ReadConfigToolStripMenuItem
        '
        Me.ReadConfigToolStripMenuItem.Enabled = False
        Me.ReadConfigToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ReadConfigToolStripMenuItem.Image = CType(resources.GetObject("ReadConfigToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReadConfigToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.ReadConfigToolStripMenuItem.Name = "ReadConfigToolStripMenuItem"
        Me.ReadConfigToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ReadConfigToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ReadConfigToolStripMenuItem.Text = "读取配置(&R)"
        '
        'WriteToolStripMenuItem
        '
        Me.WriteToolStripMenuItem.Enabled = False
        Me.WriteToolStripMenuItem.Image = CType(resources.GetObject("WriteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WriteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.WriteToolStripMenuItem.Name = "WriteToolStripMenuItem"
        Me.WriteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.WriteToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.WriteToolStripMenuItem.Text = "写入配置(&W)"
        '
        'OptionMenu
        '
        Me.OptionMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModuleToolStripMenuItem, Me.LimitToolStripMenuItem})
        Me.OptionMenu.Name = "OptionMenu"
        Me.OptionMenu.Size = New System.Drawing.Size(68, 22)
        Me.OptionMenu.Text = "选项(&O)"
        '
        'ModuleToolStripMenuItem
        '
        Me.ModuleToolStripMenuItem.Image = CType(resources.GetObject("ModuleToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ModuleToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.ModuleToolStripMenuItem.Name = "ModuleToolStripMenuItem"
        Me.ModuleToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ModuleToolStripMenuItem.Text = "模块(&M)"
        Me.ModuleToolStripMenuItem.Visible = False
        '
        'LimitToolStripMenuItem
        '
        Me.LimitToolStripMenuItem.Name = "LimitToolStripMenuItem"
        Me.LimitToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.LimitToolStripMenuItem.Text = "操作权限"
        '
        'LanguageMenu
        '
        Me.LanguageMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChineseToolStripMenuItem, Me.EnglishToolStripMenuItem})
        Me.LanguageMenu.Name = "LanguageMenu"
        Me.LanguageMenu.Size = New System.Drawing.Size(110, 22)
        Me.LanguageMenu.Text = "语言/Language"
        '
        'ChineseToolStripMenuItem
        '
        Me.ChineseToolStripMenuItem.Name = "ChineseToolStripMenuItem"
        Me.ChineseToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ChineseToolStripMenuItem.Text = "简体中文(CHS)"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.EnglishToolStripMenuItem.Text = "英文(English)"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(96, 22)
        Me.ToolsMenu.Text = "系统工具(&T)"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndexToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem, Me.ToolStripSeparator6, Me.UpdateToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(68, 22)
        Me.HelpMenu.Text = "帮助(&H)"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.IndexToolStripMenuItem.Text = "索引(&I)"
        Me.IndexToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(148, 6)
        Me.ToolStripSeparator8.Visible = False
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.AboutToolStripMenuItem.Text = "关于(&A) ..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(148, 6)
        Me.ToolStripSeparator6.Visible = False
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.UpdateToolStripMenuItem.Text = "检测更新"
        '
        'ToolStripComboBox3
        '
        Me.ToolStripComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox3.DropDownWidth = 60
        Me.ToolStripComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripComboBox3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripComboBox3.Tag = "-1"
        '
        'ToolStrip
        '
        Me.ToolStrip.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripSplitButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.ReadToolStripButton, Me.WriteToolStripButton, Me.AddressToolStrip, Me.ToolStripTextBox3, Me.PortToolStrip, Me.ToolStripSplitButton1, Me.RefreshToolStrip, Me.ConfigFileToolStrip, Me.ToolStripTextBox4})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1016, 25)
        Me.ToolStrip.TabIndex = 9
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripSplitButton
        '
        Me.NewToolStripSplitButton.BackColor = System.Drawing.Color.Transparent
        Me.NewToolStripSplitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripSplitButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FPC915ToolStripMenuItem1, Me.FPC915AToolStripMenuItem1, Me.FPC915BToolStripMenuItem1, Me.FPC615ToolStripMenuItem1, Me.FPC615S05ToolStripMenuItem1})
        Me.NewToolStripSplitButton.Image = My.Resources.Resources.NEW0
        Me.NewToolStripSplitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripSplitButton.Name = "NewToolStripSplitButton"
        Me.NewToolStripSplitButton.Size = New System.Drawing.Size(32, 22)
        Me.NewToolStripSplitButton.Tag = "TripText"
        Me.NewToolStripSplitButton.Text = "新建"
        '
        'FPC915ToolStripMenuItem1
        '
        Me.FPC915ToolStripMenuItem1.Name = "FPC915ToolStripMenuItem1"
        Me.FPC915ToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.FPC915ToolStripMenuItem1.Text = "FPC915"
        '
        'FPC915AToolStripMenuItem1
        '
        Me.FPC915AToolStripMenuItem1.Name = "FPC915AToolStripMenuItem1"
        Me.FPC915AToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.FPC915AToolStripMenuItem1.Text = "FPC915A"
        '
        'FPC915BToolStripMenuItem1
        '
        Me.FPC915BToolStripMenuItem1.Name = "FPC915BToolStripMenuItem1"
        Me.FPC915BToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.FPC915BToolStripMenuItem1.Text = "FPC915B"
        '
        'FPC615ToolStripMenuItem1
        '
        Me.FPC615ToolStripMenuItem1.Name = "FPC615ToolStripMenuItem1"
        Me.FPC615ToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.FPC615ToolStripMenuItem1.Text = "FPC615"
        '
        'FPC615S05ToolStripMenuItem1
        '
        Me.FPC615S05ToolStripMenuItem1.Name = "FPC615S05ToolStripMenuItem1"
        Me.FPC615S05ToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.FPC615S05ToolStripMenuItem1.Text = "FPC615-S05"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Tag = "TripText"
        Me.OpenToolStripButton.Text = "打开"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Tag = "TripText"
        Me.SaveToolStripButton.Text = "保存"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ReadToolStripButton
        '
        Me.ReadToolStripButton.BackColor = System.Drawing.Color.Transparent
        Me.ReadToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ReadToolStripButton.Enabled = False
        Me.ReadToolStripButton.Image = CType(resources.GetObject("ReadToolStripButton.Image"), System.Drawing.Image)
        Me.ReadToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.ReadToolStripButton.Name = "ReadToolStripButton"
        Me.ReadToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ReadToolStripButton.Tag = "TripText"
        Me.ReadToolStripButton.Text = "读配置(&R)"
        '
        'WriteToolStripButton
        '
        Me.WriteToolStripButton.BackColor = System.Drawing.Color.Transparent
        Me.WriteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WriteToolStripButton.Enabled = False
        Me.WriteToolStripButton.Image = CType(resources.GetObject("WriteToolStripButton.Image"), System.Drawing.Image)
        Me.WriteToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.WriteToolStripButton.Name = "WriteToolStripButton"
        Me.WriteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.WriteToolStripButton.Tag = "TripText"
        Me.WriteToolStripButton.Text = "写配置(&W)"
        '
        'AddressToolStrip
        '
        Me.AddressToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.AddressToolStrip.Name = "AddressToolStrip"
        Me.AddressToolStrip.Size = New System.Drawing.Size(70, 22)
        Me.AddressToolStrip.Text = "模块地址:"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripTextBox3.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripTextBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox3.ForeColor = System.Drawing.Color.Red
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(75, 25)
        '
        'PortToolStrip
        '
        Me.PortToolStrip.Name = "PortToolStrip"
        Me.PortToolStrip.Size = New System.Drawing.Size(42, 22)
        Me.PortToolStrip.Text = "端口:"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripSplitButton1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(75, 25)
        '
        'RefreshToolStrip
        '
        Me.RefreshToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.RefreshToolStrip.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.RefreshToolStrip.Name = "RefreshToolStrip"
        Me.RefreshToolStrip.Size = New System.Drawing.Size(67, 22)
        Me.RefreshToolStrip.Text = "刷新端口"
        '
        'ConfigFileToolStrip
        '
        Me.ConfigFileToolStrip.Name = "ConfigFileToolStrip"
        Me.ConfigFileToolStrip.Size = New System.Drawing.Size(70, 22)
        Me.ConfigFileToolStrip.Text = "配置文件:"
        Me.ConfigFileToolStrip.Visible = False
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ToolStripTextBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.ReadOnly = True
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(350, 25)
        Me.ToolStripTextBox4.Visible = False
        '
        'StatusStrip
        '
        Me.StatusStrip.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 711)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1016, 23)
        Me.StatusStrip.TabIndex = 11
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(64, 18)
        Me.ToolStripStatusLabel1.Text = "通讯状态  "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Image = My.Resources.Resources.通讯故障
        Me.ToolStripStatusLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(160, 18)
        Me.ToolStripStatusLabel2.Text = "未连接"
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(130, 18)
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.AutoSize = False
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(180, 17)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.AutoSize = False
        Me.ToolStripStatusLabel5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(80, 18)
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.ActiveLinkColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripStatusLabel6.BackColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel6.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(66, 18)
        Me.ToolStripStatusLabel6.Text = "   警 告   "
        Me.ToolStripStatusLabel6.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.AutoSize = True
        Me.Button1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(552, 711)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 24)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "取消"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.TreeView1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 660)
        Me.Panel1.TabIndex = 20
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PictureBox1.Image = My.Resources.Resources.norlenixEn
        Me.PictureBox1.Location = New System.Drawing.Point(41, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TreeView1.ItemHeight = 20
        Me.TreeView1.Location = New System.Drawing.Point(0, 35)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(210, 625)
        Me.TreeView1.TabIndex = 24
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 35)
        Me.Label2.TabIndex = 23
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Splitter1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Splitter1.Location = New System.Drawing.Point(210, 51)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(10, 660)
        Me.Splitter1.TabIndex = 21
        Me.Splitter1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(220, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(796, 35)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TmrMain
        '
        Me.TmrMain.Interval = 10
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "FrmMain"
        Me.Text = "FrmMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReadConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModuleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripSplitButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReadToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents WriteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AddressToolStrip As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents PortToolStrip As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents RefreshToolStrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents ConfigFileToolStrip As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TmrMain As System.Windows.Forms.Timer
    Friend WithEvents FPC915AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FPC915BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FPC915AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FPC915BToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FPC915ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FPC915ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FPC615ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FPC615ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FPC615S05ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FPC615S05ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox3 As System.Windows.Forms.ToolStripComboBox

End Class
