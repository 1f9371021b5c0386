<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PipePressCurve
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_PipePressCurve))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.TSBFirst = New System.Windows.Forms.ToolStripButton
        Me.TSBPrevious = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.TSBNext = New System.Windows.Forms.ToolStripButton
        Me.TSBLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.TSBTime = New System.Windows.Forms.ToolStripLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.AxTChart1 = New AxTeeChart.AxTChart
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.AxTChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSBFirst, Me.TSBPrevious, Me.ToolStripSeparator1, Me.TSBNext, Me.TSBLast, Me.ToolStripLabel1, Me.TSBTime})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1088, 25)
        Me.ToolStrip1.TabIndex = 11
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TSBFirst
        '
        Me.TSBFirst.AutoToolTip = False
        Me.TSBFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBFirst.Image = My.Resources.Resources.DataContainer_MoveFirstHS
        Me.TSBFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBFirst.Name = "TSBFirst"
        Me.TSBFirst.Size = New System.Drawing.Size(23, 22)
        Me.TSBFirst.Text = "ToolStripButton1"
        '
        'TSBPrevious
        '
        Me.TSBPrevious.AutoToolTip = False
        Me.TSBPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBPrevious.Image = My.Resources.Resources.DataContainer_MovePreviousHS
        Me.TSBPrevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBPrevious.Name = "TSBPrevious"
        Me.TSBPrevious.Size = New System.Drawing.Size(23, 22)
        Me.TSBPrevious.Text = "ToolStripButton2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'TSBNext
        '
        Me.TSBNext.AutoToolTip = False
        Me.TSBNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBNext.Image = My.Resources.Resources.DataContainer_MoveNextHS
        Me.TSBNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBNext.Name = "TSBNext"
        Me.TSBNext.Size = New System.Drawing.Size(23, 22)
        Me.TSBNext.Text = "ToolStripButton3"
        '
        'TSBLast
        '
        Me.TSBLast.AutoToolTip = False
        Me.TSBLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSBLast.Image = My.Resources.Resources.DataContainer_MoveLastHS
        Me.TSBLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSBLast.Name = "TSBLast"
        Me.TSBLast.Size = New System.Drawing.Size(23, 22)
        Me.TSBLast.Text = "ToolStripButton4"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.AutoSize = False
        Me.ToolStripLabel1.Enabled = False
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(99, 22)
        '
        'TSBTime
        '
        Me.TSBTime.Name = "TSBTime"
        Me.TSBTime.Size = New System.Drawing.Size(126, 22)
        Me.TSBTime.Text = "2015-02-06 12:59:00"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.AxTChart1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1088, 605)
        Me.Panel1.TabIndex = 12
        '
        'AxTChart1
        '
        Me.AxTChart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxTChart1.Enabled = True
        Me.AxTChart1.Location = New System.Drawing.Point(0, 0)
        Me.AxTChart1.Name = "AxTChart1"
        Me.AxTChart1.OcxState = CType(resources.GetObject("AxTChart1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTChart1.Size = New System.Drawing.Size(1088, 605)
        Me.AxTChart1.TabIndex = 13
        '
        'Frm_PipePressCurve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1088, 630)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Frm_PipePressCurve"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frm_PipePressCurve"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.AxTChart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TSBFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TSBNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSBLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AxTChart1 As AxTeeChart.AxTChart
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSBTime As System.Windows.Forms.ToolStripLabel
End Class
