<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_MonitorAIN8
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LblV_2 = New System.Windows.Forms.Label
        Me.LblC_8 = New System.Windows.Forms.Label
        Me.LblC_7 = New System.Windows.Forms.Label
        Me.LblC_6 = New System.Windows.Forms.Label
        Me.LblC_5 = New System.Windows.Forms.Label
        Me.LblC_4 = New System.Windows.Forms.Label
        Me.LblC_3 = New System.Windows.Forms.Label
        Me.LblC_2 = New System.Windows.Forms.Label
        Me.LblV_1 = New System.Windows.Forms.Label
        Me.LblC_1 = New System.Windows.Forms.Label
        Me.LblV_3 = New System.Windows.Forms.Label
        Me.LblV_4 = New System.Windows.Forms.Label
        Me.LblV_5 = New System.Windows.Forms.Label
        Me.LblV_6 = New System.Windows.Forms.Label
        Me.LblV_7 = New System.Windows.Forms.Label
        Me.LblV_8 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(672, 627)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.LblV_8)
        Me.GroupBox1.Controls.Add(Me.LblV_7)
        Me.GroupBox1.Controls.Add(Me.LblV_6)
        Me.GroupBox1.Controls.Add(Me.LblV_5)
        Me.GroupBox1.Controls.Add(Me.LblV_4)
        Me.GroupBox1.Controls.Add(Me.LblV_3)
        Me.GroupBox1.Controls.Add(Me.LblV_2)
        Me.GroupBox1.Controls.Add(Me.LblC_8)
        Me.GroupBox1.Controls.Add(Me.LblC_7)
        Me.GroupBox1.Controls.Add(Me.LblC_6)
        Me.GroupBox1.Controls.Add(Me.LblC_5)
        Me.GroupBox1.Controls.Add(Me.LblC_4)
        Me.GroupBox1.Controls.Add(Me.LblC_3)
        Me.GroupBox1.Controls.Add(Me.LblC_2)
        Me.GroupBox1.Controls.Add(Me.LblV_1)
        Me.GroupBox1.Controls.Add(Me.LblC_1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(73, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(533, 473)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "AIN8"
        '
        'LblV_2
        '
        Me.LblV_2.AutoSize = True
        Me.LblV_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_2.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_2.Location = New System.Drawing.Point(260, 77)
        Me.LblV_2.Name = "LblV_2"
        Me.LblV_2.Size = New System.Drawing.Size(32, 19)
        Me.LblV_2.TabIndex = 11
        Me.LblV_2.Text = "- - -"
        Me.LblV_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_8
        '
        Me.LblC_8.AutoSize = True
        Me.LblC_8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_8.ForeColor = System.Drawing.Color.Black
        Me.LblC_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_8.Location = New System.Drawing.Point(45, 328)
        Me.LblC_8.Name = "LblC_8"
        Me.LblC_8.Size = New System.Drawing.Size(98, 14)
        Me.LblC_8.TabIndex = 10
        Me.LblC_8.Text = "可编程传感器1"
        '
        'LblC_7
        '
        Me.LblC_7.AutoSize = True
        Me.LblC_7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_7.ForeColor = System.Drawing.Color.Black
        Me.LblC_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_7.Location = New System.Drawing.Point(45, 287)
        Me.LblC_7.Name = "LblC_7"
        Me.LblC_7.Size = New System.Drawing.Size(98, 14)
        Me.LblC_7.TabIndex = 9
        Me.LblC_7.Text = "可编程传感器1"
        '
        'LblC_6
        '
        Me.LblC_6.AutoSize = True
        Me.LblC_6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_6.ForeColor = System.Drawing.Color.Black
        Me.LblC_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_6.Location = New System.Drawing.Point(45, 246)
        Me.LblC_6.Name = "LblC_6"
        Me.LblC_6.Size = New System.Drawing.Size(98, 14)
        Me.LblC_6.TabIndex = 8
        Me.LblC_6.Text = "可编程传感器1"
        '
        'LblC_5
        '
        Me.LblC_5.AutoSize = True
        Me.LblC_5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_5.ForeColor = System.Drawing.Color.Black
        Me.LblC_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_5.Location = New System.Drawing.Point(45, 205)
        Me.LblC_5.Name = "LblC_5"
        Me.LblC_5.Size = New System.Drawing.Size(98, 14)
        Me.LblC_5.TabIndex = 7
        Me.LblC_5.Text = "可编程传感器1"
        '
        'LblC_4
        '
        Me.LblC_4.AutoSize = True
        Me.LblC_4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_4.ForeColor = System.Drawing.Color.Black
        Me.LblC_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_4.Location = New System.Drawing.Point(45, 164)
        Me.LblC_4.Name = "LblC_4"
        Me.LblC_4.Size = New System.Drawing.Size(98, 14)
        Me.LblC_4.TabIndex = 6
        Me.LblC_4.Text = "可编程传感器1"
        '
        'LblC_3
        '
        Me.LblC_3.AutoSize = True
        Me.LblC_3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_3.ForeColor = System.Drawing.Color.Black
        Me.LblC_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_3.Location = New System.Drawing.Point(45, 123)
        Me.LblC_3.Name = "LblC_3"
        Me.LblC_3.Size = New System.Drawing.Size(98, 14)
        Me.LblC_3.TabIndex = 5
        Me.LblC_3.Text = "可编程传感器1"
        '
        'LblC_2
        '
        Me.LblC_2.AutoSize = True
        Me.LblC_2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_2.ForeColor = System.Drawing.Color.Black
        Me.LblC_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_2.Location = New System.Drawing.Point(45, 82)
        Me.LblC_2.Name = "LblC_2"
        Me.LblC_2.Size = New System.Drawing.Size(98, 14)
        Me.LblC_2.TabIndex = 4
        Me.LblC_2.Text = "可编程传感器1"
        '
        'LblV_1
        '
        Me.LblV_1.AutoSize = True
        Me.LblV_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1.Location = New System.Drawing.Point(260, 36)
        Me.LblV_1.Name = "LblV_1"
        Me.LblV_1.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1.TabIndex = 3
        Me.LblV_1.Text = "- - -"
        Me.LblV_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_1
        '
        Me.LblC_1.AutoSize = True
        Me.LblC_1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1.ForeColor = System.Drawing.Color.Black
        Me.LblC_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1.Location = New System.Drawing.Point(45, 41)
        Me.LblC_1.Name = "LblC_1"
        Me.LblC_1.Size = New System.Drawing.Size(98, 14)
        Me.LblC_1.TabIndex = 2
        Me.LblC_1.Text = "可编程传感器1"
        '
        'LblV_3
        '
        Me.LblV_3.AutoSize = True
        Me.LblV_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_3.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_3.Location = New System.Drawing.Point(260, 118)
        Me.LblV_3.Name = "LblV_3"
        Me.LblV_3.Size = New System.Drawing.Size(32, 19)
        Me.LblV_3.TabIndex = 12
        Me.LblV_3.Text = "- - -"
        Me.LblV_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_4
        '
        Me.LblV_4.AutoSize = True
        Me.LblV_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_4.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_4.Location = New System.Drawing.Point(260, 161)
        Me.LblV_4.Name = "LblV_4"
        Me.LblV_4.Size = New System.Drawing.Size(32, 19)
        Me.LblV_4.TabIndex = 13
        Me.LblV_4.Text = "- - -"
        Me.LblV_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_5
        '
        Me.LblV_5.AutoSize = True
        Me.LblV_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_5.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_5.Location = New System.Drawing.Point(260, 202)
        Me.LblV_5.Name = "LblV_5"
        Me.LblV_5.Size = New System.Drawing.Size(32, 19)
        Me.LblV_5.TabIndex = 14
        Me.LblV_5.Text = "- - -"
        Me.LblV_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_6
        '
        Me.LblV_6.AutoSize = True
        Me.LblV_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_6.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_6.Location = New System.Drawing.Point(260, 241)
        Me.LblV_6.Name = "LblV_6"
        Me.LblV_6.Size = New System.Drawing.Size(32, 19)
        Me.LblV_6.TabIndex = 15
        Me.LblV_6.Text = "- - -"
        Me.LblV_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_7
        '
        Me.LblV_7.AutoSize = True
        Me.LblV_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_7.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_7.Location = New System.Drawing.Point(260, 284)
        Me.LblV_7.Name = "LblV_7"
        Me.LblV_7.Size = New System.Drawing.Size(32, 19)
        Me.LblV_7.TabIndex = 16
        Me.LblV_7.Text = "- - -"
        Me.LblV_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_8
        '
        Me.LblV_8.AutoSize = True
        Me.LblV_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_8.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_8.Location = New System.Drawing.Point(260, 323)
        Me.LblV_8.Name = "LblV_8"
        Me.LblV_8.Size = New System.Drawing.Size(32, 19)
        Me.LblV_8.TabIndex = 17
        Me.LblV_8.Text = "- - -"
        Me.LblV_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        '
        'Frm_MonitorAIN8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 627)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_MonitorAIN8"
        Me.Text = "Frm_MonitorAIN8"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_2 As System.Windows.Forms.Label
    Friend WithEvents LblC_8 As System.Windows.Forms.Label
    Friend WithEvents LblC_7 As System.Windows.Forms.Label
    Friend WithEvents LblC_6 As System.Windows.Forms.Label
    Friend WithEvents LblC_5 As System.Windows.Forms.Label
    Friend WithEvents LblC_4 As System.Windows.Forms.Label
    Friend WithEvents LblC_3 As System.Windows.Forms.Label
    Friend WithEvents LblC_2 As System.Windows.Forms.Label
    Friend WithEvents LblV_1 As System.Windows.Forms.Label
    Friend WithEvents LblC_1 As System.Windows.Forms.Label
    Friend WithEvents LblV_8 As System.Windows.Forms.Label
    Friend WithEvents LblV_7 As System.Windows.Forms.Label
    Friend WithEvents LblV_6 As System.Windows.Forms.Label
    Friend WithEvents LblV_5 As System.Windows.Forms.Label
    Friend WithEvents LblV_4 As System.Windows.Forms.Label
    Friend WithEvents LblV_3 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
