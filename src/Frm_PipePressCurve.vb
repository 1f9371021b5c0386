''' <summary>
''' Plots pressure event records as one line series on a TeeChart, showing 20 points per page, with
''' toolbar buttons that scroll to the first, previous, next or last page. On load the form sets the
''' initial axis ranges and calls LoadCurve. LoadCurve copies and reverses the shared record array,
''' plots the values and jumps to the last page. It keeps the reversed copy in tempRecord so that a
''' click on the chart can map the clicked x position back to a record and show its time.
''' </summary>
Public Class Frm_PipePressCurve
    Dim isLoad As Boolean = False
    Dim tempRecord() As _PressEventRecord
    Private Sub Frm_PipePressCurve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = CType(fr, Frm_PipePressure).TSBCurve.Text & "-kPa"
        Me.TSBTime.Text = ""
        PageSize = 20
        MinY = 500
        MaxY = 0
        Me.AxTChart1.Axis.Left.SetMinMax(500, 1500)
        Me.AxTChart1.Axis.Bottom.SetMinMax(0, PageSize)
        Me.AxTChart1.Page.MaxPointsPerPage = PageSize
        isLoad = True
        LoadCurve()
    End Sub
    Private Sub LoadCurve()
        Me.AxTChart1.Series(0).Active = True
        Me.AxTChart1.Series(0).Clear()


        If PressEventRecord Is Nothing Then Exit Sub
        ''说明无曲线数据 

        If PressEventRecord.Length = 0 Then Exit Sub


        ' Working on a copy leaves PressEventRecord in its own order. After the reverse, the
        ' record at index i is plotted at x = i, which is what the mouse handler relies on.
        ReDim Me.tempRecord(PressEventRecord.Length - 1)
        PressEventRecord.CopyTo(Me.tempRecord, 0)

        Array.Reverse(Me.tempRecord)

        Dim xArray(Me.tempRecord.GetLength(0) - 1) As Integer
        Dim yArray(Me.tempRecord.GetLength(0) - 1) As String

        Me.AxTChart1.Series(0).Clear()
        For i As Integer = 0 To Me.tempRecord.GetLength(0) - 1
            xArray(i) = i
            yArray(i) = Me.tempRecord(i).EventData
            ' EventData is parsed with CDbl, so a non-numeric value raises an exception here. Only
            ' values from 500 to 1500 can move the bounds.
            If CDbl(yArray(i)) < MinY And CDbl(yArray(i)) >= 500 Then MinY = CInt(yArray(i))
            If CDbl(yArray(i)) > MaxY And CDbl(yArray(i)) <= 1500 Then MaxY = CInt(yArray(i))
        Next
        If MinY < 500 Then MinY = 500
        If MaxY < 1500 Then MaxY = 1500

        Me.AxTChart1.Series(0).AddArray(xArray.Length, yArray)
        ' The top is padded by 6 percent; for example, MaxY 1500 gives an axis maximum of 1590.
        Me.AxTChart1.Axis.Left.SetMinMax(MinY, MaxY * 1.06)
        ' Shows the newest page once the points are plotted.
        TSBLast_Click(Me, Nothing)
    End Sub

    Private Sub TSBText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 

    End Sub
    Private Sub TSBText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Lets only digits and backspace through.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Then
            e.Handled = False

        Else
            e.Handled = True

        End If
    End Sub
    Private Sub TSBFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBFirst.Click
        ' XScreenToValue(0) is the x value at the left edge. Scrolling back by that amount plus 3
        ' brings the start of the data into view.
        Me.AxTChart1.Axis.Bottom.Scroll(-Me.AxTChart1.Series(0).XScreenToValue(0) - 3, False)
    End Sub
    Dim MinY As Integer
    Dim MaxY As Integer
    Dim CurrentPage As Integer
    Dim PageSize As Integer
    Private Sub TSBPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBPrevious.Click
        ' If less than a full page lies to the left, it goes to the start rather than scrolling
        ' past it.
        If Me.AxTChart1.Series(0).XScreenToValue(0) < PageSize Then
            Me.AxTChart1.Axis.Bottom.Scroll(-Me.AxTChart1.Series(0).XScreenToValue(0) - 3, False)
        Else
            Me.AxTChart1.Axis.Bottom.Scroll(-PageSize, False)
        End If
    End Sub

    Private Sub TSBNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBNext.Click
        ' With 100 points and the left edge at 70, 70 > 60, so it scrolls by 100 - 70 - 20 = 10
        ' and the last point ends the view.
        If Me.AxTChart1.Series(0).XScreenToValue(0) > Me.AxTChart1.Series(0).XValues.Count - 2 * PageSize Then
            Me.AxTChart1.Axis.Bottom.Scroll(Me.AxTChart1.Series(0).XValues.Count - Me.AxTChart1.Series(0).XScreenToValue(0) - PageSize, False)
        Else
            Me.AxTChart1.Axis.Bottom.Scroll(PageSize, False)
        End If
    End Sub

    Private Sub TSBLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBLast.Click
        Me.AxTChart1.Axis.Bottom.Scroll(Me.AxTChart1.Series(0).XValues.Count - Me.AxTChart1.Series(0).XScreenToValue(0) - PageSize, False)
    End Sub


    Private Sub AxTChart1_OnMouseDown(ByVal sender As System.Object, ByVal e As AxTeeChart.ITChartEvents_OnMouseDownEvent) Handles AxTChart1.OnMouseDown
        ' Because the x values are 0 to n-1, the axis value at the click rounds to a record index.
        Dim PointIndex As Integer = CInt(Me.AxTChart1.Axis.Bottom.CalcPosPoint(e.x))
        If tempRecord Is Nothing Then Exit Sub
        If tempRecord.Length > 0 Then
            If PointIndex >= 0 And PointIndex < tempRecord.GetLength(0) Then
                Me.TSBTime.Text = tempRecord(PointIndex).EventTime
            End If
        End If
    End Sub
End Class
