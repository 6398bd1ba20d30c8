''' <summary>
''' One setting: its name, a number box and a track bar that follow each other, its range and unit.
''' CValue is the register value; the number box shows it divided by CNTScale.
''' </summary>
Public Class EditConfig_
    ''' <summary>
    ''' 正常显示 shows only the number box and track bar; 显示时间 also shows CValue / CNTScale as seconds
    ''' turned into a time in LabelView (see ShowView).
    ''' </summary>
    Public Enum CVType
        正常显示
        显示时间
    End Enum

    ''' <summary>
    ''' The register value. Only NumValue_ValueChanged writes it, so it always follows the number
    ''' box.
    ''' </summary>
    Private _CValue As Long
    ''' <summary>
    ''' Defaults to 1, so the number box shows the register value unchanged until a scale is set.
    ''' </summary>
    Private _CNTScale As Long = 1
    Private _CViewStyle As CVType

    Public Property CName() As String
        Get
            Return LabelName.Text
        End Get
        Set(ByVal value As String)
            LabelName.Text = value
        End Set
    End Property

    Public Property CUnit() As String
        Get
            Return LabelUnit.Text
        End Get
        Set(ByVal value As String)
            LabelUnit.Text = value
        End Set
    End Property

    Public Property CRange() As String
        Get
            Return LabelRange.Text
        End Get
        Set(ByVal value As String)
            LabelRange.Text = value
        End Set
    End Property

    Public Property CView() As String
        Get
            Return LabelView.Text
        End Get
        Set(ByVal value As String)
            LabelView.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Storing a new scale does not rescale what is shown. It takes effect at the next CValue set
    ''' or number-box change, so set it before CValue.
    ''' </summary>
    Public Property CNTScale() As Long
        Get
            Return _CNTScale
        End Get
        Set(ByVal value As Long)
            _CNTScale = value
        End Set
    End Property

    Public Property CNumPoint() As Double
        Get
            Return NumValue.DecimalPlaces
        End Get
        Set(ByVal value As Double)
            ' DecimalPlaces is an integer, so a fractional value is rounded by CInt.
            NumValue.DecimalPlaces = CInt(value)
        End Set
    End Property

    Public Property CNumIncrement() As Double
        Get
            Return NumValue.Increment
        End Get
        Set(ByVal value As Double)
            NumValue.Increment = CDec(value)
        End Set
    End Property

    Public Property CNumMax() As Double
        Get
            Return NumValue.Maximum
        End Get
        Set(ByVal value As Double)
            NumValue.Maximum = CDec(value)
        End Set
    End Property

    Public Property CNumMin() As Double
        Get
            Return NumValue.Minimum
        End Get
        Set(ByVal value As Double)
            NumValue.Minimum = CDec(value)
        End Set
    End Property

    Public Property CTrackMax() As Double
        Get
            Return TrackValue.Maximum
        End Get
        Set(ByVal value As Double)
            TrackValue.Maximum = CInt(value)
        End Set
    End Property

    Public Property CTrackMin() As Double
        Get
            Return TrackValue.Minimum
        End Get
        Set(ByVal value As Double)
            TrackValue.Minimum = CInt(value)
        End Set
    End Property

    '相对设计位置右移的像素
    Public Property CNumRightMove() As Long
        Get
            ' 160 is the number box's designed Left, so a result of 0 means it has not been moved.
            Return NumValue.Left - 160
        End Get
        Set(ByVal value As Long)
            NumValue.Left = 160 + value
        End Set
    End Property

    Public Property CRangeRightMove() As Long
        Get
            ' 530 is the range label's designed Left.
            Return LabelRange.Left - 530
        End Get
        Set(ByVal value As Long)
            LabelRange.Left = 530 + value
        End Set
    End Property

    Public Property CViewStyle() As CVType
        Get
            Return _CViewStyle
        End Get
        Set(ByVal value As CVType)
            ' Refreshing the view here lets a style change show or hide LabelView at once.
            _CViewStyle = value
            ShowView()
        End Set
    End Property

    ''' <summary>
    ''' The value must fit both controls: CValue / CNTScale within CNumMin..CNumMax and CValue
    ''' within CTrackMin..CTrackMax. The number box and track bar throw on values outside their
    ''' range.
    ''' </summary>
    Public Property CValue() As Long
        Get
            Return _CValue
        End Get
        Set(ByVal value As Long)
            ' The number box's ValueChanged keeps CValue and the track bar in step.
            NumValue.Value = CDec(value) / _CNTScale
        End Set
    End Property

    Private Sub ShowView()
        LabelView.Visible = (_CViewStyle = CVType.显示时间)
        ' For example, CValue 3725 with scale 1 shows 01:02:05.
        If LabelView.Visible Then LabelView.Text = TimeSpan.FromSeconds(_CValue / _CNTScale).ToString()
    End Sub

    Private Sub NumValue_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumValue.ValueChanged
        ' Converts back to register units. With CNTScale 10, a box value of 12.5 gives _CValue 125
        ' and puts the track bar at 125, so the track bar works in register units.
        _CValue = CLng(NumValue.Value * _CNTScale)
        TrackValue.Value = CInt(_CValue)
        ShowView()
    End Sub

    Private Sub TrackValue_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackValue.Scroll
        ' Goes through the number box, so ValueChanged updates CValue and the view in one place.
        NumValue.Value = CDec(TrackValue.Value) / _CNTScale
    End Sub

End Class
