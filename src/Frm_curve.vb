Imports NorleNix.Mod_ComProtocol
''' <summary>
''' Curve dialog of Frm_Sensor_Pipe; Frm_curveAIN8 and FPC615_Frm_curve are the same dialog for
''' their pages. The caller sets Curve_Caption, Curve_Type, Curve_CommBox and PressureUnit first.
''' The points are the sensor's own entries 曲线X1..X8 and 曲线Y1..Y8 (IndataValue), so Save and
''' Write carry them; DisCurve holds them while the dialog is open.
''' </summary>
Public Class Frm_curve
    Protected Group As Integer = BigConfig.传感器设置
    Protected FirstX As Integer
    Dim MPa As Boolean

    ''' <summary>
    ''' 可编程传感器页: frmInfo 1-4 是传感器4-7.
    ''' </summary>
    Protected Overridable Sub InitEntries()
        FirstX = [Enum].Parse(GetType(Config_Sensor), "传感器" & Val(CType(fr.Tag, NodeTagInfo).frmInfo) + 3 & "曲线X1")
    End Sub

    Private Sub Frm_curve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Curve_Caption
        InitEntries()
        ' Pressure curves follow the caller's unit: kPa shows the raw value, MPa shows it / 10,
        ' as Frm_Sensor_Pipe shows its MPa values.
        If Curve_Type = CurveType.油压曲线 Or Curve_Type = CurveType.水压曲线 Then
            MPa = PressureUnit = Pressure_Unit.MPa
            ColumnY.HeaderText = "Y(" & IIf(MPa, "MPa", "kPa") & ")"
        End If
        ReDim DisCurve.Points(7)
        With ContrConfig.RWConfigList(Group)
            For i As Integer = 0 To 7
                DisCurve.Points(i) = New Point(.ConfigList(FirstX + i).IndataValue, .ConfigList(FirstX + 8 + i).IndataValue)
                DataGridView1.Rows.Add(DisCurve.Points(i).X, IIf(MPa, Format(DisCurve.Points(i).Y / 10, "0.0"), DisCurve.Points(i).Y))
            Next
        End With
        For Each s As Object In Curve_CommBox.Items
            ComboBox1.Items.Add(s)
        Next
        ComboBox1.SelectedIndex = Curve_CommBox.SelectedIndex
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' 曲线0没有可编辑的曲线
        DataGridView1.Enabled = ComboBox1.SelectedIndex > 0
        PictureBox1.Invalidate()
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1.Rows(e.RowIndex)
            DisCurve.Points(e.RowIndex) = New Point(Val(.Cells(0).Value), IIf(MPa, Math.Round(Val(.Cells(1).Value) * 10), Val(.Cells(1).Value)))
        End With
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' OK stores the points in the sensor's entries (not for curve 0) and hands the choice back
    ''' to the caller's ComboBox.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView1.EndEdit()
        If ComboBox1.SelectedIndex > 0 Then
            With ContrConfig.RWConfigList(Group)
                For i As Integer = 0 To 7
                    .ConfigList(FirstX + i).IndataValue = DisCurve.Points(i).X
                    .ConfigList(FirstX + 8 + i).IndataValue = DisCurve.Points(i).Y
                Next
            End With
        End If
        Curve_CommBox.SelectedIndex = ComboBox1.SelectedIndex
    End Sub

    ''' <summary>
    ''' The line through the points, scaled to the largest X and Y.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If ComboBox1.SelectedIndex <= 0 Then Exit Sub
        Dim w As Integer = PictureBox1.Width - 20, h As Integer = PictureBox1.Height - 20
        Dim maxX As Integer = 1, maxY As Integer = 1
        Dim pts(7) As PointF
        For Each p As Point In DisCurve.Points
            maxX = Math.Max(maxX, p.X)
            maxY = Math.Max(maxY, p.Y)
        Next
        For i As Integer = 0 To 7
            pts(i) = New PointF(10 + DisCurve.Points(i).X * w / maxX, 10 + h - DisCurve.Points(i).Y * h / maxY)
        Next
        e.Graphics.DrawLine(Pens.Gray, 10, 10, 10, 10 + h)
        e.Graphics.DrawLine(Pens.Gray, 10, 10 + h, 10 + w, 10 + h)
        e.Graphics.DrawLines(Pens.Blue, pts)
    End Sub
End Class
