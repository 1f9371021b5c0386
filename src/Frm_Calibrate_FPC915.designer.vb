<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_FPC915
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Dtp_31 = New System.Windows.Forms.DateTimePicker()
        Me.Cbo_31 = New System.Windows.Forms.ComboBox()
        Me.Btn_32 = New System.Windows.Forms.Button()
        Me.LblV_31 = New System.Windows.Forms.Label()
        Me.LblV_32 = New System.Windows.Forms.Label()
        Me.Btn_31 = New System.Windows.Forms.Button()
        Me.LblC_32 = New System.Windows.Forms.Label()
        Me.LblC_31 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.Btn_50 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.LblC_A1 = New System.Windows.Forms.Label()
        Me.LblC_A2 = New System.Windows.Forms.Label()
        Me.LblC_A3 = New System.Windows.Forms.Label()
        Me.LblC_A4 = New System.Windows.Forms.Label()
        Me.LblC_A5 = New System.Windows.Forms.Label()
        Me.Btn_57 = New System.Windows.Forms.Button()
        Me.Btn_56 = New System.Windows.Forms.Button()
        Me.Btn_55 = New System.Windows.Forms.Button()
        Me.Btn_54 = New System.Windows.Forms.Button()
        Me.Btn_53 = New System.Windows.Forms.Button()
        Me.Btn_52 = New System.Windows.Forms.Button()
        Me.Btn_51 = New System.Windows.Forms.Button()
        Me.LblC_A6 = New System.Windows.Forms.Label()
        Me.LblC_A7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Btn_42 = New System.Windows.Forms.Button()
        Me.LblV_45 = New System.Windows.Forms.Label()
        Me.LblV_44 = New System.Windows.Forms.Label()
        Me.LblV_43 = New System.Windows.Forms.Label()
        Me.LblV_42 = New System.Windows.Forms.Label()
        Me.LblC_42 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LblV_41 = New System.Windows.Forms.Label()
        Me.Btn_41 = New System.Windows.Forms.Button()
        Me.LblC_41 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblV_110 = New System.Windows.Forms.Label()
        Me.LblV_19 = New System.Windows.Forms.Label()
        Me.LblV_15 = New System.Windows.Forms.Label()
        Me.LblV_14 = New System.Windows.Forms.Label()
        Me.LblV_13 = New System.Windows.Forms.Label()
        Me.LblV_12 = New System.Windows.Forms.Label()
        Me.LblV_11 = New System.Windows.Forms.Label()
        Me.Btn_Init_1 = New System.Windows.Forms.Button()
        Me.LblV_18 = New System.Windows.Forms.Label()
        Me.Btn_All_1 = New System.Windows.Forms.Button()
        Me.LblV_17 = New System.Windows.Forms.Label()
        Me.LblV_16 = New System.Windows.Forms.Label()
        Me.NumericUpDown110 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_110 = New System.Windows.Forms.Button()
        Me.Btn_19 = New System.Windows.Forms.Button()
        Me.Btn_18 = New System.Windows.Forms.Button()
        Me.Btn_17 = New System.Windows.Forms.Button()
        Me.Btn_16 = New System.Windows.Forms.Button()
        Me.Btn_15 = New System.Windows.Forms.Button()
        Me.Btn_14 = New System.Windows.Forms.Button()
        Me.Btn_13 = New System.Windows.Forms.Button()
        Me.LblC_110 = New System.Windows.Forms.Label()
        Me.LblC_19 = New System.Windows.Forms.Label()
        Me.LblC_18 = New System.Windows.Forms.Label()
        Me.LblC_17 = New System.Windows.Forms.Label()
        Me.LblC_16 = New System.Windows.Forms.Label()
        Me.LblC_15 = New System.Windows.Forms.Label()
        Me.LblC_14 = New System.Windows.Forms.Label()
        Me.LblC_13 = New System.Windows.Forms.Label()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_12 = New System.Windows.Forms.Button()
        Me.LblC_12 = New System.Windows.Forms.Label()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_11 = New System.Windows.Forms.Button()
        Me.LblC_11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Btn_Init_2 = New System.Windows.Forms.Button()
        Me.Btn_All_2 = New System.Windows.Forms.Button()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_23 = New System.Windows.Forms.Button()
        Me.LblV_23 = New System.Windows.Forms.Label()
        Me.LblC_23 = New System.Windows.Forms.Label()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_22 = New System.Windows.Forms.Button()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.LblV_22 = New System.Windows.Forms.Label()
        Me.Btn_21 = New System.Windows.Forms.Button()
        Me.LblC_22 = New System.Windows.Forms.Label()
        Me.LblV_21 = New System.Windows.Forms.Label()
        Me.LblC_21 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(8, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(826, 630)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Dtp_31)
        Me.GroupBox3.Controls.Add(Me.Cbo_31)
        Me.GroupBox3.Controls.Add(Me.Btn_32)
        Me.GroupBox3.Controls.Add(Me.LblV_31)
        Me.GroupBox3.Controls.Add(Me.LblV_32)
        Me.GroupBox3.Controls.Add(Me.Btn_31)
        Me.GroupBox3.Controls.Add(Me.LblC_32)
        Me.GroupBox3.Controls.Add(Me.LblC_31)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(11, 375)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(412, 168)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "授权期限设置"
        '
        'Dtp_31
        '
        Me.Dtp_31.CustomFormat = "yyyy-MM-dd"
        Me.Dtp_31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtp_31.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_31.Location = New System.Drawing.Point(140, 99)
        Me.Dtp_31.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.Dtp_31.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.Dtp_31.Name = "Dtp_31"
        Me.Dtp_31.Size = New System.Drawing.Size(120, 24)
        Me.Dtp_31.TabIndex = 30
        Me.Dtp_31.Value = New Date(2099, 1, 1, 0, 0, 0, 0)
        '
        'Cbo_31
        '
        Me.Cbo_31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbo_31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbo_31.FormattingEnabled = True
        Me.Cbo_31.Location = New System.Drawing.Point(140, 29)
        Me.Cbo_31.Name = "Cbo_31"
        Me.Cbo_31.Size = New System.Drawing.Size(120, 24)
        Me.Cbo_31.TabIndex = 100
        '
        'Btn_32
        '
        Me.Btn_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_32.ForeColor = System.Drawing.Color.Black
        Me.Btn_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_32.Location = New System.Drawing.Point(283, 97)
        Me.Btn_32.Name = "Btn_32"
        Me.Btn_32.Size = New System.Drawing.Size(84, 26)
        Me.Btn_32.TabIndex = 1
        Me.Btn_32.Text = "设置"
        Me.Btn_32.UseVisualStyleBackColor = True
        '
        'LblV_31
        '
        Me.LblV_31.AutoSize = True
        Me.LblV_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_31.ForeColor = System.Drawing.Color.Purple
        Me.LblV_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_31.Location = New System.Drawing.Point(143, 63)
        Me.LblV_31.Name = "LblV_31"
        Me.LblV_31.Size = New System.Drawing.Size(17, 16)
        Me.LblV_31.TabIndex = 22
        Me.LblV_31.Text = "0"
        Me.LblV_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_32
        '
        Me.LblV_32.AutoSize = True
        Me.LblV_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_32.ForeColor = System.Drawing.Color.Purple
        Me.LblV_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_32.Location = New System.Drawing.Point(143, 133)
        Me.LblV_32.Name = "LblV_32"
        Me.LblV_32.Size = New System.Drawing.Size(17, 16)
        Me.LblV_32.TabIndex = 22
        Me.LblV_32.Text = "0"
        Me.LblV_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_31
        '
        Me.Btn_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_31.ForeColor = System.Drawing.Color.Black
        Me.Btn_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_31.Location = New System.Drawing.Point(283, 27)
        Me.Btn_31.Name = "Btn_31"
        Me.Btn_31.Size = New System.Drawing.Size(84, 26)
        Me.Btn_31.TabIndex = 0
        Me.Btn_31.Text = "设置"
        Me.Btn_31.UseVisualStyleBackColor = True
        '
        'LblC_32
        '
        Me.LblC_32.AutoSize = True
        Me.LblC_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_32.Location = New System.Drawing.Point(14, 103)
        Me.LblC_32.Name = "LblC_32"
        Me.LblC_32.Size = New System.Drawing.Size(76, 16)
        Me.LblC_32.TabIndex = 21
        Me.LblC_32.Text = "授权期限"
        Me.LblC_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_31
        '
        Me.LblC_31.AutoSize = True
        Me.LblC_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_31.Location = New System.Drawing.Point(14, 33)
        Me.LblC_31.Name = "LblC_31"
        Me.LblC_31.Size = New System.Drawing.Size(110, 16)
        Me.LblC_31.TabIndex = 21
        Me.LblC_31.Text = "授权到期动作"
        Me.LblC_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel10)
        Me.GroupBox5.Controls.Add(Me.Panel9)
        Me.GroupBox5.Controls.Add(Me.Panel8)
        Me.GroupBox5.Controls.Add(Me.Btn_50)
        Me.GroupBox5.Controls.Add(Me.Panel7)
        Me.GroupBox5.Controls.Add(Me.Panel6)
        Me.GroupBox5.Controls.Add(Me.Panel5)
        Me.GroupBox5.Controls.Add(Me.Panel4)
        Me.GroupBox5.Controls.Add(Me.LblC_A1)
        Me.GroupBox5.Controls.Add(Me.LblC_A2)
        Me.GroupBox5.Controls.Add(Me.LblC_A3)
        Me.GroupBox5.Controls.Add(Me.LblC_A4)
        Me.GroupBox5.Controls.Add(Me.LblC_A5)
        Me.GroupBox5.Controls.Add(Me.Btn_57)
        Me.GroupBox5.Controls.Add(Me.Btn_56)
        Me.GroupBox5.Controls.Add(Me.Btn_55)
        Me.GroupBox5.Controls.Add(Me.Btn_54)
        Me.GroupBox5.Controls.Add(Me.Btn_53)
        Me.GroupBox5.Controls.Add(Me.Btn_52)
        Me.GroupBox5.Controls.Add(Me.Btn_51)
        Me.GroupBox5.Controls.Add(Me.LblC_A6)
        Me.GroupBox5.Controls.Add(Me.LblC_A7)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(442, 11)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(375, 334)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "传感器类型"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.RadioButton71)
        Me.Panel10.Controls.Add(Me.RadioButton72)
        Me.Panel10.Location = New System.Drawing.Point(169, 238)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(109, 27)
        Me.Panel10.TabIndex = 31
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.Checked = True
        Me.RadioButton71.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton71.ForeColor = System.Drawing.Color.Black
        Me.RadioButton71.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(53, 20)
        Me.RadioButton71.TabIndex = 30
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.Text = "Res"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton72.ForeColor = System.Drawing.Color.Black
        Me.RadioButton72.Location = New System.Drawing.Point(62, 4)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(44, 20)
        Me.RadioButton72.TabIndex = 30
        Me.RadioButton72.Text = "mA"
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.RadioButton61)
        Me.Panel9.Controls.Add(Me.RadioButton62)
        Me.Panel9.Location = New System.Drawing.Point(169, 203)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(109, 27)
        Me.Panel9.TabIndex = 31
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Checked = True
        Me.RadioButton61.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton61.ForeColor = System.Drawing.Color.Black
        Me.RadioButton61.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(53, 20)
        Me.RadioButton61.TabIndex = 30
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.Text = "Res"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton62.ForeColor = System.Drawing.Color.Black
        Me.RadioButton62.Location = New System.Drawing.Point(62, 4)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(44, 20)
        Me.RadioButton62.TabIndex = 30
        Me.RadioButton62.Text = "mA"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.RadioButton51)
        Me.Panel8.Controls.Add(Me.RadioButton52)
        Me.Panel8.Location = New System.Drawing.Point(169, 168)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(109, 27)
        Me.Panel8.TabIndex = 31
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Checked = True
        Me.RadioButton51.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton51.ForeColor = System.Drawing.Color.Black
        Me.RadioButton51.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(53, 20)
        Me.RadioButton51.TabIndex = 30
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.Text = "Res"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton52.ForeColor = System.Drawing.Color.Black
        Me.RadioButton52.Location = New System.Drawing.Point(62, 4)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(44, 20)
        Me.RadioButton52.TabIndex = 30
        Me.RadioButton52.Text = "mA"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'Btn_50
        '
        Me.Btn_50.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_50.ForeColor = System.Drawing.Color.Black
        Me.Btn_50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_50.Location = New System.Drawing.Point(261, 293)
        Me.Btn_50.Name = "Btn_50"
        Me.Btn_50.Size = New System.Drawing.Size(106, 26)
        Me.Btn_50.TabIndex = 33
        Me.Btn_50.Text = "刷新"
        Me.Btn_50.UseVisualStyleBackColor = True
        Me.Btn_50.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.RadioButton41)
        Me.Panel7.Controls.Add(Me.RadioButton42)
        Me.Panel7.Location = New System.Drawing.Point(169, 133)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(109, 27)
        Me.Panel7.TabIndex = 31
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Checked = True
        Me.RadioButton41.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton41.ForeColor = System.Drawing.Color.Black
        Me.RadioButton41.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(53, 20)
        Me.RadioButton41.TabIndex = 30
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.Text = "Res"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton42.ForeColor = System.Drawing.Color.Black
        Me.RadioButton42.Location = New System.Drawing.Point(62, 4)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(44, 20)
        Me.RadioButton42.TabIndex = 30
        Me.RadioButton42.Text = "mA"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RadioButton31)
        Me.Panel6.Controls.Add(Me.RadioButton32)
        Me.Panel6.Location = New System.Drawing.Point(169, 97)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(109, 27)
        Me.Panel6.TabIndex = 31
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Checked = True
        Me.RadioButton31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton31.ForeColor = System.Drawing.Color.Black
        Me.RadioButton31.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(53, 20)
        Me.RadioButton31.TabIndex = 30
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.Text = "Res"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton32.ForeColor = System.Drawing.Color.Black
        Me.RadioButton32.Location = New System.Drawing.Point(62, 4)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(44, 20)
        Me.RadioButton32.TabIndex = 30
        Me.RadioButton32.Text = "mA"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RadioButton21)
        Me.Panel5.Controls.Add(Me.RadioButton22)
        Me.Panel5.Location = New System.Drawing.Point(169, 62)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(109, 27)
        Me.Panel5.TabIndex = 31
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton21.ForeColor = System.Drawing.Color.Black
        Me.RadioButton21.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(53, 20)
        Me.RadioButton21.TabIndex = 30
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "Res"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton22.ForeColor = System.Drawing.Color.Black
        Me.RadioButton22.Location = New System.Drawing.Point(62, 4)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(44, 20)
        Me.RadioButton22.TabIndex = 30
        Me.RadioButton22.Text = "mA"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadioButton11)
        Me.Panel4.Controls.Add(Me.RadioButton12)
        Me.Panel4.Location = New System.Drawing.Point(169, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(109, 27)
        Me.Panel4.TabIndex = 31
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton11.ForeColor = System.Drawing.Color.Black
        Me.RadioButton11.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(53, 20)
        Me.RadioButton11.TabIndex = 30
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "Res"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButton12.ForeColor = System.Drawing.Color.Black
        Me.RadioButton12.Location = New System.Drawing.Point(62, 4)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(44, 20)
        Me.RadioButton12.TabIndex = 30
        Me.RadioButton12.Text = "mA"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'LblC_A1
        '
        Me.LblC_A1.AutoSize = True
        Me.LblC_A1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_A1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_A1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_A1.Location = New System.Drawing.Point(12, 33)
        Me.LblC_A1.Name = "LblC_A1"
        Me.LblC_A1.Size = New System.Drawing.Size(93, 16)
        Me.LblC_A1.TabIndex = 21
        Me.LblC_A1.Text = "温度传感器"
        Me.LblC_A1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_A2
        '
        Me.LblC_A2.AutoSize = True
        Me.LblC_A2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_A2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_A2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_A2.Location = New System.Drawing.Point(12, 68)
        Me.LblC_A2.Name = "LblC_A2"
        Me.LblC_A2.Size = New System.Drawing.Size(93, 16)
        Me.LblC_A2.TabIndex = 25
        Me.LblC_A2.Text = "压力传感器"
        Me.LblC_A2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_A3
        '
        Me.LblC_A3.AutoSize = True
        Me.LblC_A3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_A3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_A3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_A3.Location = New System.Drawing.Point(12, 103)
        Me.LblC_A3.Name = "LblC_A3"
        Me.LblC_A3.Size = New System.Drawing.Size(93, 16)
        Me.LblC_A3.TabIndex = 29
        Me.LblC_A3.Text = "液位传感器"
        Me.LblC_A3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_A4
        '
        Me.LblC_A4.AutoSize = True
        Me.LblC_A4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_A4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_A4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_A4.Location = New System.Drawing.Point(12, 138)
        Me.LblC_A4.Name = "LblC_A4"
        Me.LblC_A4.Size = New System.Drawing.Size(119, 16)
        Me.LblC_A4.TabIndex = 29
        Me.LblC_A4.Text = "可编程传感器1"
        Me.LblC_A4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_A5
        '
        Me.LblC_A5.AutoSize = True
        Me.LblC_A5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_A5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_A5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_A5.Location = New System.Drawing.Point(12, 173)
        Me.LblC_A5.Name = "LblC_A5"
        Me.LblC_A5.Size = New System.Drawing.Size(119, 16)
        Me.LblC_A5.TabIndex = 29
        Me.LblC_A5.Text = "可编程传感器2"
        Me.LblC_A5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_57
        '
        Me.Btn_57.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_57.ForeColor = System.Drawing.Color.Black
        Me.Btn_57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_57.Location = New System.Drawing.Point(283, 239)
        Me.Btn_57.Name = "Btn_57"
        Me.Btn_57.Size = New System.Drawing.Size(84, 26)
        Me.Btn_57.TabIndex = 0
        Me.Btn_57.Text = "设置"
        Me.Btn_57.UseVisualStyleBackColor = True
        '
        'Btn_56
        '
        Me.Btn_56.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_56.ForeColor = System.Drawing.Color.Black
        Me.Btn_56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_56.Location = New System.Drawing.Point(283, 204)
        Me.Btn_56.Name = "Btn_56"
        Me.Btn_56.Size = New System.Drawing.Size(84, 26)
        Me.Btn_56.TabIndex = 0
        Me.Btn_56.Text = "设置"
        Me.Btn_56.UseVisualStyleBackColor = True
        '
        'Btn_55
        '
        Me.Btn_55.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_55.ForeColor = System.Drawing.Color.Black
        Me.Btn_55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_55.Location = New System.Drawing.Point(283, 169)
        Me.Btn_55.Name = "Btn_55"
        Me.Btn_55.Size = New System.Drawing.Size(84, 26)
        Me.Btn_55.TabIndex = 0
        Me.Btn_55.Text = "设置"
        Me.Btn_55.UseVisualStyleBackColor = True
        '
        'Btn_54
        '
        Me.Btn_54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_54.ForeColor = System.Drawing.Color.Black
        Me.Btn_54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_54.Location = New System.Drawing.Point(283, 134)
        Me.Btn_54.Name = "Btn_54"
        Me.Btn_54.Size = New System.Drawing.Size(84, 26)
        Me.Btn_54.TabIndex = 0
        Me.Btn_54.Text = "设置"
        Me.Btn_54.UseVisualStyleBackColor = True
        '
        'Btn_53
        '
        Me.Btn_53.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_53.ForeColor = System.Drawing.Color.Black
        Me.Btn_53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_53.Location = New System.Drawing.Point(283, 98)
        Me.Btn_53.Name = "Btn_53"
        Me.Btn_53.Size = New System.Drawing.Size(84, 26)
        Me.Btn_53.TabIndex = 0
        Me.Btn_53.Text = "设置"
        Me.Btn_53.UseVisualStyleBackColor = True
        '
        'Btn_52
        '
        Me.Btn_52.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_52.ForeColor = System.Drawing.Color.Black
        Me.Btn_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_52.Location = New System.Drawing.Point(283, 63)
        Me.Btn_52.Name = "Btn_52"
        Me.Btn_52.Size = New System.Drawing.Size(84, 26)
        Me.Btn_52.TabIndex = 0
        Me.Btn_52.Text = "设置"
        Me.Btn_52.UseVisualStyleBackColor = True
        '
        'Btn_51
        '
        Me.Btn_51.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_51.ForeColor = System.Drawing.Color.Black
        Me.Btn_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_51.Location = New System.Drawing.Point(283, 28)
        Me.Btn_51.Name = "Btn_51"
        Me.Btn_51.Size = New System.Drawing.Size(84, 26)
        Me.Btn_51.TabIndex = 0
        Me.Btn_51.Text = "设置"
        Me.Btn_51.UseVisualStyleBackColor = True
        '
        'LblC_A6
        '
        Me.LblC_A6.AutoSize = True
        Me.LblC_A6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_A6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_A6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_A6.Location = New System.Drawing.Point(12, 210)
        Me.LblC_A6.Name = "LblC_A6"
        Me.LblC_A6.Size = New System.Drawing.Size(119, 16)
        Me.LblC_A6.TabIndex = 29
        Me.LblC_A6.Text = "可编程传感器6"
        Me.LblC_A6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_A7
        '
        Me.LblC_A7.AutoSize = True
        Me.LblC_A7.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_A7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_A7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_A7.Location = New System.Drawing.Point(12, 245)
        Me.LblC_A7.Name = "LblC_A7"
        Me.LblC_A7.Size = New System.Drawing.Size(127, 16)
        Me.LblC_A7.TabIndex = 29
        Me.LblC_A7.Text = "出水压力传感器"
        Me.LblC_A7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Btn_42)
        Me.Panel3.Controls.Add(Me.LblV_45)
        Me.Panel3.Controls.Add(Me.LblV_44)
        Me.Panel3.Controls.Add(Me.LblV_43)
        Me.Panel3.Controls.Add(Me.LblV_42)
        Me.Panel3.Controls.Add(Me.LblC_42)
        Me.Panel3.Location = New System.Drawing.Point(11, 585)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(370, 90)
        Me.Panel3.TabIndex = 23
        Me.Panel3.Visible = False
        '
        'Btn_42
        '
        Me.Btn_42.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_42.ForeColor = System.Drawing.Color.Black
        Me.Btn_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_42.Location = New System.Drawing.Point(275, 10)
        Me.Btn_42.Name = "Btn_42"
        Me.Btn_42.Size = New System.Drawing.Size(84, 26)
        Me.Btn_42.TabIndex = 1
        Me.Btn_42.Text = "置零"
        Me.Btn_42.UseVisualStyleBackColor = True
        '
        'LblV_45
        '
        Me.LblV_45.AutoSize = True
        Me.LblV_45.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_45.ForeColor = System.Drawing.Color.Purple
        Me.LblV_45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_45.Location = New System.Drawing.Point(139, 66)
        Me.LblV_45.Name = "LblV_45"
        Me.LblV_45.Size = New System.Drawing.Size(17, 16)
        Me.LblV_45.TabIndex = 22
        Me.LblV_45.Text = "0"
        Me.LblV_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_44
        '
        Me.LblV_44.AutoSize = True
        Me.LblV_44.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_44.ForeColor = System.Drawing.Color.Purple
        Me.LblV_44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_44.Location = New System.Drawing.Point(139, 49)
        Me.LblV_44.Name = "LblV_44"
        Me.LblV_44.Size = New System.Drawing.Size(17, 16)
        Me.LblV_44.TabIndex = 22
        Me.LblV_44.Text = "0"
        Me.LblV_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_43
        '
        Me.LblV_43.AutoSize = True
        Me.LblV_43.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_43.ForeColor = System.Drawing.Color.Purple
        Me.LblV_43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_43.Location = New System.Drawing.Point(139, 32)
        Me.LblV_43.Name = "LblV_43"
        Me.LblV_43.Size = New System.Drawing.Size(17, 16)
        Me.LblV_43.TabIndex = 22
        Me.LblV_43.Text = "0"
        Me.LblV_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_42
        '
        Me.LblV_42.AutoSize = True
        Me.LblV_42.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_42.ForeColor = System.Drawing.Color.Purple
        Me.LblV_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_42.Location = New System.Drawing.Point(139, 15)
        Me.LblV_42.Name = "LblV_42"
        Me.LblV_42.Size = New System.Drawing.Size(17, 16)
        Me.LblV_42.TabIndex = 22
        Me.LblV_42.Text = "0"
        Me.LblV_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_42
        '
        Me.LblC_42.AutoSize = True
        Me.LblC_42.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_42.Location = New System.Drawing.Point(10, 15)
        Me.LblC_42.Name = "LblC_42"
        Me.LblC_42.Size = New System.Drawing.Size(110, 16)
        Me.LblC_42.TabIndex = 21
        Me.LblC_42.Text = "累计档位时间"
        Me.LblC_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LblV_41)
        Me.GroupBox4.Controls.Add(Me.Btn_41)
        Me.GroupBox4.Controls.Add(Me.LblC_41)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(442, 351)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(375, 62)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "累计清除"
        '
        'LblV_41
        '
        Me.LblV_41.AutoSize = True
        Me.LblV_41.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_41.ForeColor = System.Drawing.Color.Purple
        Me.LblV_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_41.Location = New System.Drawing.Point(143, 30)
        Me.LblV_41.Name = "LblV_41"
        Me.LblV_41.Size = New System.Drawing.Size(17, 16)
        Me.LblV_41.TabIndex = 22
        Me.LblV_41.Text = "0"
        Me.LblV_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_41
        '
        Me.Btn_41.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_41.ForeColor = System.Drawing.Color.Black
        Me.Btn_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_41.Location = New System.Drawing.Point(283, 25)
        Me.Btn_41.Name = "Btn_41"
        Me.Btn_41.Size = New System.Drawing.Size(84, 26)
        Me.Btn_41.TabIndex = 0
        Me.Btn_41.Text = "置零"
        Me.Btn_41.UseVisualStyleBackColor = True
        '
        'LblC_41
        '
        Me.LblC_41.AutoSize = True
        Me.LblC_41.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_41.Location = New System.Drawing.Point(14, 30)
        Me.LblC_41.Name = "LblC_41"
        Me.LblC_41.Size = New System.Drawing.Size(76, 16)
        Me.LblC_41.TabIndex = 21
        Me.LblC_41.Text = "累计流量"
        Me.LblC_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Btn_Init_1)
        Me.GroupBox1.Controls.Add(Me.LblV_18)
        Me.GroupBox1.Controls.Add(Me.Btn_All_1)
        Me.GroupBox1.Controls.Add(Me.LblV_17)
        Me.GroupBox1.Controls.Add(Me.LblV_16)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown110)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox1.Controls.Add(Me.Btn_110)
        Me.GroupBox1.Controls.Add(Me.Btn_19)
        Me.GroupBox1.Controls.Add(Me.Btn_18)
        Me.GroupBox1.Controls.Add(Me.Btn_17)
        Me.GroupBox1.Controls.Add(Me.Btn_16)
        Me.GroupBox1.Controls.Add(Me.Btn_15)
        Me.GroupBox1.Controls.Add(Me.Btn_14)
        Me.GroupBox1.Controls.Add(Me.Btn_13)
        Me.GroupBox1.Controls.Add(Me.LblC_110)
        Me.GroupBox1.Controls.Add(Me.LblC_19)
        Me.GroupBox1.Controls.Add(Me.LblC_18)
        Me.GroupBox1.Controls.Add(Me.LblC_17)
        Me.GroupBox1.Controls.Add(Me.LblC_16)
        Me.GroupBox1.Controls.Add(Me.LblC_15)
        Me.GroupBox1.Controls.Add(Me.LblC_14)
        Me.GroupBox1.Controls.Add(Me.LblC_13)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox1.Controls.Add(Me.Btn_12)
        Me.GroupBox1.Controls.Add(Me.LblC_12)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox1.Controls.Add(Me.Btn_11)
        Me.GroupBox1.Controls.Add(Me.LblC_11)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(11, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 355)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "传感器值系数"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblV_110)
        Me.Panel2.Controls.Add(Me.LblV_19)
        Me.Panel2.Controls.Add(Me.LblV_15)
        Me.Panel2.Controls.Add(Me.LblV_14)
        Me.Panel2.Controls.Add(Me.LblV_13)
        Me.Panel2.Controls.Add(Me.LblV_12)
        Me.Panel2.Controls.Add(Me.LblV_11)
        Me.Panel2.Location = New System.Drawing.Point(172, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(64, 265)
        Me.Panel2.TabIndex = 35
        '
        'LblV_110
        '
        Me.LblV_110.AutoSize = True
        Me.LblV_110.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_110.ForeColor = System.Drawing.Color.Purple
        Me.LblV_110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_110.Location = New System.Drawing.Point(4, 221)
        Me.LblV_110.Name = "LblV_110"
        Me.LblV_110.Size = New System.Drawing.Size(17, 16)
        Me.LblV_110.TabIndex = 30
        Me.LblV_110.Text = "0"
        Me.LblV_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_19
        '
        Me.LblV_19.AutoSize = True
        Me.LblV_19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_19.ForeColor = System.Drawing.Color.Purple
        Me.LblV_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_19.Location = New System.Drawing.Point(4, 186)
        Me.LblV_19.Name = "LblV_19"
        Me.LblV_19.Size = New System.Drawing.Size(17, 16)
        Me.LblV_19.TabIndex = 30
        Me.LblV_19.Text = "0"
        Me.LblV_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_15
        '
        Me.LblV_15.AutoSize = True
        Me.LblV_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_15.ForeColor = System.Drawing.Color.Purple
        Me.LblV_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_15.Location = New System.Drawing.Point(4, 148)
        Me.LblV_15.Name = "LblV_15"
        Me.LblV_15.Size = New System.Drawing.Size(17, 16)
        Me.LblV_15.TabIndex = 30
        Me.LblV_15.Text = "0"
        Me.LblV_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_14
        '
        Me.LblV_14.AutoSize = True
        Me.LblV_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_14.ForeColor = System.Drawing.Color.Purple
        Me.LblV_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_14.Location = New System.Drawing.Point(4, 113)
        Me.LblV_14.Name = "LblV_14"
        Me.LblV_14.Size = New System.Drawing.Size(17, 16)
        Me.LblV_14.TabIndex = 30
        Me.LblV_14.Text = "0"
        Me.LblV_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_13
        '
        Me.LblV_13.AutoSize = True
        Me.LblV_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_13.ForeColor = System.Drawing.Color.Purple
        Me.LblV_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_13.Location = New System.Drawing.Point(4, 78)
        Me.LblV_13.Name = "LblV_13"
        Me.LblV_13.Size = New System.Drawing.Size(17, 16)
        Me.LblV_13.TabIndex = 30
        Me.LblV_13.Text = "0"
        Me.LblV_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_12
        '
        Me.LblV_12.AutoSize = True
        Me.LblV_12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_12.ForeColor = System.Drawing.Color.Purple
        Me.LblV_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_12.Location = New System.Drawing.Point(4, 43)
        Me.LblV_12.Name = "LblV_12"
        Me.LblV_12.Size = New System.Drawing.Size(17, 16)
        Me.LblV_12.TabIndex = 26
        Me.LblV_12.Text = "0"
        Me.LblV_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_11
        '
        Me.LblV_11.AutoSize = True
        Me.LblV_11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_11.ForeColor = System.Drawing.Color.Purple
        Me.LblV_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_11.Location = New System.Drawing.Point(4, 8)
        Me.LblV_11.Name = "LblV_11"
        Me.LblV_11.Size = New System.Drawing.Size(17, 16)
        Me.LblV_11.TabIndex = 22
        Me.LblV_11.Text = "0"
        Me.LblV_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Init_1
        '
        Me.Btn_Init_1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Init_1.ForeColor = System.Drawing.Color.Black
        Me.Btn_Init_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Init_1.Location = New System.Drawing.Point(173, 319)
        Me.Btn_Init_1.Name = "Btn_Init_1"
        Me.Btn_Init_1.Size = New System.Drawing.Size(106, 26)
        Me.Btn_Init_1.TabIndex = 34
        Me.Btn_Init_1.Text = "默认值"
        Me.Btn_Init_1.UseVisualStyleBackColor = True
        '
        'LblV_18
        '
        Me.LblV_18.AutoSize = True
        Me.LblV_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_18.ForeColor = System.Drawing.Color.Purple
        Me.LblV_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_18.Location = New System.Drawing.Point(161, 438)
        Me.LblV_18.Name = "LblV_18"
        Me.LblV_18.Size = New System.Drawing.Size(17, 16)
        Me.LblV_18.TabIndex = 30
        Me.LblV_18.Text = "0"
        Me.LblV_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblV_18.Visible = False
        '
        'Btn_All_1
        '
        Me.Btn_All_1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_All_1.ForeColor = System.Drawing.Color.Black
        Me.Btn_All_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_All_1.Location = New System.Drawing.Point(294, 319)
        Me.Btn_All_1.Name = "Btn_All_1"
        Me.Btn_All_1.Size = New System.Drawing.Size(106, 26)
        Me.Btn_All_1.TabIndex = 33
        Me.Btn_All_1.Text = "设置全部"
        Me.Btn_All_1.UseVisualStyleBackColor = True
        '
        'LblV_17
        '
        Me.LblV_17.AutoSize = True
        Me.LblV_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_17.ForeColor = System.Drawing.Color.Purple
        Me.LblV_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_17.Location = New System.Drawing.Point(161, 403)
        Me.LblV_17.Name = "LblV_17"
        Me.LblV_17.Size = New System.Drawing.Size(17, 16)
        Me.LblV_17.TabIndex = 30
        Me.LblV_17.Text = "0"
        Me.LblV_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblV_17.Visible = False
        '
        'LblV_16
        '
        Me.LblV_16.AutoSize = True
        Me.LblV_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_16.ForeColor = System.Drawing.Color.Purple
        Me.LblV_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_16.Location = New System.Drawing.Point(161, 368)
        Me.LblV_16.Name = "LblV_16"
        Me.LblV_16.Size = New System.Drawing.Size(17, 16)
        Me.LblV_16.TabIndex = 30
        Me.LblV_16.Text = "0"
        Me.LblV_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblV_16.Visible = False
        '
        'NumericUpDown110
        '
        Me.NumericUpDown110.DecimalPlaces = 1
        Me.NumericUpDown110.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown110.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown110, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown110.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown110.Location = New System.Drawing.Point(238, 240)
        Me.NumericUpDown110.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown110.Name = "NumericUpDown110"
        Me.NumericUpDown110.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown110.TabIndex = 32
        Me.NumericUpDown110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown110.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown19, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown19.Location = New System.Drawing.Point(238, 205)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown19.TabIndex = 32
        Me.NumericUpDown19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown19.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown18, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown18.Location = New System.Drawing.Point(200, 431)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown18.TabIndex = 32
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown18.Value = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown18.Visible = False
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown17, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown17.Location = New System.Drawing.Point(200, 396)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown17.TabIndex = 32
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown17.Value = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown17.Visible = False
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown16, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown16.Location = New System.Drawing.Point(200, 361)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown16.TabIndex = 32
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown16.Value = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown16.Visible = False
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown15.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown15, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown15.Location = New System.Drawing.Point(238, 168)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown15.TabIndex = 32
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown15.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown14, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown14.Location = New System.Drawing.Point(238, 133)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown14.TabIndex = 32
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown14.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 1
        Me.NumericUpDown13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown13, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown13.Location = New System.Drawing.Point(238, 98)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown13.TabIndex = 32
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown13.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_110
        '
        Me.Btn_110.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_110.ForeColor = System.Drawing.Color.Black
        Me.Btn_110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_110.Location = New System.Drawing.Point(316, 240)
        Me.Btn_110.Name = "Btn_110"
        Me.Btn_110.Size = New System.Drawing.Size(84, 26)
        Me.Btn_110.TabIndex = 31
        Me.Btn_110.Text = "设置"
        Me.Btn_110.UseVisualStyleBackColor = True
        '
        'Btn_19
        '
        Me.Btn_19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_19.ForeColor = System.Drawing.Color.Black
        Me.Btn_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_19.Location = New System.Drawing.Point(316, 205)
        Me.Btn_19.Name = "Btn_19"
        Me.Btn_19.Size = New System.Drawing.Size(84, 26)
        Me.Btn_19.TabIndex = 31
        Me.Btn_19.Text = "设置"
        Me.Btn_19.UseVisualStyleBackColor = True
        '
        'Btn_18
        '
        Me.Btn_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_18.ForeColor = System.Drawing.Color.Black
        Me.Btn_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_18.Location = New System.Drawing.Point(278, 431)
        Me.Btn_18.Name = "Btn_18"
        Me.Btn_18.Size = New System.Drawing.Size(84, 26)
        Me.Btn_18.TabIndex = 31
        Me.Btn_18.Text = "设置"
        Me.Btn_18.UseVisualStyleBackColor = True
        Me.Btn_18.Visible = False
        '
        'Btn_17
        '
        Me.Btn_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_17.ForeColor = System.Drawing.Color.Black
        Me.Btn_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_17.Location = New System.Drawing.Point(278, 396)
        Me.Btn_17.Name = "Btn_17"
        Me.Btn_17.Size = New System.Drawing.Size(84, 26)
        Me.Btn_17.TabIndex = 31
        Me.Btn_17.Text = "设置"
        Me.Btn_17.UseVisualStyleBackColor = True
        Me.Btn_17.Visible = False
        '
        'Btn_16
        '
        Me.Btn_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_16.ForeColor = System.Drawing.Color.Black
        Me.Btn_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_16.Location = New System.Drawing.Point(278, 361)
        Me.Btn_16.Name = "Btn_16"
        Me.Btn_16.Size = New System.Drawing.Size(84, 26)
        Me.Btn_16.TabIndex = 31
        Me.Btn_16.Text = "设置"
        Me.Btn_16.UseVisualStyleBackColor = True
        Me.Btn_16.Visible = False
        '
        'Btn_15
        '
        Me.Btn_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_15.ForeColor = System.Drawing.Color.Black
        Me.Btn_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_15.Location = New System.Drawing.Point(316, 168)
        Me.Btn_15.Name = "Btn_15"
        Me.Btn_15.Size = New System.Drawing.Size(84, 26)
        Me.Btn_15.TabIndex = 31
        Me.Btn_15.Text = "设置"
        Me.Btn_15.UseVisualStyleBackColor = True
        '
        'Btn_14
        '
        Me.Btn_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_14.ForeColor = System.Drawing.Color.Black
        Me.Btn_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_14.Location = New System.Drawing.Point(316, 133)
        Me.Btn_14.Name = "Btn_14"
        Me.Btn_14.Size = New System.Drawing.Size(84, 26)
        Me.Btn_14.TabIndex = 31
        Me.Btn_14.Text = "设置"
        Me.Btn_14.UseVisualStyleBackColor = True
        '
        'Btn_13
        '
        Me.Btn_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_13.ForeColor = System.Drawing.Color.Black
        Me.Btn_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_13.Location = New System.Drawing.Point(316, 98)
        Me.Btn_13.Name = "Btn_13"
        Me.Btn_13.Size = New System.Drawing.Size(84, 26)
        Me.Btn_13.TabIndex = 31
        Me.Btn_13.Text = "设置"
        Me.Btn_13.UseVisualStyleBackColor = True
        '
        'LblC_110
        '
        Me.LblC_110.AutoSize = True
        Me.LblC_110.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_110.Location = New System.Drawing.Point(11, 242)
        Me.LblC_110.Name = "LblC_110"
        Me.LblC_110.Size = New System.Drawing.Size(127, 16)
        Me.LblC_110.TabIndex = 29
        Me.LblC_110.Text = "出水压力传感器"
        Me.LblC_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_19
        '
        Me.LblC_19.AutoSize = True
        Me.LblC_19.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_19.Location = New System.Drawing.Point(11, 207)
        Me.LblC_19.Name = "LblC_19"
        Me.LblC_19.Size = New System.Drawing.Size(119, 16)
        Me.LblC_19.TabIndex = 29
        Me.LblC_19.Text = "可编程传感器6"
        Me.LblC_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_18
        '
        Me.LblC_18.AutoSize = True
        Me.LblC_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_18.Location = New System.Drawing.Point(25, 434)
        Me.LblC_18.Name = "LblC_18"
        Me.LblC_18.Size = New System.Drawing.Size(119, 16)
        Me.LblC_18.TabIndex = 29
        Me.LblC_18.Text = "可编程传感器5"
        Me.LblC_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblC_18.Visible = False
        '
        'LblC_17
        '
        Me.LblC_17.AutoSize = True
        Me.LblC_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_17.Location = New System.Drawing.Point(25, 399)
        Me.LblC_17.Name = "LblC_17"
        Me.LblC_17.Size = New System.Drawing.Size(119, 16)
        Me.LblC_17.TabIndex = 29
        Me.LblC_17.Text = "可编程传感器4"
        Me.LblC_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblC_17.Visible = False
        '
        'LblC_16
        '
        Me.LblC_16.AutoSize = True
        Me.LblC_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_16.Location = New System.Drawing.Point(25, 364)
        Me.LblC_16.Name = "LblC_16"
        Me.LblC_16.Size = New System.Drawing.Size(119, 16)
        Me.LblC_16.TabIndex = 29
        Me.LblC_16.Text = "可编程传感器3"
        Me.LblC_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblC_16.Visible = False
        '
        'LblC_15
        '
        Me.LblC_15.AutoSize = True
        Me.LblC_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_15.Location = New System.Drawing.Point(11, 170)
        Me.LblC_15.Name = "LblC_15"
        Me.LblC_15.Size = New System.Drawing.Size(119, 16)
        Me.LblC_15.TabIndex = 29
        Me.LblC_15.Text = "可编程传感器2"
        Me.LblC_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_14
        '
        Me.LblC_14.AutoSize = True
        Me.LblC_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_14.Location = New System.Drawing.Point(11, 135)
        Me.LblC_14.Name = "LblC_14"
        Me.LblC_14.Size = New System.Drawing.Size(119, 16)
        Me.LblC_14.TabIndex = 29
        Me.LblC_14.Text = "可编程传感器1"
        Me.LblC_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_13
        '
        Me.LblC_13.AutoSize = True
        Me.LblC_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_13.Location = New System.Drawing.Point(11, 100)
        Me.LblC_13.Name = "LblC_13"
        Me.LblC_13.Size = New System.Drawing.Size(93, 16)
        Me.LblC_13.TabIndex = 29
        Me.LblC_13.Text = "液位传感器"
        Me.LblC_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DecimalPlaces = 1
        Me.NumericUpDown12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown12.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown12, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown12.Location = New System.Drawing.Point(238, 63)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown12.TabIndex = 28
        Me.NumericUpDown12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown12.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_12
        '
        Me.Btn_12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_12.ForeColor = System.Drawing.Color.Black
        Me.Btn_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_12.Location = New System.Drawing.Point(316, 63)
        Me.Btn_12.Name = "Btn_12"
        Me.Btn_12.Size = New System.Drawing.Size(84, 26)
        Me.Btn_12.TabIndex = 27
        Me.Btn_12.Text = "设置"
        Me.Btn_12.UseVisualStyleBackColor = True
        '
        'LblC_12
        '
        Me.LblC_12.AutoSize = True
        Me.LblC_12.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_12.Location = New System.Drawing.Point(11, 65)
        Me.LblC_12.Name = "LblC_12"
        Me.LblC_12.Size = New System.Drawing.Size(93, 16)
        Me.LblC_12.TabIndex = 25
        Me.LblC_12.Text = "压力传感器"
        Me.LblC_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DecimalPlaces = 1
        Me.NumericUpDown11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown11.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown11, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown11.Location = New System.Drawing.Point(238, 28)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown11.TabIndex = 24
        Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown11.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_11
        '
        Me.Btn_11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_11.ForeColor = System.Drawing.Color.Black
        Me.Btn_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_11.Location = New System.Drawing.Point(316, 28)
        Me.Btn_11.Name = "Btn_11"
        Me.Btn_11.Size = New System.Drawing.Size(84, 26)
        Me.Btn_11.TabIndex = 23
        Me.Btn_11.Text = "设置"
        Me.Btn_11.UseVisualStyleBackColor = True
        '
        'LblC_11
        '
        Me.LblC_11.AutoSize = True
        Me.LblC_11.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_11.Location = New System.Drawing.Point(11, 30)
        Me.LblC_11.Name = "LblC_11"
        Me.LblC_11.Size = New System.Drawing.Size(93, 16)
        Me.LblC_11.TabIndex = 21
        Me.LblC_11.Text = "温度传感器"
        Me.LblC_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Btn_Init_2)
        Me.GroupBox2.Controls.Add(Me.Btn_All_2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox2.Controls.Add(Me.Btn_23)
        Me.GroupBox2.Controls.Add(Me.LblV_23)
        Me.GroupBox2.Controls.Add(Me.LblC_23)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox2.Controls.Add(Me.Btn_22)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox2.Controls.Add(Me.LblV_22)
        Me.GroupBox2.Controls.Add(Me.Btn_21)
        Me.GroupBox2.Controls.Add(Me.LblC_22)
        Me.GroupBox2.Controls.Add(Me.LblV_21)
        Me.GroupBox2.Controls.Add(Me.LblC_21)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(442, 427)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(375, 116)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "电池电压系数"
        '
        'Btn_Init_2
        '
        Me.Btn_Init_2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Init_2.ForeColor = System.Drawing.Color.Black
        Me.Btn_Init_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Init_2.Location = New System.Drawing.Point(136, 78)
        Me.Btn_Init_2.Name = "Btn_Init_2"
        Me.Btn_Init_2.Size = New System.Drawing.Size(106, 26)
        Me.Btn_Init_2.TabIndex = 30
        Me.Btn_Init_2.Text = "默认值"
        Me.Btn_Init_2.UseVisualStyleBackColor = True
        '
        'Btn_All_2
        '
        Me.Btn_All_2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_All_2.ForeColor = System.Drawing.Color.Black
        Me.Btn_All_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_All_2.Location = New System.Drawing.Point(257, 78)
        Me.Btn_All_2.Name = "Btn_All_2"
        Me.Btn_All_2.Size = New System.Drawing.Size(106, 26)
        Me.Btn_All_2.TabIndex = 29
        Me.Btn_All_2.Text = "设置全部"
        Me.Btn_All_2.UseVisualStyleBackColor = True
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.DecimalPlaces = 1
        Me.NumericUpDown23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown23.Location = New System.Drawing.Point(192, 30)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown23.TabIndex = 28
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown23.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        '
        'Btn_23
        '
        Me.Btn_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_23.ForeColor = System.Drawing.Color.Black
        Me.Btn_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_23.Location = New System.Drawing.Point(279, 30)
        Me.Btn_23.Name = "Btn_23"
        Me.Btn_23.Size = New System.Drawing.Size(84, 26)
        Me.Btn_23.TabIndex = 27
        Me.Btn_23.Text = "设置"
        Me.Btn_23.UseVisualStyleBackColor = True
        '
        'LblV_23
        '
        Me.LblV_23.AutoSize = True
        Me.LblV_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_23.ForeColor = System.Drawing.Color.Purple
        Me.LblV_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_23.Location = New System.Drawing.Point(124, 32)
        Me.LblV_23.Name = "LblV_23"
        Me.LblV_23.Size = New System.Drawing.Size(17, 16)
        Me.LblV_23.TabIndex = 26
        Me.LblV_23.Text = "0"
        Me.LblV_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_23
        '
        Me.LblC_23.AutoSize = True
        Me.LblC_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_23.Location = New System.Drawing.Point(14, 32)
        Me.LblC_23.Name = "LblC_23"
        Me.LblC_23.Size = New System.Drawing.Size(60, 16)
        Me.LblC_23.TabIndex = 25
        Me.LblC_23.Text = "D+电压"
        Me.LblC_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.DecimalPlaces = 1
        Me.NumericUpDown22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(192, 158)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown22.TabIndex = 24
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown22.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        Me.NumericUpDown22.Visible = False
        '
        'Btn_22
        '
        Me.Btn_22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_22.ForeColor = System.Drawing.Color.Black
        Me.Btn_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_22.Location = New System.Drawing.Point(279, 158)
        Me.Btn_22.Name = "Btn_22"
        Me.Btn_22.Size = New System.Drawing.Size(84, 26)
        Me.Btn_22.TabIndex = 23
        Me.Btn_22.Text = "设置"
        Me.Btn_22.UseVisualStyleBackColor = True
        Me.Btn_22.Visible = False
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(192, 123)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown21.TabIndex = 24
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown21.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        Me.NumericUpDown21.Visible = False
        '
        'LblV_22
        '
        Me.LblV_22.AutoSize = True
        Me.LblV_22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_22.ForeColor = System.Drawing.Color.Purple
        Me.LblV_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_22.Location = New System.Drawing.Point(124, 160)
        Me.LblV_22.Name = "LblV_22"
        Me.LblV_22.Size = New System.Drawing.Size(17, 16)
        Me.LblV_22.TabIndex = 22
        Me.LblV_22.Text = "0"
        Me.LblV_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblV_22.Visible = False
        '
        'Btn_21
        '
        Me.Btn_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_21.ForeColor = System.Drawing.Color.Black
        Me.Btn_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_21.Location = New System.Drawing.Point(279, 123)
        Me.Btn_21.Name = "Btn_21"
        Me.Btn_21.Size = New System.Drawing.Size(84, 26)
        Me.Btn_21.TabIndex = 23
        Me.Btn_21.Text = "设置"
        Me.Btn_21.UseVisualStyleBackColor = True
        Me.Btn_21.Visible = False
        '
        'LblC_22
        '
        Me.LblC_22.AutoSize = True
        Me.LblC_22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_22.Location = New System.Drawing.Point(14, 160)
        Me.LblC_22.Name = "LblC_22"
        Me.LblC_22.Size = New System.Drawing.Size(85, 16)
        Me.LblC_22.TabIndex = 21
        Me.LblC_22.Text = "电池2电压"
        Me.LblC_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblC_22.Visible = False
        '
        'LblV_21
        '
        Me.LblV_21.AutoSize = True
        Me.LblV_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_21.ForeColor = System.Drawing.Color.Purple
        Me.LblV_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_21.Location = New System.Drawing.Point(124, 125)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.Size = New System.Drawing.Size(17, 16)
        Me.LblV_21.TabIndex = 22
        Me.LblV_21.Text = "0"
        Me.LblV_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblV_21.Visible = False
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_21.Location = New System.Drawing.Point(14, 125)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Size = New System.Drawing.Size(85, 16)
        Me.LblC_21.TabIndex = 21
        Me.LblC_21.Text = "电池1电压"
        Me.LblC_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblC_21.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        '
        'Frm_Calibrate_FPC915
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(846, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Calibrate_FPC915"
        Me.Text = "Frm_Calibrate_915"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
