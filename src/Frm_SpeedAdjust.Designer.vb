<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_SpeedAdjust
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

    '注意: 下面的过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Lbl_16 = New System.Windows.Forms.Label
        Me.Lbl_15 = New System.Windows.Forms.Label
        Me.Lbl_14 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Lbl_6 = New System.Windows.Forms.Label
        Me.Lbl_5 = New System.Windows.Forms.Label
        Me.Lbl_4 = New System.Windows.Forms.Label
        Me.Lbl_3 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.EditConfig_16 = New NorleNix.EditConfig_
        Me.EditConfig_15 = New NorleNix.EditConfig_
        Me.EditConfig_14 = New NorleNix.EditConfig_
        Me.EditConfig_3 = New NorleNix.EditConfig_
        Me.EditConfig_6 = New NorleNix.EditConfig_
        Me.EditConfig_5 = New NorleNix.EditConfig_
        Me.EditConfig_4 = New NorleNix.EditConfig_
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(828, 524)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Lbl_16)
        Me.GroupBox2.Controls.Add(Me.Lbl_15)
        Me.GroupBox2.Controls.Add(Me.Lbl_14)
        Me.GroupBox2.Controls.Add(Me.EditConfig_16)
        Me.GroupBox2.Controls.Add(Me.Button16)
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button14)
        Me.GroupBox2.Controls.Add(Me.EditConfig_15)
        Me.GroupBox2.Controls.Add(Me.EditConfig_14)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 347)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(815, 153)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "调速控制(继电器)"
        '
        'Lbl_16
        '
        Me.Lbl_16.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_16.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_16.Location = New System.Drawing.Point(726, 109)
        Me.Lbl_16.Name = "Lbl_16"
        Me.Lbl_16.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_16.TabIndex = 7
        Me.Lbl_16.Text = "- - -"
        Me.Lbl_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_15
        '
        Me.Lbl_15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_15.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_15.Location = New System.Drawing.Point(727, 74)
        Me.Lbl_15.Name = "Lbl_15"
        Me.Lbl_15.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_15.TabIndex = 7
        Me.Lbl_15.Text = "- - -"
        Me.Lbl_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_14
        '
        Me.Lbl_14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_14.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_14.Location = New System.Drawing.Point(726, 40)
        Me.Lbl_14.Name = "Lbl_14"
        Me.Lbl_14.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_14.TabIndex = 7
        Me.Lbl_14.Text = "- - -"
        Me.Lbl_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(650, 102)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(73, 28)
        Me.Button16.TabIndex = 6
        Me.Button16.Text = "Set"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(650, 67)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(73, 28)
        Me.Button15.TabIndex = 6
        Me.Button15.Text = "Set"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(650, 33)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(73, 28)
        Me.Button14.TabIndex = 6
        Me.Button14.Text = "Set"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Lbl_6)
        Me.GroupBox3.Controls.Add(Me.Lbl_5)
        Me.GroupBox3.Controls.Add(Me.Lbl_4)
        Me.GroupBox3.Controls.Add(Me.Lbl_3)
        Me.GroupBox3.Controls.Add(Me.EditConfig_3)
        Me.GroupBox3.Controls.Add(Me.EditConfig_6)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.EditConfig_5)
        Me.GroupBox3.Controls.Add(Me.EditConfig_4)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(6, 150)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(815, 178)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "调速控制(继电器)"
        '
        'Lbl_6
        '
        Me.Lbl_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_6.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_6.Location = New System.Drawing.Point(726, 135)
        Me.Lbl_6.Name = "Lbl_6"
        Me.Lbl_6.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_6.TabIndex = 7
        Me.Lbl_6.Text = "- - -"
        Me.Lbl_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_5
        '
        Me.Lbl_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_5.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_5.Location = New System.Drawing.Point(727, 100)
        Me.Lbl_5.Name = "Lbl_5"
        Me.Lbl_5.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_5.TabIndex = 7
        Me.Lbl_5.Text = "- - -"
        Me.Lbl_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_4
        '
        Me.Lbl_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_4.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_4.Location = New System.Drawing.Point(726, 66)
        Me.Lbl_4.Name = "Lbl_4"
        Me.Lbl_4.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_4.TabIndex = 7
        Me.Lbl_4.Text = "- - -"
        Me.Lbl_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_3
        '
        Me.Lbl_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_3.ForeColor = System.Drawing.Color.Purple
        Me.Lbl_3.Location = New System.Drawing.Point(727, 32)
        Me.Lbl_3.Name = "Lbl_3"
        Me.Lbl_3.Size = New System.Drawing.Size(83, 15)
        Me.Lbl_3.TabIndex = 7
        Me.Lbl_3.Text = "- - -"
        Me.Lbl_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(650, 128)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(73, 28)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Set"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(650, 93)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(73, 28)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Set"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(650, 59)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(73, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Set"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(650, 25)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(73, 28)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Set"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(809, 130)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "调速器类型"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(29, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 14)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "调速稳定对象"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(29, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 14)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "调速接口类型"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(170, 65)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox2.TabIndex = 10
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(170, 25)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox1.TabIndex = 10
        '
        'Timer1
        '
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Location = New System.Drawing.Point(32, 100)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(131, 18)
        Me.CheckBox4.TabIndex = 11
        Me.CheckBox4.Text = "继电器怠速稳速 "
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'EditConfig_16
        '
        Me.EditConfig_16.CName = "不工作区"
        Me.EditConfig_16.CNTScale = CType(10, Long)
        Me.EditConfig_16.CNumIncrement = 0.1
        Me.EditConfig_16.CNumMax = 100
        Me.EditConfig_16.CNumMin = 0
        Me.EditConfig_16.CNumPoint = 1.0R
        Me.EditConfig_16.CNumRightMove = CType(-20, Long)
        Me.EditConfig_16.CRange = "(0-100.0)%"
        Me.EditConfig_16.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_16.CTrackMax = 1000
        Me.EditConfig_16.CTrackMin = 0
        Me.EditConfig_16.CUnit = "%"
        Me.EditConfig_16.CValue = CType(0, Long)
        Me.EditConfig_16.CView = "CView"
        Me.EditConfig_16.CViewStyle = NorleNix.EditConfig_.CVType.正常显示
        Me.EditConfig_16.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_16.Location = New System.Drawing.Point(8, 101)
        Me.EditConfig_16.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_16.Name = "EditConfig_16"
        Me.EditConfig_16.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_16.TabIndex = 0
        '
        'EditConfig_15
        '
        Me.EditConfig_15.CName = "稳定度"
        Me.EditConfig_15.CNTScale = CType(1, Long)
        Me.EditConfig_15.CNumIncrement = 1
        Me.EditConfig_15.CNumMax = 1000
        Me.EditConfig_15.CNumMin = 0
        Me.EditConfig_15.CNumPoint = 0.0R
        Me.EditConfig_15.CNumRightMove = CType(-20, Long)
        Me.EditConfig_15.CRange = "(0-1000)"
        Me.EditConfig_15.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_15.CTrackMax = 1000
        Me.EditConfig_15.CTrackMin = 0
        Me.EditConfig_15.CUnit = ""
        Me.EditConfig_15.CValue = CType(0, Long)
        Me.EditConfig_15.CView = "CView"
        Me.EditConfig_15.CViewStyle = NorleNix.EditConfig_.CVType.正常显示
        Me.EditConfig_15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_15.Location = New System.Drawing.Point(8, 67)
        Me.EditConfig_15.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_15.Name = "EditConfig_15"
        Me.EditConfig_15.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_15.TabIndex = 0
        '
        'EditConfig_14
        '
        Me.EditConfig_14.CName = "增益"
        Me.EditConfig_14.CNTScale = CType(1, Long)
        Me.EditConfig_14.CNumIncrement = 1
        Me.EditConfig_14.CNumMax = 1000
        Me.EditConfig_14.CNumMin = 0
        Me.EditConfig_14.CNumPoint = 0.0R
        Me.EditConfig_14.CNumRightMove = CType(-20, Long)
        Me.EditConfig_14.CRange = "(0-1000)"
        Me.EditConfig_14.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_14.CTrackMax = 1000
        Me.EditConfig_14.CTrackMin = 0
        Me.EditConfig_14.CUnit = ""
        Me.EditConfig_14.CValue = CType(0, Long)
        Me.EditConfig_14.CView = "CView"
        Me.EditConfig_14.CViewStyle = NorleNix.EditConfig_.CVType.正常显示
        Me.EditConfig_14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_14.Location = New System.Drawing.Point(8, 33)
        Me.EditConfig_14.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_14.Name = "EditConfig_14"
        Me.EditConfig_14.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_14.TabIndex = 0
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "响应"
        Me.EditConfig_3.CNTScale = CType(100, Long)
        Me.EditConfig_3.CNumIncrement = 1
        Me.EditConfig_3.CNumMax = 4
        Me.EditConfig_3.CNumMin = 0.25
        Me.EditConfig_3.CNumPoint = 2.0R
        Me.EditConfig_3.CNumRightMove = CType(-20, Long)
        Me.EditConfig_3.CRange = "(0.25-4.00)"
        Me.EditConfig_3.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_3.CTrackMax = 400
        Me.EditConfig_3.CTrackMin = 25
        Me.EditConfig_3.CUnit = ""
        Me.EditConfig_3.CValue = CType(25, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = NorleNix.EditConfig_.CVType.正常显示
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(8, 25)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_3.TabIndex = 0
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "不工作区"
        Me.EditConfig_6.CNTScale = CType(10, Long)
        Me.EditConfig_6.CNumIncrement = 1
        Me.EditConfig_6.CNumMax = 10
        Me.EditConfig_6.CNumMin = 0
        Me.EditConfig_6.CNumPoint = 1.0R
        Me.EditConfig_6.CNumRightMove = CType(-20, Long)
        Me.EditConfig_6.CRange = "(0-10.0)%"
        Me.EditConfig_6.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_6.CTrackMax = 100
        Me.EditConfig_6.CTrackMin = 0
        Me.EditConfig_6.CUnit = "%"
        Me.EditConfig_6.CValue = CType(0, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = NorleNix.EditConfig_.CVType.正常显示
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(8, 127)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_6.TabIndex = 0
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "稳定度"
        Me.EditConfig_5.CNTScale = CType(100, Long)
        Me.EditConfig_5.CNumIncrement = 1
        Me.EditConfig_5.CNumMax = 1.6
        Me.EditConfig_5.CNumMin = 0.05
        Me.EditConfig_5.CNumPoint = 2.0R
        Me.EditConfig_5.CNumRightMove = CType(-20, Long)
        Me.EditConfig_5.CRange = "(0.05-1.60)s"
        Me.EditConfig_5.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_5.CTrackMax = 160
        Me.EditConfig_5.CTrackMin = 5
        Me.EditConfig_5.CUnit = "s"
        Me.EditConfig_5.CValue = CType(5, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = NorleNix.EditConfig_.CVType.正常显示
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(8, 93)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_5.TabIndex = 0
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "增益"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1
        Me.EditConfig_4.CNumMax = 100
        Me.EditConfig_4.CNumMin = 0
        Me.EditConfig_4.CNumPoint = 0.0R
        Me.EditConfig_4.CNumRightMove = CType(-20, Long)
        Me.EditConfig_4.CRange = "(0-100)%"
        Me.EditConfig_4.CRangeRightMove = CType(-25, Long)
        Me.EditConfig_4.CTrackMax = 100
        Me.EditConfig_4.CTrackMin = 0
        Me.EditConfig_4.CUnit = "%"
        Me.EditConfig_4.CValue = CType(0, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = NorleNix.EditConfig_.CVType.正常显示
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(8, 59)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(636, 29)
        Me.EditConfig_4.TabIndex = 0
        '
        'Frm_SpeedAdjust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 609)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_SpeedAdjust"
        Me.Text = "Frm_SpeedAdjust"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents EditConfig_3 As NorleNix.EditConfig_
    Friend WithEvents EditConfig_4 As NorleNix.EditConfig_
    Friend WithEvents EditConfig_6 As NorleNix.EditConfig_
    Friend WithEvents EditConfig_5 As NorleNix.EditConfig_
    Friend WithEvents Lbl_6 As System.Windows.Forms.Label
    Friend WithEvents Lbl_5 As System.Windows.Forms.Label
    Friend WithEvents Lbl_4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_3 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Lbl_16 As System.Windows.Forms.Label
    Friend WithEvents Lbl_15 As System.Windows.Forms.Label
    Friend WithEvents Lbl_14 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_16 As NorleNix.EditConfig_
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents EditConfig_15 As NorleNix.EditConfig_
    Friend WithEvents EditConfig_14 As NorleNix.EditConfig_
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
End Class
