<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FPC615_Frm_StateDelay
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.EditConfig_1 = New NorleNix.EditConfig_()
        Me.EditConfig_5 = New NorleNix.EditConfig_()
        Me.EditConfig_7 = New NorleNix.EditConfig_()
        Me.EditConfig_3 = New NorleNix.EditConfig_()
        Me.EditConfig_4 = New NorleNix.EditConfig_()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.EditConfig_8 = New NorleNix.EditConfig_()
        Me.EditConfig_13 = New NorleNix.EditConfig_()
        Me.EditConfig_12 = New NorleNix.EditConfig_()
        Me.EditConfig_11 = New NorleNix.EditConfig_()
        Me.EditConfig_9 = New NorleNix.EditConfig_()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EditConfig_2 = New NorleNix.EditConfig_()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(59, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(713, 481)
        Me.Panel1.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox2)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(704, 457)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5, 3, 3, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5, 3, 3, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(692, 184)
        Me.GroupBox1.TabIndex = 88
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "开机定时器"
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel2.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel2.Location = New System.Drawing.Point(5, 22)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Panel2.Size = New System.Drawing.Size(684, 157)
        Me.Panel2.TabIndex = 0
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoSize = True
        Me.FlowLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel2.Controls.Add(Me.EditConfig_1)
        Me.FlowLayoutPanel2.Controls.Add(Me.EditConfig_5)
        Me.FlowLayoutPanel2.Controls.Add(Me.EditConfig_7)
        Me.FlowLayoutPanel2.Controls.Add(Me.EditConfig_3)
        Me.FlowLayoutPanel2.Controls.Add(Me.EditConfig_4)
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Padding = New System.Windows.Forms.Padding(3, 0, 0, 3)
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(678, 148)
        Me.FlowLayoutPanel2.TabIndex = 1
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "开机延时"
        Me.EditConfig_1.CNTScale = CType(1, Long)
        Me.EditConfig_1.CNumIncrement = 1R
        Me.EditConfig_1.CNumMax = 3600R
        Me.EditConfig_1.CNumMin = 0R
        Me.EditConfig_1.CNumPoint = 0R
        Me.EditConfig_1.CNumRightMove = CType(10, Long)
        Me.EditConfig_1.CRange = "(0-3600)s"
        Me.EditConfig_1.CRangeRightMove = CType(0, Long)
        Me.EditConfig_1.CTrackMax = 3600R
        Me.EditConfig_1.CTrackMin = 0R
        Me.EditConfig_1.CUnit = "s"
        Me.EditConfig_1.CValue = CType(0, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(3, 0)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_1.TabIndex = 7
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "安全运行时间"
        Me.EditConfig_5.CNTScale = CType(1, Long)
        Me.EditConfig_5.CNumIncrement = 1R
        Me.EditConfig_5.CNumMax = 3600R
        Me.EditConfig_5.CNumMin = 0R
        Me.EditConfig_5.CNumPoint = 0R
        Me.EditConfig_5.CNumRightMove = CType(10, Long)
        Me.EditConfig_5.CRange = "(0-3600)s"
        Me.EditConfig_5.CRangeRightMove = CType(0, Long)
        Me.EditConfig_5.CTrackMax = 3600R
        Me.EditConfig_5.CTrackMin = 0R
        Me.EditConfig_5.CUnit = "s"
        Me.EditConfig_5.CValue = CType(0, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(3, 29)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_5.TabIndex = 4
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "高速暖机时间"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1R
        Me.EditConfig_7.CNumMax = 3600R
        Me.EditConfig_7.CNumMin = 0R
        Me.EditConfig_7.CNumPoint = 0R
        Me.EditConfig_7.CNumRightMove = CType(10, Long)
        Me.EditConfig_7.CRange = "(0-3600)s"
        Me.EditConfig_7.CRangeRightMove = CType(0, Long)
        Me.EditConfig_7.CTrackMax = 3600R
        Me.EditConfig_7.CTrackMin = 0R
        Me.EditConfig_7.CUnit = "s"
        Me.EditConfig_7.CValue = CType(0, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(3, 58)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_7.TabIndex = 6
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "起动时间"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1R
        Me.EditConfig_3.CNumMax = 60R
        Me.EditConfig_3.CNumMin = 3R
        Me.EditConfig_3.CNumPoint = 0R
        Me.EditConfig_3.CNumRightMove = CType(10, Long)
        Me.EditConfig_3.CRange = "(3-60)s"
        Me.EditConfig_3.CRangeRightMove = CType(0, Long)
        Me.EditConfig_3.CTrackMax = 60R
        Me.EditConfig_3.CTrackMin = 3R
        Me.EditConfig_3.CUnit = "s"
        Me.EditConfig_3.CValue = CType(3, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(3, 87)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_3.TabIndex = 8
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "起动间隔时间"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1R
        Me.EditConfig_4.CNumMax = 60R
        Me.EditConfig_4.CNumMin = 3R
        Me.EditConfig_4.CNumPoint = 0R
        Me.EditConfig_4.CNumRightMove = CType(10, Long)
        Me.EditConfig_4.CRange = "(3-60)s"
        Me.EditConfig_4.CRangeRightMove = CType(0, Long)
        Me.EditConfig_4.CTrackMax = 60R
        Me.EditConfig_4.CTrackMin = 3R
        Me.EditConfig_4.CUnit = "s"
        Me.EditConfig_4.CValue = CType(3, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(3, 116)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_4.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSize = True
        Me.GroupBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel3)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(5, 195)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 3, 3, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 3, 3, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(692, 234)
        Me.GroupBox2.TabIndex = 88
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "停机定时器"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.AutoSize = True
        Me.FlowLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_8)
        Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_13)
        Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_12)
        Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_11)
        Me.FlowLayoutPanel3.Controls.Add(Me.EditConfig_9)
        Me.FlowLayoutPanel3.Controls.Add(Me.Panel4)
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(5, 22)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(681, 185)
        Me.FlowLayoutPanel3.TabIndex = 1
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "停机延时"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1R
        Me.EditConfig_8.CNumMax = 3600R
        Me.EditConfig_8.CNumMin = 0R
        Me.EditConfig_8.CNumPoint = 0R
        Me.EditConfig_8.CNumRightMove = CType(10, Long)
        Me.EditConfig_8.CRange = "(0-3600)s"
        Me.EditConfig_8.CRangeRightMove = CType(0, Long)
        Me.EditConfig_8.CTrackMax = 3600R
        Me.EditConfig_8.CTrackMin = 0R
        Me.EditConfig_8.CUnit = "s"
        Me.EditConfig_8.CValue = CType(0, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(0, 0)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_8.TabIndex = 11
        '
        'EditConfig_13
        '
        Me.EditConfig_13.CName = "停稳后时间"
        Me.EditConfig_13.CNTScale = CType(1, Long)
        Me.EditConfig_13.CNumIncrement = 1R
        Me.EditConfig_13.CNumMax = 3600R
        Me.EditConfig_13.CNumMin = 0R
        Me.EditConfig_13.CNumPoint = 0R
        Me.EditConfig_13.CNumRightMove = CType(10, Long)
        Me.EditConfig_13.CRange = "(0-3600)s"
        Me.EditConfig_13.CRangeRightMove = CType(0, Long)
        Me.EditConfig_13.CTrackMax = 3600R
        Me.EditConfig_13.CTrackMin = 0R
        Me.EditConfig_13.CUnit = "s"
        Me.EditConfig_13.CValue = CType(0, Long)
        Me.EditConfig_13.CView = "CView"
        Me.EditConfig_13.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_13.Location = New System.Drawing.Point(0, 29)
        Me.EditConfig_13.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_13.Name = "EditConfig_13"
        Me.EditConfig_13.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_13.TabIndex = 10
        '
        'EditConfig_12
        '
        Me.EditConfig_12.CName = "等待停稳时间"
        Me.EditConfig_12.CNTScale = CType(1, Long)
        Me.EditConfig_12.CNumIncrement = 1R
        Me.EditConfig_12.CNumMax = 3600R
        Me.EditConfig_12.CNumMin = 0R
        Me.EditConfig_12.CNumPoint = 0R
        Me.EditConfig_12.CNumRightMove = CType(10, Long)
        Me.EditConfig_12.CRange = "(0-3600)s"
        Me.EditConfig_12.CRangeRightMove = CType(0, Long)
        Me.EditConfig_12.CTrackMax = 3600R
        Me.EditConfig_12.CTrackMin = 0R
        Me.EditConfig_12.CUnit = "s"
        Me.EditConfig_12.CValue = CType(0, Long)
        Me.EditConfig_12.CView = "CView"
        Me.EditConfig_12.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_12.Location = New System.Drawing.Point(0, 58)
        Me.EditConfig_12.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_12.Name = "EditConfig_12"
        Me.EditConfig_12.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_12.TabIndex = 2
        '
        'EditConfig_11
        '
        Me.EditConfig_11.CName = "得电停机时间"
        Me.EditConfig_11.CNTScale = CType(1, Long)
        Me.EditConfig_11.CNumIncrement = 1R
        Me.EditConfig_11.CNumMax = 3600R
        Me.EditConfig_11.CNumMin = 0R
        Me.EditConfig_11.CNumPoint = 0R
        Me.EditConfig_11.CNumRightMove = CType(10, Long)
        Me.EditConfig_11.CRange = "(0-3600)s"
        Me.EditConfig_11.CRangeRightMove = CType(0, Long)
        Me.EditConfig_11.CTrackMax = 3600R
        Me.EditConfig_11.CTrackMin = 0R
        Me.EditConfig_11.CUnit = "s"
        Me.EditConfig_11.CValue = CType(0, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_11.Location = New System.Drawing.Point(0, 87)
        Me.EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_11.Name = "EditConfig_11"
        Me.EditConfig_11.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_11.TabIndex = 3
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "高速散热时间"
        Me.EditConfig_9.CNTScale = CType(1, Long)
        Me.EditConfig_9.CNumIncrement = 1R
        Me.EditConfig_9.CNumMax = 3600R
        Me.EditConfig_9.CNumMin = 0R
        Me.EditConfig_9.CNumPoint = 0R
        Me.EditConfig_9.CNumRightMove = CType(10, Long)
        Me.EditConfig_9.CRange = "(0-3600)s"
        Me.EditConfig_9.CRangeRightMove = CType(0, Long)
        Me.EditConfig_9.CTrackMax = 3600R
        Me.EditConfig_9.CTrackMin = 0R
        Me.EditConfig_9.CUnit = "s"
        Me.EditConfig_9.CValue = CType(0, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(0, 116)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_9.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.EditConfig_2)
        Me.Panel4.Location = New System.Drawing.Point(3, 148)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(675, 34)
        Me.Panel4.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, -2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 35)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "得电脉冲停机输出时间"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = ""
        Me.EditConfig_2.CNTScale = CType(1, Long)
        Me.EditConfig_2.CNumIncrement = 1R
        Me.EditConfig_2.CNumMax = 3600R
        Me.EditConfig_2.CNumMin = 0R
        Me.EditConfig_2.CNumPoint = 0R
        Me.EditConfig_2.CNumRightMove = CType(10, Long)
        Me.EditConfig_2.CRange = "(0-3600)s"
        Me.EditConfig_2.CRangeRightMove = CType(0, Long)
        Me.EditConfig_2.CTrackMax = 3600R
        Me.EditConfig_2.CTrackMin = 0R
        Me.EditConfig_2.CUnit = "s"
        Me.EditConfig_2.CValue = CType(0, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = NorleNix.EditConfig_.CVType.显示时间
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(-3, 0)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(675, 29)
        Me.EditConfig_2.TabIndex = 10
        '
        'Panel3
        '
        Me.Panel3.AutoSize = True
        Me.Panel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel3.Location = New System.Drawing.Point(5, 22)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Panel3.Size = New System.Drawing.Size(684, 207)
        Me.Panel3.TabIndex = 0
        '
        'FPC615_Frm_StateDelay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 626)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FPC615_Frm_StateDelay"
        Me.Text = "Frm_StateDelay"
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_7 As EditConfig_
    Friend WithEvents EditConfig_5 As EditConfig_
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_9 As EditConfig_
    Friend WithEvents EditConfig_11 As EditConfig_
    Friend WithEvents EditConfig_12 As EditConfig_
    Friend WithEvents EditConfig_13 As EditConfig_
    Friend WithEvents EditConfig_4 As EditConfig_
    Friend WithEvents EditConfig_3 As EditConfig_
    Friend WithEvents EditConfig_1 As EditConfig_
    Friend WithEvents EditConfig_8 As EditConfig_
    Friend WithEvents EditConfig_2 As EditConfig_
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
End Class
