<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FPC615_S05_Frm_GensState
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FPC615_S05_Frm_GensState))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Pic_Output4 = New System.Windows.Forms.PictureBox
        Me.Pic_Output5 = New System.Windows.Forms.PictureBox
        Me.LblC_Out1 = New System.Windows.Forms.Label
        Me.Pic_Output7 = New System.Windows.Forms.PictureBox
        Me.Pic_Output8 = New System.Windows.Forms.PictureBox
        Me.LblC_88 = New System.Windows.Forms.Label
        Me.Pic_Output01 = New System.Windows.Forms.PictureBox
        Me.LblC_87 = New System.Windows.Forms.Label
        Me.LblC_85 = New System.Windows.Forms.Label
        Me.LblC_84 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.LblC_102 = New System.Windows.Forms.Label
        Me.LblV_102 = New System.Windows.Forms.Label
        Me.LblC_101 = New System.Windows.Forms.Label
        Me.LblV_101 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LblC_52 = New System.Windows.Forms.Label
        Me.LblC_51 = New System.Windows.Forms.Label
        Me.LblV_52 = New System.Windows.Forms.Label
        Me.LblV_51 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Pic_Input1 = New System.Windows.Forms.PictureBox
        Me.Pic_Input2 = New System.Windows.Forms.PictureBox
        Me.Pic_Input3 = New System.Windows.Forms.PictureBox
        Me.LblC_43 = New System.Windows.Forms.Label
        Me.LblC_41 = New System.Windows.Forms.Label
        Me.LblC_42 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Lbl_Alarm4 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Lbl_Alarm1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LblC_21 = New System.Windows.Forms.Label
        Me.LblV_21 = New System.Windows.Forms.Label
        Me.LblC_210 = New System.Windows.Forms.Label
        Me.LblV_210 = New System.Windows.Forms.Label
        Me.LblC_22 = New System.Windows.Forms.Label
        Me.LblV_22 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Pic_state1 = New System.Windows.Forms.PictureBox
        Me.LblC_94 = New System.Windows.Forms.Label
        Me.LblC_92 = New System.Windows.Forms.Label
        Me.Pic_state2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.LblC_1203 = New System.Windows.Forms.Label
        Me.LblV_1205 = New System.Windows.Forms.Label
        Me.LblV_1204 = New System.Windows.Forms.Label
        Me.LblV_1201 = New System.Windows.Forms.Label
        Me.LblC_1202 = New System.Windows.Forms.Label
        Me.LblC_1205 = New System.Windows.Forms.Label
        Me.LblC_1204 = New System.Windows.Forms.Label
        Me.LblC_1201 = New System.Windows.Forms.Label
        Me.LblV_1202 = New System.Windows.Forms.Label
        Me.LblV_1203 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LblC_15 = New System.Windows.Forms.Label
        Me.LblV_14 = New System.Windows.Forms.Label
        Me.LblV_13 = New System.Windows.Forms.Label
        Me.LblV_11 = New System.Windows.Forms.Label
        Me.LblC_12 = New System.Windows.Forms.Label
        Me.LblC_14 = New System.Windows.Forms.Label
        Me.LblC_13 = New System.Windows.Forms.Label
        Me.LblC_11 = New System.Windows.Forms.Label
        Me.LblV_12 = New System.Windows.Forms.Label
        Me.LblV_15 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LblC_Out2 = New System.Windows.Forms.Label
        Me.LblC_Out3 = New System.Windows.Forms.Label
        Me.LblC_Out4 = New System.Windows.Forms.Label
        Me.LblC_Out5 = New System.Windows.Forms.Label
        Me.LblC_Out6 = New System.Windows.Forms.Label
        Me.Pic_Output02 = New System.Windows.Forms.PictureBox
        Me.Pic_Output03 = New System.Windows.Forms.PictureBox
        Me.Pic_Output04 = New System.Windows.Forms.PictureBox
        Me.Pic_Output05 = New System.Windows.Forms.PictureBox
        Me.Pic_Output06 = New System.Windows.Forms.PictureBox
        Me.Pic_state3 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Pic_Output4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Pic_Input1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Pic_state1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_state2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic_Output02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_state3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox15)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(27, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(766, 707)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Pic_Output4)
        Me.GroupBox8.Controls.Add(Me.Pic_Output5)
        Me.GroupBox8.Controls.Add(Me.LblC_Out6)
        Me.GroupBox8.Controls.Add(Me.LblC_Out5)
        Me.GroupBox8.Controls.Add(Me.LblC_Out4)
        Me.GroupBox8.Controls.Add(Me.LblC_Out3)
        Me.GroupBox8.Controls.Add(Me.LblC_Out2)
        Me.GroupBox8.Controls.Add(Me.LblC_Out1)
        Me.GroupBox8.Controls.Add(Me.Pic_Output7)
        Me.GroupBox8.Controls.Add(Me.Pic_Output8)
        Me.GroupBox8.Controls.Add(Me.LblC_88)
        Me.GroupBox8.Controls.Add(Me.Pic_Output06)
        Me.GroupBox8.Controls.Add(Me.Pic_Output05)
        Me.GroupBox8.Controls.Add(Me.Pic_Output04)
        Me.GroupBox8.Controls.Add(Me.Pic_Output03)
        Me.GroupBox8.Controls.Add(Me.Pic_Output02)
        Me.GroupBox8.Controls.Add(Me.Pic_Output01)
        Me.GroupBox8.Controls.Add(Me.LblC_87)
        Me.GroupBox8.Controls.Add(Me.LblC_85)
        Me.GroupBox8.Controls.Add(Me.LblC_84)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(420, 117)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(334, 298)
        Me.GroupBox8.TabIndex = 71
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "输出口"
        '
        'Pic_Output4
        '
        Me.Pic_Output4.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output4.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output4.Location = New System.Drawing.Point(300, 32)
        Me.Pic_Output4.Name = "Pic_Output4"
        Me.Pic_Output4.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output4.TabIndex = 26
        Me.Pic_Output4.TabStop = False
        '
        'Pic_Output5
        '
        Me.Pic_Output5.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output5.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output5.Location = New System.Drawing.Point(300, 58)
        Me.Pic_Output5.Name = "Pic_Output5"
        Me.Pic_Output5.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output5.TabIndex = 40
        Me.Pic_Output5.TabStop = False
        '
        'LblC_Out1
        '
        Me.LblC_Out1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_Out1.ForeColor = System.Drawing.Color.Black
        Me.LblC_Out1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Out1.Location = New System.Drawing.Point(8, 135)
        Me.LblC_Out1.Name = "LblC_Out1"
        Me.LblC_Out1.Size = New System.Drawing.Size(286, 16)
        Me.LblC_Out1.TabIndex = 38
        Me.LblC_Out1.Text = "输出口1"
        '
        'Pic_Output7
        '
        Me.Pic_Output7.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output7.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output7.Location = New System.Drawing.Point(300, 83)
        Me.Pic_Output7.Name = "Pic_Output7"
        Me.Pic_Output7.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output7.TabIndex = 36
        Me.Pic_Output7.TabStop = False
        '
        'Pic_Output8
        '
        Me.Pic_Output8.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output8.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output8.Location = New System.Drawing.Point(300, 109)
        Me.Pic_Output8.Name = "Pic_Output8"
        Me.Pic_Output8.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output8.TabIndex = 41
        Me.Pic_Output8.TabStop = False
        '
        'LblC_88
        '
        Me.LblC_88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_88.ForeColor = System.Drawing.Color.Black
        Me.LblC_88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_88.Location = New System.Drawing.Point(8, 109)
        Me.LblC_88.Name = "LblC_88"
        Me.LblC_88.Size = New System.Drawing.Size(286, 16)
        Me.LblC_88.TabIndex = 38
        Me.LblC_88.Text = "超速输出"
        '
        'Pic_Output01
        '
        Me.Pic_Output01.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output01.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output01.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output01.Location = New System.Drawing.Point(300, 135)
        Me.Pic_Output01.Name = "Pic_Output01"
        Me.Pic_Output01.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output01.TabIndex = 41
        Me.Pic_Output01.TabStop = False
        '
        'LblC_87
        '
        Me.LblC_87.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_87.ForeColor = System.Drawing.Color.Black
        Me.LblC_87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_87.Location = New System.Drawing.Point(8, 83)
        Me.LblC_87.Name = "LblC_87"
        Me.LblC_87.Size = New System.Drawing.Size(286, 16)
        Me.LblC_87.TabIndex = 36
        Me.LblC_87.Text = "运行输出"
        '
        'LblC_85
        '
        Me.LblC_85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_85.ForeColor = System.Drawing.Color.Black
        Me.LblC_85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_85.Location = New System.Drawing.Point(8, 58)
        Me.LblC_85.Name = "LblC_85"
        Me.LblC_85.Size = New System.Drawing.Size(286, 16)
        Me.LblC_85.TabIndex = 23
        Me.LblC_85.Text = "起动2输出"
        '
        'LblC_84
        '
        Me.LblC_84.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_84.ForeColor = System.Drawing.Color.Black
        Me.LblC_84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_84.Location = New System.Drawing.Point(8, 32)
        Me.LblC_84.Name = "LblC_84"
        Me.LblC_84.Size = New System.Drawing.Size(286, 16)
        Me.LblC_84.TabIndex = 21
        Me.LblC_84.Text = "起动1输出"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.LblC_102)
        Me.GroupBox10.Controls.Add(Me.LblV_102)
        Me.GroupBox10.Controls.Add(Me.LblC_101)
        Me.GroupBox10.Controls.Add(Me.LblV_101)
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(420, 607)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(334, 82)
        Me.GroupBox10.TabIndex = 79
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "模块日期和时间"
        '
        'LblC_102
        '
        Me.LblC_102.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblC_102.ForeColor = System.Drawing.Color.Black
        Me.LblC_102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_102.Location = New System.Drawing.Point(12, 50)
        Me.LblC_102.Name = "LblC_102"
        Me.LblC_102.Size = New System.Drawing.Size(50, 19)
        Me.LblC_102.TabIndex = 32
        Me.LblC_102.Text = "时间"
        Me.LblC_102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_102
        '
        Me.LblV_102.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_102.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_102.Location = New System.Drawing.Point(61, 50)
        Me.LblV_102.Name = "LblV_102"
        Me.LblV_102.Size = New System.Drawing.Size(114, 19)
        Me.LblV_102.TabIndex = 31
        Me.LblV_102.Text = "XX:XX:XX"
        Me.LblV_102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_101
        '
        Me.LblC_101.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblC_101.ForeColor = System.Drawing.Color.Black
        Me.LblC_101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_101.Location = New System.Drawing.Point(11, 24)
        Me.LblC_101.Name = "LblC_101"
        Me.LblC_101.Size = New System.Drawing.Size(50, 19)
        Me.LblC_101.TabIndex = 29
        Me.LblC_101.Text = "日期"
        Me.LblC_101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_101
        '
        Me.LblV_101.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_101.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_101.Location = New System.Drawing.Point(61, 24)
        Me.LblV_101.Name = "LblV_101"
        Me.LblV_101.Size = New System.Drawing.Size(114, 19)
        Me.LblV_101.TabIndex = 27
        Me.LblV_101.Text = "XX-XX-XX"
        Me.LblV_101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LblC_52)
        Me.GroupBox5.Controls.Add(Me.LblC_51)
        Me.GroupBox5.Controls.Add(Me.LblV_52)
        Me.GroupBox5.Controls.Add(Me.LblV_51)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(6, 327)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(408, 79)
        Me.GroupBox5.TabIndex = 76
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "累计开机"
        '
        'LblC_52
        '
        Me.LblC_52.AutoSize = True
        Me.LblC_52.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_52.ForeColor = System.Drawing.Color.Black
        Me.LblC_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_52.Location = New System.Drawing.Point(7, 52)
        Me.LblC_52.Name = "LblC_52"
        Me.LblC_52.Size = New System.Drawing.Size(35, 14)
        Me.LblC_52.TabIndex = 10
        Me.LblC_52.Text = "次数"
        '
        'LblC_51
        '
        Me.LblC_51.AutoSize = True
        Me.LblC_51.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_51.ForeColor = System.Drawing.Color.Black
        Me.LblC_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_51.Location = New System.Drawing.Point(7, 26)
        Me.LblC_51.Name = "LblC_51"
        Me.LblC_51.Size = New System.Drawing.Size(35, 14)
        Me.LblC_51.TabIndex = 9
        Me.LblC_51.Text = "时间"
        '
        'LblV_52
        '
        Me.LblV_52.AutoSize = True
        Me.LblV_52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_52.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_52.Location = New System.Drawing.Point(107, 49)
        Me.LblV_52.Name = "LblV_52"
        Me.LblV_52.Size = New System.Drawing.Size(32, 19)
        Me.LblV_52.TabIndex = 8
        Me.LblV_52.Text = "- - -"
        Me.LblV_52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_51
        '
        Me.LblV_51.AutoSize = True
        Me.LblV_51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_51.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_51.Location = New System.Drawing.Point(107, 24)
        Me.LblV_51.Name = "LblV_51"
        Me.LblV_51.Size = New System.Drawing.Size(32, 19)
        Me.LblV_51.TabIndex = 1
        Me.LblV_51.Text = "- - -"
        Me.LblV_51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Pic_Input1)
        Me.GroupBox4.Controls.Add(Me.Pic_Input2)
        Me.GroupBox4.Controls.Add(Me.Pic_Input3)
        Me.GroupBox4.Controls.Add(Me.LblC_43)
        Me.GroupBox4.Controls.Add(Me.LblC_41)
        Me.GroupBox4.Controls.Add(Me.LblC_42)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(420, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(334, 103)
        Me.GroupBox4.TabIndex = 69
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "输入口"
        '
        'Pic_Input1
        '
        Me.Pic_Input1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input1.Image = My.Resources.Resources.开关_断
        Me.Pic_Input1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input1.Location = New System.Drawing.Point(291, 26)
        Me.Pic_Input1.Name = "Pic_Input1"
        Me.Pic_Input1.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input1.TabIndex = 1
        Me.Pic_Input1.TabStop = False
        '
        'Pic_Input2
        '
        Me.Pic_Input2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input2.Image = CType(resources.GetObject("Pic_Input2.Image"), System.Drawing.Image)
        Me.Pic_Input2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input2.Location = New System.Drawing.Point(291, 51)
        Me.Pic_Input2.Name = "Pic_Input2"
        Me.Pic_Input2.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input2.TabIndex = 14
        Me.Pic_Input2.TabStop = False
        '
        'Pic_Input3
        '
        Me.Pic_Input3.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input3.Image = CType(resources.GetObject("Pic_Input3.Image"), System.Drawing.Image)
        Me.Pic_Input3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input3.Location = New System.Drawing.Point(291, 77)
        Me.Pic_Input3.Name = "Pic_Input3"
        Me.Pic_Input3.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input3.TabIndex = 16
        Me.Pic_Input3.TabStop = False
        '
        'LblC_43
        '
        Me.LblC_43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_43.ForeColor = System.Drawing.Color.Black
        Me.LblC_43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_43.Location = New System.Drawing.Point(9, 76)
        Me.LblC_43.Name = "LblC_43"
        Me.LblC_43.Size = New System.Drawing.Size(276, 16)
        Me.LblC_43.TabIndex = 15
        Me.LblC_43.Text = "输入口 C"
        '
        'LblC_41
        '
        Me.LblC_41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_41.ForeColor = System.Drawing.Color.Black
        Me.LblC_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_41.Location = New System.Drawing.Point(9, 26)
        Me.LblC_41.Name = "LblC_41"
        Me.LblC_41.Size = New System.Drawing.Size(276, 16)
        Me.LblC_41.TabIndex = 13
        Me.LblC_41.Text = "输入口 A"
        '
        'LblC_42
        '
        Me.LblC_42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_42.ForeColor = System.Drawing.Color.Black
        Me.LblC_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_42.Location = New System.Drawing.Point(9, 51)
        Me.LblC_42.Name = "LblC_42"
        Me.LblC_42.Size = New System.Drawing.Size(276, 16)
        Me.LblC_42.TabIndex = 0
        Me.LblC_42.Text = "输入口 B"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ListBox1)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm4)
        Me.GroupBox15.Controls.Add(Me.ListBox4)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm1)
        Me.GroupBox15.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Location = New System.Drawing.Point(6, 418)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(408, 271)
        Me.GroupBox15.TabIndex = 68
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "报警"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(8, 53)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(191, 214)
        Me.ListBox1.TabIndex = 12
        Me.ListBox1.Visible = False
        '
        'Lbl_Alarm4
        '
        Me.Lbl_Alarm4.BackColor = System.Drawing.Color.Yellow
        Me.Lbl_Alarm4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm4.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Alarm4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm4.Location = New System.Drawing.Point(206, 24)
        Me.Lbl_Alarm4.Name = "Lbl_Alarm4"
        Me.Lbl_Alarm4.Size = New System.Drawing.Size(191, 26)
        Me.Lbl_Alarm4.TabIndex = 9
        Me.Lbl_Alarm4.Text = "警告"
        Me.Lbl_Alarm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm4.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.HorizontalScrollbar = True
        Me.ListBox4.ItemHeight = 14
        Me.ListBox4.Location = New System.Drawing.Point(206, 53)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(191, 214)
        Me.ListBox4.TabIndex = 5
        Me.ListBox4.Visible = False
        '
        'Lbl_Alarm1
        '
        Me.Lbl_Alarm1.BackColor = System.Drawing.Color.Red
        Me.Lbl_Alarm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm1.ForeColor = System.Drawing.Color.White
        Me.Lbl_Alarm1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm1.Location = New System.Drawing.Point(8, 24)
        Me.Lbl_Alarm1.Name = "Lbl_Alarm1"
        Me.Lbl_Alarm1.Size = New System.Drawing.Size(191, 26)
        Me.Lbl_Alarm1.TabIndex = 2
        Me.Lbl_Alarm1.Text = "停机报警"
        Me.Lbl_Alarm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblC_21)
        Me.GroupBox2.Controls.Add(Me.LblV_21)
        Me.GroupBox2.Controls.Add(Me.LblC_210)
        Me.GroupBox2.Controls.Add(Me.LblV_210)
        Me.GroupBox2.Controls.Add(Me.LblC_22)
        Me.GroupBox2.Controls.Add(Me.LblV_22)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(408, 103)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "传感器信息"
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_21.ForeColor = System.Drawing.Color.Black
        Me.LblC_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_21.Location = New System.Drawing.Point(7, 51)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Size = New System.Drawing.Size(35, 14)
        Me.LblC_21.TabIndex = 0
        Me.LblC_21.Text = "油温"
        '
        'LblV_21
        '
        Me.LblV_21.AutoSize = True
        Me.LblV_21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_21.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_21.Location = New System.Drawing.Point(98, 49)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.Size = New System.Drawing.Size(32, 19)
        Me.LblV_21.TabIndex = 1
        Me.LblV_21.Text = "- - -"
        Me.LblV_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_210
        '
        Me.LblC_210.AutoSize = True
        Me.LblC_210.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_210.ForeColor = System.Drawing.Color.Black
        Me.LblC_210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_210.Location = New System.Drawing.Point(7, 25)
        Me.LblC_210.Name = "LblC_210"
        Me.LblC_210.Size = New System.Drawing.Size(35, 14)
        Me.LblC_210.TabIndex = 0
        Me.LblC_210.Text = "水温"
        '
        'LblV_210
        '
        Me.LblV_210.AutoSize = True
        Me.LblV_210.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_210.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_210.Location = New System.Drawing.Point(98, 23)
        Me.LblV_210.Name = "LblV_210"
        Me.LblV_210.Size = New System.Drawing.Size(32, 19)
        Me.LblV_210.TabIndex = 1
        Me.LblV_210.Text = "- - -"
        Me.LblV_210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_22
        '
        Me.LblC_22.AutoSize = True
        Me.LblC_22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_22.ForeColor = System.Drawing.Color.Black
        Me.LblC_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_22.Location = New System.Drawing.Point(7, 77)
        Me.LblC_22.Name = "LblC_22"
        Me.LblC_22.Size = New System.Drawing.Size(63, 14)
        Me.LblC_22.TabIndex = 0
        Me.LblC_22.Text = "机油压力"
        '
        'LblV_22
        '
        Me.LblV_22.AutoSize = True
        Me.LblV_22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_22.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_22.Location = New System.Drawing.Point(98, 75)
        Me.LblV_22.Name = "LblV_22"
        Me.LblV_22.Size = New System.Drawing.Size(32, 19)
        Me.LblV_22.TabIndex = 1
        Me.LblV_22.Text = "- - -"
        Me.LblV_22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Pic_state1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.LblC_94)
        Me.GroupBox3.Controls.Add(Me.Pic_state3)
        Me.GroupBox3.Controls.Add(Me.LblC_92)
        Me.GroupBox3.Controls.Add(Me.Pic_state2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(420, 426)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(334, 171)
        Me.GroupBox3.TabIndex = 66
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "状态"
        '
        'Pic_state1
        '
        Me.Pic_state1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state1.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_state1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state1.Location = New System.Drawing.Point(300, 82)
        Me.Pic_state1.Name = "Pic_state1"
        Me.Pic_state1.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state1.TabIndex = 29
        Me.Pic_state1.TabStop = False
        '
        'LblC_94
        '
        Me.LblC_94.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_94.ForeColor = System.Drawing.Color.Black
        Me.LblC_94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_94.Location = New System.Drawing.Point(12, 110)
        Me.LblC_94.Name = "LblC_94"
        Me.LblC_94.Size = New System.Drawing.Size(204, 16)
        Me.LblC_94.TabIndex = 28
        Me.LblC_94.Text = "系统在自动模式"
        '
        'LblC_92
        '
        Me.LblC_92.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_92.ForeColor = System.Drawing.Color.Black
        Me.LblC_92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_92.Location = New System.Drawing.Point(12, 82)
        Me.LblC_92.Name = "LblC_92"
        Me.LblC_92.Size = New System.Drawing.Size(204, 16)
        Me.LblC_92.TabIndex = 27
        Me.LblC_92.Text = "系统在手动模式"
        '
        'Pic_state2
        '
        Me.Pic_state2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state2.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_state2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state2.Location = New System.Drawing.Point(300, 110)
        Me.Pic_state2.Name = "Pic_state2"
        Me.Pic_state2.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state2.TabIndex = 30
        Me.Pic_state2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Sienna
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(140, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 19)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "- - -"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Sienna
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(141, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 19)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "- - -"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(11, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 14)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "远程开机状态"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 14)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "发动机状态"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LblC_1203)
        Me.GroupBox12.Controls.Add(Me.LblV_1205)
        Me.GroupBox12.Controls.Add(Me.LblV_1204)
        Me.GroupBox12.Controls.Add(Me.LblV_1201)
        Me.GroupBox12.Controls.Add(Me.LblC_1202)
        Me.GroupBox12.Controls.Add(Me.LblC_1205)
        Me.GroupBox12.Controls.Add(Me.LblC_1204)
        Me.GroupBox12.Controls.Add(Me.LblC_1201)
        Me.GroupBox12.Controls.Add(Me.LblV_1202)
        Me.GroupBox12.Controls.Add(Me.LblV_1203)
        Me.GroupBox12.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(6, 211)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(408, 105)
        Me.GroupBox12.TabIndex = 66
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "维护倒计时"
        '
        'LblC_1203
        '
        Me.LblC_1203.AutoSize = True
        Me.LblC_1203.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1203.ForeColor = System.Drawing.Color.Black
        Me.LblC_1203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1203.Location = New System.Drawing.Point(6, 78)
        Me.LblC_1203.Name = "LblC_1203"
        Me.LblC_1203.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1203.TabIndex = 25
        Me.LblC_1203.Text = "维护3"
        '
        'LblV_1205
        '
        Me.LblV_1205.AutoSize = True
        Me.LblV_1205.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1205.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1205.Location = New System.Drawing.Point(302, 50)
        Me.LblV_1205.Name = "LblV_1205"
        Me.LblV_1205.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1205.TabIndex = 1
        Me.LblV_1205.Text = "- - -"
        Me.LblV_1205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_1205.Visible = False
        '
        'LblV_1204
        '
        Me.LblV_1204.AutoSize = True
        Me.LblV_1204.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1204.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1204.Location = New System.Drawing.Point(302, 24)
        Me.LblV_1204.Name = "LblV_1204"
        Me.LblV_1204.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1204.TabIndex = 1
        Me.LblV_1204.Text = "- - -"
        Me.LblV_1204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_1204.Visible = False
        '
        'LblV_1201
        '
        Me.LblV_1201.AutoSize = True
        Me.LblV_1201.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1201.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1201.Location = New System.Drawing.Point(108, 24)
        Me.LblV_1201.Name = "LblV_1201"
        Me.LblV_1201.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1201.TabIndex = 1
        Me.LblV_1201.Text = "- - -"
        Me.LblV_1201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_1202
        '
        Me.LblC_1202.AutoSize = True
        Me.LblC_1202.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1202.ForeColor = System.Drawing.Color.Black
        Me.LblC_1202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1202.Location = New System.Drawing.Point(6, 52)
        Me.LblC_1202.Name = "LblC_1202"
        Me.LblC_1202.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1202.TabIndex = 25
        Me.LblC_1202.Text = "维护2"
        '
        'LblC_1205
        '
        Me.LblC_1205.AutoSize = True
        Me.LblC_1205.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1205.ForeColor = System.Drawing.Color.Black
        Me.LblC_1205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1205.Location = New System.Drawing.Point(186, 52)
        Me.LblC_1205.Name = "LblC_1205"
        Me.LblC_1205.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1205.TabIndex = 24
        Me.LblC_1205.Text = "维护5"
        Me.LblC_1205.Visible = False
        '
        'LblC_1204
        '
        Me.LblC_1204.AutoSize = True
        Me.LblC_1204.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1204.ForeColor = System.Drawing.Color.Black
        Me.LblC_1204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1204.Location = New System.Drawing.Point(186, 26)
        Me.LblC_1204.Name = "LblC_1204"
        Me.LblC_1204.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1204.TabIndex = 24
        Me.LblC_1204.Text = "维护4"
        Me.LblC_1204.Visible = False
        '
        'LblC_1201
        '
        Me.LblC_1201.AutoSize = True
        Me.LblC_1201.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1201.ForeColor = System.Drawing.Color.Black
        Me.LblC_1201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1201.Location = New System.Drawing.Point(6, 26)
        Me.LblC_1201.Name = "LblC_1201"
        Me.LblC_1201.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1201.TabIndex = 23
        Me.LblC_1201.Text = "维护1"
        '
        'LblV_1202
        '
        Me.LblV_1202.AutoSize = True
        Me.LblV_1202.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1202.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1202.Location = New System.Drawing.Point(108, 50)
        Me.LblV_1202.Name = "LblV_1202"
        Me.LblV_1202.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1202.TabIndex = 1
        Me.LblV_1202.Text = "- - -"
        Me.LblV_1202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1203
        '
        Me.LblV_1203.AutoSize = True
        Me.LblV_1203.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1203.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1203.Location = New System.Drawing.Point(108, 76)
        Me.LblV_1203.Name = "LblV_1203"
        Me.LblV_1203.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1203.TabIndex = 1
        Me.LblV_1203.Text = "- - -"
        Me.LblV_1203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblC_15)
        Me.GroupBox1.Controls.Add(Me.LblV_14)
        Me.GroupBox1.Controls.Add(Me.LblV_13)
        Me.GroupBox1.Controls.Add(Me.LblV_11)
        Me.GroupBox1.Controls.Add(Me.LblC_12)
        Me.GroupBox1.Controls.Add(Me.LblC_14)
        Me.GroupBox1.Controls.Add(Me.LblC_13)
        Me.GroupBox1.Controls.Add(Me.LblC_11)
        Me.GroupBox1.Controls.Add(Me.LblV_12)
        Me.GroupBox1.Controls.Add(Me.LblV_15)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(408, 82)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "发动机信息"
        '
        'LblC_15
        '
        Me.LblC_15.AutoSize = True
        Me.LblC_15.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_15.ForeColor = System.Drawing.Color.Black
        Me.LblC_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_15.Location = New System.Drawing.Point(6, 88)
        Me.LblC_15.Name = "LblC_15"
        Me.LblC_15.Size = New System.Drawing.Size(98, 14)
        Me.LblC_15.TabIndex = 25
        Me.LblC_15.Text = "GOV输出百分比"
        Me.LblC_15.Visible = False
        '
        'LblV_14
        '
        Me.LblV_14.AutoSize = True
        Me.LblV_14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_14.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_14.Location = New System.Drawing.Point(327, 50)
        Me.LblV_14.Name = "LblV_14"
        Me.LblV_14.Size = New System.Drawing.Size(32, 19)
        Me.LblV_14.TabIndex = 1
        Me.LblV_14.Text = "- - -"
        Me.LblV_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_13
        '
        Me.LblV_13.AutoSize = True
        Me.LblV_13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_13.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_13.Location = New System.Drawing.Point(327, 24)
        Me.LblV_13.Name = "LblV_13"
        Me.LblV_13.Size = New System.Drawing.Size(32, 19)
        Me.LblV_13.TabIndex = 1
        Me.LblV_13.Text = "- - -"
        Me.LblV_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_11
        '
        Me.LblV_11.AutoSize = True
        Me.LblV_11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_11.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_11.Location = New System.Drawing.Point(110, 24)
        Me.LblV_11.Name = "LblV_11"
        Me.LblV_11.Size = New System.Drawing.Size(32, 19)
        Me.LblV_11.TabIndex = 1
        Me.LblV_11.Text = "- - -"
        Me.LblV_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_12
        '
        Me.LblC_12.AutoSize = True
        Me.LblC_12.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_12.ForeColor = System.Drawing.Color.Black
        Me.LblC_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_12.Location = New System.Drawing.Point(6, 51)
        Me.LblC_12.Name = "LblC_12"
        Me.LblC_12.Size = New System.Drawing.Size(77, 14)
        Me.LblC_12.TabIndex = 25
        Me.LblC_12.Text = "充电机电压"
        '
        'LblC_14
        '
        Me.LblC_14.AutoSize = True
        Me.LblC_14.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_14.ForeColor = System.Drawing.Color.Black
        Me.LblC_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_14.Location = New System.Drawing.Point(214, 51)
        Me.LblC_14.Name = "LblC_14"
        Me.LblC_14.Size = New System.Drawing.Size(70, 14)
        Me.LblC_14.TabIndex = 24
        Me.LblC_14.Text = "电池2电压"
        '
        'LblC_13
        '
        Me.LblC_13.AutoSize = True
        Me.LblC_13.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_13.ForeColor = System.Drawing.Color.Black
        Me.LblC_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_13.Location = New System.Drawing.Point(214, 26)
        Me.LblC_13.Name = "LblC_13"
        Me.LblC_13.Size = New System.Drawing.Size(70, 14)
        Me.LblC_13.TabIndex = 24
        Me.LblC_13.Text = "电池1电压"
        '
        'LblC_11
        '
        Me.LblC_11.AutoSize = True
        Me.LblC_11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_11.ForeColor = System.Drawing.Color.Black
        Me.LblC_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_11.Location = New System.Drawing.Point(6, 26)
        Me.LblC_11.Name = "LblC_11"
        Me.LblC_11.Size = New System.Drawing.Size(77, 14)
        Me.LblC_11.TabIndex = 23
        Me.LblC_11.Text = "发动机转速"
        '
        'LblV_12
        '
        Me.LblV_12.AutoSize = True
        Me.LblV_12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_12.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_12.Location = New System.Drawing.Point(110, 49)
        Me.LblV_12.Name = "LblV_12"
        Me.LblV_12.Size = New System.Drawing.Size(32, 19)
        Me.LblV_12.TabIndex = 1
        Me.LblV_12.Text = "- - -"
        Me.LblV_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_15
        '
        Me.LblV_15.AutoSize = True
        Me.LblV_15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_15.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_15.Location = New System.Drawing.Point(116, 86)
        Me.LblV_15.Name = "LblV_15"
        Me.LblV_15.Size = New System.Drawing.Size(32, 19)
        Me.LblV_15.TabIndex = 1
        Me.LblV_15.Text = "- - -"
        Me.LblV_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_15.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'LblC_Out2
        '
        Me.LblC_Out2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_Out2.ForeColor = System.Drawing.Color.Black
        Me.LblC_Out2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Out2.Location = New System.Drawing.Point(8, 161)
        Me.LblC_Out2.Name = "LblC_Out2"
        Me.LblC_Out2.Size = New System.Drawing.Size(286, 16)
        Me.LblC_Out2.TabIndex = 38
        Me.LblC_Out2.Text = "输出口1"
        '
        'LblC_Out3
        '
        Me.LblC_Out3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_Out3.ForeColor = System.Drawing.Color.Black
        Me.LblC_Out3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Out3.Location = New System.Drawing.Point(8, 187)
        Me.LblC_Out3.Name = "LblC_Out3"
        Me.LblC_Out3.Size = New System.Drawing.Size(286, 16)
        Me.LblC_Out3.TabIndex = 38
        Me.LblC_Out3.Text = "输出口1"
        '
        'LblC_Out4
        '
        Me.LblC_Out4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_Out4.ForeColor = System.Drawing.Color.Black
        Me.LblC_Out4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Out4.Location = New System.Drawing.Point(8, 213)
        Me.LblC_Out4.Name = "LblC_Out4"
        Me.LblC_Out4.Size = New System.Drawing.Size(286, 16)
        Me.LblC_Out4.TabIndex = 38
        Me.LblC_Out4.Text = "输出口1"
        '
        'LblC_Out5
        '
        Me.LblC_Out5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_Out5.ForeColor = System.Drawing.Color.Black
        Me.LblC_Out5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Out5.Location = New System.Drawing.Point(8, 239)
        Me.LblC_Out5.Name = "LblC_Out5"
        Me.LblC_Out5.Size = New System.Drawing.Size(286, 16)
        Me.LblC_Out5.TabIndex = 38
        Me.LblC_Out5.Text = "输出口1"
        '
        'LblC_Out6
        '
        Me.LblC_Out6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_Out6.ForeColor = System.Drawing.Color.Black
        Me.LblC_Out6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Out6.Location = New System.Drawing.Point(8, 265)
        Me.LblC_Out6.Name = "LblC_Out6"
        Me.LblC_Out6.Size = New System.Drawing.Size(286, 16)
        Me.LblC_Out6.TabIndex = 38
        Me.LblC_Out6.Text = "输出口1"
        '
        'Pic_Output02
        '
        Me.Pic_Output02.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output02.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output02.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output02.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output02.Location = New System.Drawing.Point(300, 161)
        Me.Pic_Output02.Name = "Pic_Output02"
        Me.Pic_Output02.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output02.TabIndex = 41
        Me.Pic_Output02.TabStop = False
        '
        'Pic_Output03
        '
        Me.Pic_Output03.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output03.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output03.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output03.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output03.Location = New System.Drawing.Point(300, 187)
        Me.Pic_Output03.Name = "Pic_Output03"
        Me.Pic_Output03.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output03.TabIndex = 41
        Me.Pic_Output03.TabStop = False
        '
        'Pic_Output04
        '
        Me.Pic_Output04.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output04.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output04.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output04.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output04.Location = New System.Drawing.Point(300, 213)
        Me.Pic_Output04.Name = "Pic_Output04"
        Me.Pic_Output04.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output04.TabIndex = 41
        Me.Pic_Output04.TabStop = False
        '
        'Pic_Output05
        '
        Me.Pic_Output05.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output05.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output05.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output05.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output05.Location = New System.Drawing.Point(300, 239)
        Me.Pic_Output05.Name = "Pic_Output05"
        Me.Pic_Output05.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output05.TabIndex = 41
        Me.Pic_Output05.TabStop = False
        '
        'Pic_Output06
        '
        Me.Pic_Output06.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output06.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output06.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output06.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output06.Location = New System.Drawing.Point(300, 265)
        Me.Pic_Output06.Name = "Pic_Output06"
        Me.Pic_Output06.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output06.TabIndex = 41
        Me.Pic_Output06.TabStop = False
        '
        'Pic_state3
        '
        Me.Pic_state3.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state3.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_state3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state3.Location = New System.Drawing.Point(300, 136)
        Me.Pic_state3.Name = "Pic_state3"
        Me.Pic_state3.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state3.TabIndex = 30
        Me.Pic_state3.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(12, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(204, 16)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "系统在应急模式"
        '
        'FPC615_S05_Frm_GensState
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 756)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FPC615_S05_Frm_GensState"
        Me.Text = "Frm_GensState"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.Pic_Output4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Pic_Input1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Pic_state1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_state2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Pic_Output02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_state3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents LblV_13 As System.Windows.Forms.Label
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents LblC_12 As System.Windows.Forms.Label
    Friend WithEvents LblC_13 As System.Windows.Forms.Label
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents LblV_14 As System.Windows.Forms.Label
    Friend WithEvents LblC_15 As System.Windows.Forms.Label
    Friend WithEvents LblC_14 As System.Windows.Forms.Label
    Friend WithEvents LblV_15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm4 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Input1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input3 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_43 As System.Windows.Forms.Label
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_52 As System.Windows.Forms.Label
    Friend WithEvents LblC_51 As System.Windows.Forms.Label
    Friend WithEvents LblV_52 As System.Windows.Forms.Label
    Friend WithEvents LblV_51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_102 As System.Windows.Forms.Label
    Friend WithEvents LblV_102 As System.Windows.Forms.Label
    Friend WithEvents LblC_101 As System.Windows.Forms.Label
    Friend WithEvents LblV_101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents LblV_21 As System.Windows.Forms.Label
    Friend WithEvents LblC_210 As System.Windows.Forms.Label
    Friend WithEvents LblV_210 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_1203 As System.Windows.Forms.Label
    Friend WithEvents LblV_1205 As System.Windows.Forms.Label
    Friend WithEvents LblV_1204 As System.Windows.Forms.Label
    Friend WithEvents LblV_1201 As System.Windows.Forms.Label
    Friend WithEvents LblC_1202 As System.Windows.Forms.Label
    Friend WithEvents LblC_1205 As System.Windows.Forms.Label
    Friend WithEvents LblC_1204 As System.Windows.Forms.Label
    Friend WithEvents LblC_1201 As System.Windows.Forms.Label
    Friend WithEvents LblV_1202 As System.Windows.Forms.Label
    Friend WithEvents LblV_1203 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Output4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output8 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_88 As System.Windows.Forms.Label
    Friend WithEvents LblC_87 As System.Windows.Forms.Label
    Friend WithEvents LblC_85 As System.Windows.Forms.Label
    Friend WithEvents LblC_84 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Pic_state1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_94 As System.Windows.Forms.Label
    Friend WithEvents LblC_92 As System.Windows.Forms.Label
    Friend WithEvents Pic_state2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_Out1 As System.Windows.Forms.Label
    Friend WithEvents Pic_Output01 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_Out6 As System.Windows.Forms.Label
    Friend WithEvents LblC_Out5 As System.Windows.Forms.Label
    Friend WithEvents LblC_Out4 As System.Windows.Forms.Label
    Friend WithEvents LblC_Out3 As System.Windows.Forms.Label
    Friend WithEvents LblC_Out2 As System.Windows.Forms.Label
    Friend WithEvents Pic_Output06 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output05 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output04 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output03 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output02 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Pic_state3 As System.Windows.Forms.PictureBox
End Class
