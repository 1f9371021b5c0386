' Stand-in for the ActiveX chart AxTeeChart.AxTChart (a COM control that cannot be had here).
' Only what Frm_PipePressCurve calls: Axis.Left / Axis.Bottom, Page.MaxPointsPerPage, Series(0)
' and OnMouseDown. It draws series 0 as a line inside the axes' ranges.
Namespace AxTeeChart
    Public Class AxTChart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize
        Public Shadows Event OnMouseDown(ByVal sender As Object, ByVal e As ITChartEvents_OnMouseDownEvent)
        Public ReadOnly Axis As New TAxes(Me)
        Public ReadOnly Page As New TPage(Me)
        Dim SeriesArr() As TSeries = {New TSeries(Me)}
        '设计器写入的 OcxState, 此控件不用它
        Public Property OcxState As AxHost.State

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            BackColor = Color.White
        End Sub

        Public Function Series(ByVal SeriesIndex As Integer) As TSeries
            Return SeriesArr(SeriesIndex)
        End Function

        '绘图区 (留出坐标刻度的位置)
        Friend Function PlotRect() As Rectangle
            Return New Rectangle(60, 15, Math.Max(ClientSize.Width - 80, 1), Math.Max(ClientSize.Height - 45, 1))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = PlotRect()
            Dim i As Integer
            g.DrawRectangle(Pens.Gray, r)
            For i = 0 To 4
                g.DrawString(Format(Axis.Left.Minimum + (Axis.Left.Maximum - Axis.Left.Minimum) * i / 4, "0"), Font, Brushes.Black, 2, r.Bottom - r.Height * i / 4 - 6)
                g.DrawString(Format(Axis.Bottom.Minimum + (Axis.Bottom.Maximum - Axis.Bottom.Minimum) * i / 4, "0"), Font, Brushes.Black, r.Left + r.Width * i / 4 - 8, r.Bottom + 4)
            Next
            With SeriesArr(0)
                If Not .Active Or .XValues.Count < 2 Then Exit Sub
                Dim pts(.XValues.Count - 1) As PointF
                For i = 0 To .XValues.Count - 1
                    pts(i) = New PointF(Axis.Bottom.CalcPos(.XValues(i)), Axis.Left.CalcPos(.YValues(i)))
                Next
                g.SetClip(r)
                g.DrawLines(Pens.Red, pts)
            End With
        End Sub

        Private Sub AxTChart_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
            RaiseEvent OnMouseDown(Me, New ITChartEvents_OnMouseDownEvent(e.X))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Class ITChartEvents_OnMouseDownEvent
        Public x As Integer
        Public Sub New(ByVal x As Integer)
            Me.x = x
        End Sub
    End Class

    Public Class TAxes
        Public ReadOnly Left, Bottom As TAxis
        Public Sub New(ByVal chart As AxTChart)
            Left = New TAxis(chart, False)
            Bottom = New TAxis(chart, True)
        End Sub
    End Class

    Public Class TAxis
        Dim Chart As AxTChart
        Dim Horizontal As Boolean
        Public Minimum As Double = 0
        Public Maximum As Double = 100

        Public Sub New(ByVal chart As AxTChart, ByVal horizontal As Boolean)
            Me.Chart = chart
            Me.Horizontal = horizontal
        End Sub

        Public Sub SetMinMax(ByVal AMin As Double, ByVal AMax As Double)
            Minimum = AMin
            Maximum = AMax
            Chart.Invalidate()
        End Sub

        '按数值平移坐标范围
        Public Sub Scroll(ByVal Offset As Double, ByVal CheckLimits As Boolean)
            ' CheckLimits is ignored here, so the range moves by Offset even past the series'
            ' data. In TeeChart, Scroll with CheckLimits True stops at the limits of the data.
            SetMinMax(Minimum + Offset, Maximum + Offset)
        End Sub

        '像素位置 -> 数值
        Public Function CalcPosPoint(ByVal Value As Integer) As Double
            Dim r As Rectangle = Chart.PlotRect()
            If Horizontal Then Return Minimum + (Value - r.Left) * (Maximum - Minimum) / r.Width
            Return Minimum + (r.Bottom - Value) * (Maximum - Minimum) / r.Height
        End Function

        '数值 -> 像素位置
        Friend Function CalcPos(ByVal Value As Double) As Single
            Dim r As Rectangle = Chart.PlotRect()
            If Horizontal Then Return r.Left + (Value - Minimum) * r.Width / (Maximum - Minimum)
            Return r.Bottom - (Value - Minimum) * r.Height / (Maximum - Minimum)
        End Function
    End Class

    Public Class TPage
        Dim Chart As AxTChart
        Dim _MaxPointsPerPage As Integer
        Public Sub New(ByVal chart As AxTChart)
            Me.Chart = chart
        End Sub
        '每页点数: 底轴显示从最小值起的这么多点
        Public Property MaxPointsPerPage As Integer
            Get
                Return _MaxPointsPerPage
            End Get
            Set(ByVal value As Integer)
                _MaxPointsPerPage = value
                With Chart.Axis.Bottom
                    .SetMinMax(.Minimum, .Minimum + value)
                End With
            End Set
        End Property
    End Class

    Public Class TSeries
        Dim Chart As AxTChart
        Dim _Active As Boolean = True
        Public ReadOnly XValues As New List(Of Double)
        Public ReadOnly YValues As New List(Of Double)

        Public Sub New(ByVal chart As AxTChart)
            Me.Chart = chart
        End Sub

        Public Property Active As Boolean
            Get
                Return _Active
            End Get
            Set(ByVal value As Boolean)
                _Active = value
                Chart.Invalidate()
            End Set
        End Property

        Public Sub Clear()
            XValues.Clear()
            YValues.Clear()
            Chart.Invalidate()
        End Sub

        'X 取点的序号, Y 取数组的值
        Public Sub AddArray(ByVal NumPoints As Integer, ByVal YArray As Object)
            For i As Integer = 0 To NumPoints - 1
                XValues.Add(XValues.Count)
                YValues.Add(CDbl(YArray(i)))
            Next
            Chart.Invalidate()
        End Sub

        Public Function XScreenToValue(ByVal ScreenPos As Integer) As Double
            Return Chart.Axis.Bottom.CalcPosPoint(ScreenPos)
        End Function
    End Class
End Namespace
