''' <summary>
''' One configuration value on a page: caption, number box (CValue / CNTScale with CNumPoint
''' decimals), track (raw CValue), unit, range text and the shown text CView. Setting CValue, by
''' the user or by code, raises CValueChange, where pages rewrite CView.
''' </summary>
Public Class EditConfig_
    Inherits UserControl
    ''' <summary>
    ''' Raised on every CValue assignment, even when the value is unchanged and whether it came from
    ''' Num, Track or code; a handler that assigns CValue raises it again.
    ''' </summary>
    Public Event CValueChange(ByVal sender As Object, ByVal e As EventArgs)
    Public Enum CVType
        正常显示
        显示时间
    End Enum
    Dim LblName As New Label, LblUnit As New Label, LblRange As New Label, LblView As New Label
    Dim WithEvents Num As New NumericUpDown
    Dim WithEvents Track As New TrackBar
    Dim _CValue As Long
    ''' <summary>
    ''' Divisor between CValue and the number box; it must be nonzero because ShowValue and ShowView
    ''' divide by it.
    ''' </summary>
    Dim _CNTScale As Long = 1
    ''' <summary>
    ''' Pixel offsets PlaceParts adds to the default x positions of Num and LblRange.
    ''' </summary>
    Dim _CNumRightMove, _CRangeRightMove As Long
    Dim _CViewStyle As CVType
    ''' <summary>
    ''' Only Num needs this guard: Track raises Scroll just for user moves, not when code sets its
    ''' Value.
    ''' </summary>
    Dim Busy As Boolean     '代码改显示时不回写CValue

    Public Sub New()
        Track.AutoSize = False
        Track.TickStyle = TickStyle.None
        LblName.AutoSize = True
        LblUnit.AutoSize = True
        LblRange.AutoSize = True
        LblView.AutoSize = True
        Controls.AddRange(New Control() {Num, LblName, LblUnit, LblView, Track, LblRange})
        PlaceParts()
    End Sub

    ''' <summary>
    ''' Fixed pixel layout; LblUnit is placed after Num's right edge, so it moves with
    ''' CNumRightMove.
    ''' </summary>
    Private Sub PlaceParts()
        LblName.Location = New Point(3, 7)
        Num.SetBounds(145 + _CNumRightMove, 3, 80, 21)
        LblUnit.Location = New Point(Num.Right + 2, 7)
        LblView.Location = New Point(270, 7)
        Track.SetBounds(390, 2, 125, 25)
        LblRange.Location = New Point(545 + _CRangeRightMove, 7)
    End Sub

    ''' <summary>
    ''' Number box and track show CValue inside their own ranges; CValue itself is kept as set.
    ''' </summary>
    Private Sub ShowValue()
        Busy = True
        ' For example, CValue 1234 with scale 10 shows 123.4, but with Maximum 100 it shows 100;
        ' clamping avoids the setter's out-of-range exception, and Busy stops the resulting
        ' ValueChanged from writing the clamped value back.
        Num.Value = Math.Min(Math.Max(CDec(_CValue) / _CNTScale, Num.Minimum), Num.Maximum)
        ' Track takes the raw, unscaled value, clamped the same way.
        Track.Value = Math.Min(Math.Max(_CValue, Track.Minimum), Track.Maximum)
        Busy = False
    End Sub

    Private Sub ShowView()
        If _CViewStyle = CVType.显示时间 Then
            LblView.Text = DisTime(_CValue, 1 / _CNTScale)
        Else
            ' For example, CValue 1234, scale 10, DecimalPlaces 1 and unit "V" give "123.4V"; the
            ' unit is appended without a space.
            LblView.Text = (CDec(_CValue) / _CNTScale).ToString("F" & Num.DecimalPlaces) & LblUnit.Text
        End If
    End Sub

    Public Property CValue() As Long
        Get
            Return _CValue
        End Get
        Set(ByVal value As Long)
            ' Controls and the view text are updated before the event, so CValueChange handlers
            ' that rewrite CView have the last word.
            _CValue = value
            ShowValue()
            ShowView()
            RaiseEvent CValueChange(Me, EventArgs.Empty)
        End Set
    End Property

    Private Sub Num_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Num.ValueChanged
        If Busy Then Exit Sub
        ' Math.Round on a Decimal rounds halves to even: 0.5 with scale 5 gives 2.5, which rounds
        ' to 2, not 3.
        CValue = Math.Round(Num.Value * _CNTScale)
    End Sub

    Private Sub Track_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Track.Scroll
        ' Setting CValue pushes the raw track position back into Num through ShowValue.
        CValue = Track.Value
    End Sub

    Public Property CName() As String
        Get
            Return LblName.Text
        End Get
        Set(ByVal value As String)
            LblName.Text = value
        End Set
    End Property

    Public Property CView() As String
        Get
            Return LblView.Text
        End Get
        Set(ByVal value As String)
            LblView.Text = value
        End Set
    End Property

    Public Property CUnit() As String
        Get
            Return LblUnit.Text
        End Get
        Set(ByVal value As String)
            LblUnit.Text = value
        End Set
    End Property

    Public Property CRange() As String
        Get
            Return LblRange.Text
        End Get
        Set(ByVal value As String)
            LblRange.Text = value
        End Set
    End Property

    Public Property CNTScale() As Long
        Get
            Return _CNTScale
        End Get
        Set(ByVal value As Long)
            ' Only the number box is refreshed; CView keeps its old text until CValue or
            ' CViewStyle is next set.
            _CNTScale = value
            ShowValue()
        End Set
    End Property

    Public Property CNumMin() As Double
        Get
            Return Num.Minimum
        End Get
        Set(ByVal value As Double)
            ' Changing Minimum can move Num.Value and raise ValueChanged; Busy keeps that from
            ' rewriting CValue, and ShowValue clears it afterwards.
            Busy = True
            Num.Minimum = value
            ShowValue()
        End Set
    End Property

    Public Property CNumMax() As Double
        Get
            Return Num.Maximum
        End Get
        Set(ByVal value As Double)
            Busy = True
            Num.Maximum = value
            ShowValue()
        End Set
    End Property

    Public Property CNumPoint() As Double
        Get
            Return Num.DecimalPlaces
        End Get
        Set(ByVal value As Double)
            ' ShowView also formats with this count, but the shown text is not redrawn here.
            Num.DecimalPlaces = value
        End Set
    End Property

    Public Property CNumIncrement() As Double
        Get
            Return Num.Increment
        End Get
        Set(ByVal value As Double)
            Num.Increment = value
        End Set
    End Property

    Public Property CTrackMin() As Double
        Get
            Return Track.Minimum
        End Get
        Set(ByVal value As Double)
            Track.Minimum = value
            ShowValue()
        End Set
    End Property

    Public Property CTrackMax() As Double
        Get
            Return Track.Maximum
        End Get
        Set(ByVal value As Double)
            Track.Maximum = value
            ShowValue()
        End Set
    End Property

    Public Property CNumRightMove() As Long
        Get
            Return _CNumRightMove
        End Get
        Set(ByVal value As Long)
            _CNumRightMove = value
            PlaceParts()
        End Set
    End Property

    Public Property CRangeRightMove() As Long
        Get
            Return _CRangeRightMove
        End Get
        Set(ByVal value As Long)
            _CRangeRightMove = value
            PlaceParts()
        End Set
    End Property

    Public Property CViewStyle() As CVType
        Get
            Return _CViewStyle
        End Get
        Set(ByVal value As CVType)
            _CViewStyle = value
            ShowView()
        End Set
    End Property
End Class
