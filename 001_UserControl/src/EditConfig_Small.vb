''' <summary>
''' A user control that edits one numeric setting through a TrackBar and a NumericUpDown kept in
''' step, with a name label, a value label (Label3) and a range label (Label4). The track bar holds
''' the raw whole-number value and the spin box shows that value divided by CNTScale, so each
''' ValueChanged handler writes the other control. The pair settles because each WinForms control
''' raises ValueChanged only when its value actually changes. Label3 shows the value either
''' formatted by a string built from CNumPoint plus CUnit, or as a day/hour/minute/second text from
''' DisTime, and CValueChange is raised once a change has settled.
''' </summary>
Public Class EditConfig_

    Dim _cName As String = "CName"

    Dim _cUnit As String = "CUnit"

    Dim _cView As String = "CView"

    Dim _cRange As String = "(CRange)"

    Dim _numMax As Double = 1000

    Dim _numMin As Double = 0

    Dim _numIncrement As Double = 1

    ''' <summary>
    ''' Decimal places for the spin box; CNumPoint rebuilds _strFomat from it, so the two always
    ''' change together.
    ''' </summary>
    Dim _numPoint As Byte = 0

    ''' <summary>
    ''' Format for Label3, derived from _numPoint: 0 places gives "0", and 2 places gives "0.00".
    ''' </summary>
    Dim _strFomat As String = "0"

    Dim _trackMax As Double = 1000

    Dim _trackMin As Double = 0

    ''' <summary>
    ''' Last settled track bar value, backing CValue; TrackBar1_ValueChanged refreshes it on every
    ''' slider change.
    ''' </summary>
    Dim _trackValue As Long = 0

    ''' <summary>
    ''' Divisor from track bar units to spin box units, kept non-zero by CNTScale; with 10, a track
    ''' value of 235 shows as 23.5.
    ''' </summary>
    Dim _ntScale As Long = 1

    Dim _cViewStyle As CVType = CVType.正常显示

    Dim _cNumRightMove As Long = 0

    Dim _cRangeRightMove As Long = 0

    Dim panel2Left As Long = 50

    Dim cRangeLeft As Long = 468

    ''' <summary>
    ''' Stays False while the constructor configures the child controls, so the ValueChanged
    ''' handlers ignore those early changes and raise no event.
    ''' </summary>
    Dim IfInit As Boolean = False

    <System.ComponentModel.Description("配置项目名称")> _
    Public Property CName() As String

        Get
            Return _cName
        End Get
        Set(ByVal value As String)

            _cName = value
            Label1.Text = _cName
        End Set

    End Property

    <System.ComponentModel.Description("单位")> _
    Public Property CUnit() As String

        Get
            Return _cUnit
        End Get
        Set(ByVal value As String)

            _cUnit = value
            ' Writes the raw spin box value without _strFomat or the time style; the next value
            ' change reformats the label.
            Label3.Text = NumericUpDown1.Value & _cUnit
        End Set

    End Property

    <System.ComponentModel.Description("当前显示值")> _
    Public Property CView() As String

        Get
            Return _cView
        End Get
        Set(ByVal value As String)
            _cView = value
            ' Overwrites Label3 directly until the next value change rewrites it.
            Label3.Text = _cView
        End Set

    End Property

    <System.ComponentModel.Description("显示值是数值还是转换后的时间")> _
    Public Property CViewStyle() As CVType

        Get
            Return _cViewStyle
        End Get
        Set(ByVal value As CVType)

            ' Only 0 and 1 are kept; every other enum member, such as Temperature (3), is stored
            ' as 正常显示.
            If value <> CVType.正常显示 And value <> CVType.显示时间 Then
                _cViewStyle = CVType.正常显示
            Else
                _cViewStyle = value
            End If

        End Set

    End Property

    <System.ComponentModel.Description("配置范围")> _
    Public Property CRange() As String

        Get
            Return _cRange
        End Get
        Set(ByVal value As String)
            _cRange = value
            Label4.Text = _cRange
        End Set

    End Property

    <System.ComponentModel.Description("NumericUpDown1控件最大值")> _
    Public Property CNumMax() As Double

        Get
            Return _numMax
        End Get
        Set(ByVal value As Double)
            ' A maximum of 0 is turned into 1, so the spin box range never collapses to a single
            ' zero point.
            If value = 0 Then
                _numMax = 1
            Else
                _numMax = value
            End If

            NumericUpDown1.Maximum = _numMax
        End Set
    End Property

    <System.ComponentModel.Description("NumericUpDown1控件最小值")> _
    Public Property CNumMin() As Double
        Get
            Return _numMin
        End Get
        Set(ByVal value As Double)
            _numMin = value
            ' The value is raised to the new minimum before the Minimum property changes.
            If NumericUpDown1.Value < _numMin Then NumericUpDown1.Value = _numMin
            NumericUpDown1.Minimum = _numMin
        End Set
    End Property

    <System.ComponentModel.Description("NumericUpDown1控件每次增加或减少数量")> _
    Public Property CNumIncrement() As Double
        Get
            Return _numIncrement
        End Get
        Set(ByVal value As Double)
            _numIncrement = value
            NumericUpDown1.Increment = _numIncrement
        End Set
    End Property

    <System.ComponentModel.Description("NumericUpDown1控件小数点位数")> _
    Public Property CNumPoint() As Double
        Get
            Return _numPoint
        End Get
        Set(ByVal value As Double)
            _numPoint = value
            NumericUpDown1.DecimalPlaces = _numPoint

            If _numPoint > 0 Then
                _strFomat = ""
                ' Appends one "0" per decimal place; for 3 places the loop yields "000" and then
                ' "0.000".
                For a As Byte = 1 To _numPoint
                    _strFomat = Trim(_strFomat & "0")
                Next
                _strFomat = "0." & _strFomat
            Else
                _strFomat = "0"
            End If

        End Set

    End Property

    <System.ComponentModel.Description("TrackBar1控件最大值")> _
    Public Property CTrackMax() As Double
        Get
            Return _trackMax
        End Get
        Set(ByVal value As Double)
            If value = 0 Then
                _trackMax = 1
            Else
                _trackMax = value
            End If

            TrackBar1.Maximum = _trackMax
            ' Spin box limits follow the track bar limits divided by the scale: track max 1000
            ' with scale 10 gives a spin max of 100.
            CNumMax = _trackMax / _ntScale

        End Set
    End Property

    <System.ComponentModel.Description("TrackBar1控件最小值")> _
    Public Property CTrackMin() As Double
        Get
            Return _trackMin
        End Get
        Set(ByVal value As Double)
            _trackMin = value
            If TrackBar1.Value < _trackMin Then TrackBar1.Value = _trackMin
            TrackBar1.Minimum = _trackMin
            ' The numeric minimum is derived from the scale only here, so set CNTScale before
            ' CTrackMin.
            CNumMin = _trackMin / _ntScale

        End Set
    End Property

    <System.ComponentModel.Description("NumericUpDown1控件值和TrackBar1值的比例(倍数）")> _
    Public Property CNTScale() As Long
        Get
            Return _ntScale
        End Get
        Set(ByVal value As Long)
            If value = 0 Then
                _ntScale = 1
            Else
                _ntScale = value
            End If
            ' Only the numeric maximum is recomputed from the new scale.
            CNumMax = _trackMax / _ntScale
        End Set
    End Property

    <System.ComponentModel.Description("TrackBar1的值")> _
    Public Property CValue() As Long
        Get
            Return _trackValue
        End Get
        Set(ByVal value As Long)
            _trackValue = value
            ' Clamps the requested value into the track bar range; with a range of 0 to 1000,
            ' setting 1500 stores 1000.
            If _trackValue > TrackBar1.Maximum Then
                _trackValue = TrackBar1.Maximum
                value = TrackBar1.Maximum
            End If
            If _trackValue < TrackBar1.Minimum Then
                _trackValue = TrackBar1.Minimum
                value = TrackBar1.Minimum
            End If

            ' Uses the track bar's current position, before it moves to _trackValue; the spin box
            ' handler then writes that position back to the track bar.
            NumericUpDown1.Value = TrackBar1.Value / _ntScale

            If _cViewStyle = CVType.正常显示 Then
                Label3.Text = Format(NumericUpDown1.Value, _strFomat) & _cUnit
            Else
                Label3.Text = DisTime(NumericUpDown1.Value)
            End If

            ' An unchanged track bar raises no ValueChanged, so the event is raised here directly;
            ' otherwise setting the value runs TrackBar1_ValueChanged, which raises it.
            If TrackBar1.Value = _trackValue Then
                OnMyTrack_ValueChange(Nothing)
            Else
                TrackBar1.Value = _trackValue
            End If
        End Set
    End Property

    <System.ComponentModel.Description("NumericUpDown1控件向右移动距离")> _
    Public Property CNumRightMove() As Long
        Get
            Return _cNumRightMove
        End Get
        Set(ByVal value As Long)
            _cNumRightMove = value
            ' Panel2 keeps its fixed left edge and shrinks by the move amount, so a move of 30 on
            ' a 300-wide Panel1 gives a width of 270.
            Panel2.Left = panel2Left
            Panel2.Width = Panel1.Width - _cNumRightMove
        End Set
    End Property

    <System.ComponentModel.Description("cRang范围控件向右移动距离")> _
    Public Property CRangeRightMove() As Long
        Get
            Return _cRangeRightMove
        End Get
        Set(ByVal value As Long)
            _cRangeRightMove = value
            ' Places Label4 210 pixels right of Label3 plus the extra move, whereas the
            ' constructor uses 120, so the first set shifts the label.
            Label4.Left = Label3.Left + 210 + _cRangeRightMove
        End Set
    End Property

    <System.ComponentModel.Description("CValue值发生变化时发生")> _
    Public Event CValueChange As EventHandler

    ''' <summary>
    ''' Single raise point for CValueChange, used by both the CValue setter and the track bar
    ''' handler.
    ''' </summary>
    Protected Overridable Sub OnMyTrack_ValueChange(ByRef e As EventArgs)
        RaiseEvent CValueChange(Me, e)
    End Sub

    Public Sub New()

        ' 此调用由设计器所必需。
        InitializeComponent()
        ' IfInit is set only after every range and label has been assigned.
        Me.SuspendLayout()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Dim font As Font = New Font("宋体", "9", FontStyle.Regular, GraphicsUnit.Point)
        Me.Font = font
        Label1.Text = _cName
        Label3.Text = _cView
        Label4.Text = _cRange
        NumericUpDown1.Maximum = _numMax
        NumericUpDown1.Minimum = _numMin
        NumericUpDown1.Increment = _numIncrement
        NumericUpDown1.DecimalPlaces = _numPoint

        TrackBar1.Maximum = _trackMax
        TrackBar1.Minimum = _trackMin

        Panel2.Left = panel2Left
        Label4.Left = Label3.Left + 120 + _cRangeRightMove

        IfInit = True

        Me.Refresh()
        Me.ResumeLayout()

    End Sub

    Private Sub MyControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Ignores changes fired while the constructor sets ranges.
        If Not IfInit Then Return

        Try

            If _cViewStyle = CVType.正常显示 Then
                Label3.Text = Format(NumericUpDown1.Value, _strFomat) & _cUnit
            Else
                Label3.Text = DisTime(NumericUpDown1.Value)
            End If


            ' The Decimal product is converted to the track bar's whole-number value; 23.5 at
            ' scale 10 gives 235, and writing an unchanged value fires nothing further.
            TrackBar1.Value = NumericUpDown1.Value * _ntScale


        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try

    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged

        ' Same guard as the spin box handler.
        If Not IfInit Then Return
        Try


            _trackValue = TrackBar1.Value

            ' Dividing 235 by a scale of 10 gives 23.5; if the spin box already shows that, it
            ' raises no further change.
            NumericUpDown1.Value = TrackBar1.Value / _ntScale

            If IfInit Then
                OnMyTrack_ValueChange(e)
            End If

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Builds readable text from seconds times multiple: 45 gives "45s", 125 gives "2min 5s", 3605
    ''' gives "1h 5s", and 90061 gives "1d 1h 1min 1s".
    ''' </summary>
    Private Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String

        Dim sss As Decimal = multiple * Sec

        If sss < 60 Then
            Return CType(sss, String) & "s"
        ElseIf sss < 3600 Then
            ' Whole minutes drop the seconds part, so 120 gives "2min ".
            If sss Mod 60 = 0 Then
                Return (Int(sss) \ 60) & "min "
            End If

            Return (Int(sss) \ 60) & "min " & (sss Mod 60) & "s"

        ElseIf sss < 86400 Then

            ' With no whole minutes inside the hour, only hours and seconds are shown; 3600 gives
            ' "1h ".
            If Int(sss Mod 3600) \ 60 = 0 Then
                If sss Mod 3600 Mod 60 = 0 Then
                    Return (Int(sss) \ 3600) & "h "
                End If

                Return (Int(sss) \ 3600) & "h " & (sss Mod 3600 Mod 60) & "s"

            Else

                If sss Mod 3600 Mod 60 = 0 Then
                    Return (Int(sss) \ 3600) & "h " & (Int(sss Mod 3600) \ 60) & "min "
                End If

                Return (Int(sss) \ 3600) & "h " & (Int(sss Mod 3600) \ 60) & "min " & (sss Mod 3600 Mod 60) & "s"

            End If

        Else

            ' From one day on, every unit is printed even when it is zero.
            Return (Int(sss) \ 86400) & "d " & (Int(sss Mod 86400) \ 3600) & "h " _
            & (Int(sss Mod 86400 Mod 3600) \ 60) & "min " _
            & (sss Mod 86400 Mod 3600 Mod 60) & "s"

        End If
    End Function

    Public Enum CVType As Byte

        正常显示 = 0

        显示时间 = 1

        ' Names the page designers use: the two time displays share 显示时间, the rest show as
        ' 正常显示 through the CViewStyle setter.
        Time = 1
        ITime2 = 1
        CView = 2
        Temperature = 3
        NumTrack = 4
        CVNumFloat = 5
        CTrack = 6
        DigitalUpDownView = 7
        CVHex = 8
        CEdit = 9
        CNumLineTrackView = 10
        CVStyle = 11

    End Enum

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseLeave, Label1.MouseLeave, Label3.MouseLeave, Label4.MouseLeave, Panel2.MouseLeave, TrackBar1.MouseLeave, NumericUpDown1.MouseLeave
        ' Moving focus to CheckBox1 takes keyboard input away from the spin box and slider once
        ' the pointer leaves any listed part.
        CheckBox1.Focus()
    End Sub
End Class
