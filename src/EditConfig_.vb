''' <summary>
''' One edited setting: caption, numeric box, unit, range and a view text. CValue is the stored
''' value; the box shows CValue / CNTScale with CNumPoint decimals. Setting CValue always raises
''' CValueChange, so a page's view text follows the value it reads in.
''' </summary>
Public Class EditConfig_
    Public Enum CVType
        正常显示 = 0
        显示时间 = 1
    End Enum

    Public Event CValueChange(ByVal sender As Object, ByVal e As System.EventArgs)

    Private _NTScale As Long = 1
    Private _TrackMin As Double
    Private _TrackMax As Double
    Private _NumRightMove As Long
    Private _RangeRightMove As Long
    Private _View As String = "CView"
    Private _ViewStyle As CVType = CVType.正常显示

    Public Property CName() As String
        Get
            Return LabelName.Text
        End Get
        Set(ByVal value As String)
            LabelName.Text = value
        End Set
    End Property

    Public Property CNTScale() As Long
        Get
            Return _NTScale
        End Get
        Set(ByVal value As Long)
            _NTScale = value
        End Set
    End Property

    Public Property CNumIncrement() As Double
        Get
            Return NumericUpDown1.Increment
        End Get
        Set(ByVal value As Double)
            NumericUpDown1.Increment = CDec(value)
        End Set
    End Property

    Public Property CNumMax() As Double
        Get
            Return NumericUpDown1.Maximum
        End Get
        Set(ByVal value As Double)
            NumericUpDown1.Maximum = CDec(value)
        End Set
    End Property

    Public Property CNumMin() As Double
        Get
            Return NumericUpDown1.Minimum
        End Get
        Set(ByVal value As Double)
            NumericUpDown1.Minimum = CDec(value)
        End Set
    End Property

    Public Property CNumPoint() As Double
        Get
            Return NumericUpDown1.DecimalPlaces
        End Get
        Set(ByVal value As Double)
            NumericUpDown1.DecimalPlaces = CInt(value)
        End Set
    End Property

    Public Property CTrackMin() As Double
        Get
            Return _TrackMin
        End Get
        Set(ByVal value As Double)
            _TrackMin = value
        End Set
    End Property

    Public Property CTrackMax() As Double
        Get
            Return _TrackMax
        End Get
        Set(ByVal value As Double)
            _TrackMax = value
        End Set
    End Property

    Public Property CNumRightMove() As Long
        Get
            Return _NumRightMove
        End Get
        Set(ByVal value As Long)
            NumericUpDown1.Left += value - _NumRightMove
            LabelUnit.Left += value - _NumRightMove
            _NumRightMove = value
        End Set
    End Property

    Public Property CRangeRightMove() As Long
        Get
            Return _RangeRightMove
        End Get
        Set(ByVal value As Long)
            LabelRange.Left += value - _RangeRightMove
            LabelView.Left += value - _RangeRightMove
            _RangeRightMove = value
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

    Public Property CUnit() As String
        Get
            Return LabelUnit.Text
        End Get
        Set(ByVal value As String)
            LabelUnit.Text = value
            ShowView()
        End Set
    End Property

    ''' <summary>
    ''' Out of the box's range, the box throws, and the page's ReadValue shows the error.
    ''' </summary>
    Public Property CValue() As Long
        Get
            Return CLng(NumericUpDown1.Value * _NTScale)
        End Get
        Set(ByVal value As Long)
            Dim Old As Decimal = NumericUpDown1.Value
            NumericUpDown1.Value = CDec(value) / _NTScale
            If NumericUpDown1.Value = Old Then RaiseEvent CValueChange(Me, EventArgs.Empty)
        End Set
    End Property

    ''' <summary>
    ''' The designer's text "CView" stands for no view text.
    ''' </summary>
    Public Property CView() As String
        Get
            Return _View
        End Get
        Set(ByVal value As String)
            _View = value
            ShowView()
        End Set
    End Property

    Public Property CViewStyle() As CVType
        Get
            Return _ViewStyle
        End Get
        Set(ByVal value As CVType)
            _ViewStyle = value
            ShowView()
        End Set
    End Property

    Private Sub ShowView()
        If _ViewStyle = CVType.显示时间 Then
            If CUnit = "min" Then
                LabelView.Text = DisplayTime_min(CValue \ _NTScale)
            Else
                LabelView.Text = DisplayTime_sec(CValue \ _NTScale)
            End If
        ElseIf _View = "CView" Then
            LabelView.Text = ""
        Else
            LabelView.Text = _View
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ShowView()
        RaiseEvent CValueChange(Me, EventArgs.Empty)
    End Sub
End Class
