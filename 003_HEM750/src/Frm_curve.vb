Imports NorleNix.Common
Imports NorleNix.SharedFun

''' <summary>
''' Modal editor of the eight curve points of sensor n, n = Tag (0-based): X at 2500 slot
''' 50n+24…31, Y at 50n+32…39. The caller sets Curve_Caption, Curve_Type and Curve_CommBox
''' before ShowDialog. OK stores the points into IndataValue; Cancel leaves them as they were.
''' </summary>
Public Class Frm_curve
    ''' <summary>
    ''' Tag is the 0-based sensor number that every slot address is built from. For example, Tag 9
    ''' reads and writes X at 2500 slots 474 to 481 and Y at 482 to 489.
    ''' </summary>
    Private Sensor As Integer
    ''' <summary>
    ''' Divisor between the stored count and the shown Y value. It stays 1 for temperature, level,
    ''' psi and any curve type not listed.
    ''' </summary>
    Private YScale As Integer = 1
    ''' <summary>
    ''' Both arrays stay Nothing until Load runs, and the shared ValueChanged handler relies on
    ''' that.
    ''' </summary>
    Private XNum() As NumericUpDown
    Private YNum() As NumericUpDown

    ''' <summary>
    ''' Y is shown on the scale of the caller's own editors: temperature signed °C, level %, MPa
    ''' count/100, bar count/10, psi count/1.
    ''' </summary>
    Private Sub Frm_curve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Sensor = CInt(Me.Tag)
        XNum = New NumericUpDown() {NumX1, NumX2, NumX3, NumX4, NumX5, NumX6, NumX7, NumX8}
        YNum = New NumericUpDown() {NumY1, NumY2, NumY3, NumY4, NumY5, NumY6, NumY7, NumY8}

        ' Curve types without a case keep an empty unit and whole-number Y values.
        Dim YUnit As String = ""
        Dim YPoint As Integer = 0
        Select Case Curve_Type
            Case CurveType.温度曲线
                YUnit = "°C"
            Case CurveType.液位曲线
                YUnit = "%"
            Case CurveType.MPa曲线
                YScale = 100 : YPoint = 2 : YUnit = "MPa"
            Case CurveType.bar曲线
                YScale = 10 : YPoint = 1 : YUnit = "bar"
            Case CurveType.psi曲线
                YUnit = "psi"
        End Select
        For i As Integer = 0 To 7
            YNum(i).DecimalPlaces = YPoint
            ' One arrow step equals one stored count: 0.01 MPa, 0.1 bar, 1 psi.
            YNum(i).Increment = 1 / YScale
            If Curve_Type = CurveType.温度曲线 Then
                YNum(i).Minimum = -32768
                YNum(i).Maximum = 32767
            Else
                YNum(i).Maximum = 65535 / YScale
            End If
        Next

        Me.Text = Curve_Caption
        Label1.Text = Curve_CommBox.Text
        Linguister(YUnit)

        ' Fills DisCurve for this sensor; the sixteen fields are then set from its points.
        Initial_CurvePoint(Sensor)
        ' Each assignment raises ValueChanged, which writes the same point back into DisCurve,
        ' since the arrays already exist.
        For i As Integer = 0 To 7
            XNum(i).Value = DisCurve.Points(i).X
            YNum(i).Value = DisCurve.Points(i).Y / YScale
        Next
    End Sub

    ''' <summary>
    ''' An edited field moves its own point of DisCurve, and the drawing follows.
    ''' </summary>
    Private Sub NumX1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumX1.ValueChanged, NumX2.ValueChanged, NumX3.ValueChanged, NumX4.ValueChanged, _
                                                    NumX5.ValueChanged, NumX6.ValueChanged, NumX7.ValueChanged, NumX8.ValueChanged, _
                                                    NumY1.ValueChanged, NumY2.ValueChanged, NumY3.ValueChanged, NumY4.ValueChanged, _
                                                    NumY5.ValueChanged, NumY6.ValueChanged, NumY7.ValueChanged, NumY8.ValueChanged
        ' ValueChanged can fire before Load builds the arrays; without this guard, IndexOf would
        ' get Nothing.
        If XNum Is Nothing Then Exit Sub
        ' X controls are not in YNum and Y controls are not in XNum, so a miss here means the
        ' sender is a Y field.
        Dim i As Integer = Array.IndexOf(XNum, sender)
        If i >= 0 Then
            DisCurve.Points(i).X = XNum(i).Value
        Else
            i = Array.IndexOf(YNum, sender)
            ' The shown value is turned back into a stored count, for example 12.34 MPa becomes
            ' 1234.
            DisCurve.Points(i).Y = Math.Round(YNum(i).Value * YScale)
        End If
        PictureBox1.Invalidate()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            For i As Integer = 0 To 7
                ' X is stored as shown, since its field has no scale.
                BigConfig_2500.ConfigList(50 * Sensor + 24 + i).IndataValue = XNum(i).Value
                If Curve_Type = CurveType.温度曲线 Then
                    ' Temperature Y keeps its signed value and passes through Cuint16 rather than
                    ' being scaled, since YScale is 1 there.
                    BigConfig_2500.ConfigList(50 * Sensor + 32 + i).IndataValue = Cuint16(YNum(i).Value)
                Else
                    BigConfig_2500.ConfigList(50 * Sensor + 32 + i).IndataValue = Math.Round(YNum(i).Value * YScale)
                End If
            Next
        Catch err As Exception
            MsgBox(err.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
        ' This is set after the Try, so the dialog closes with OK even after a failure; slots
        ' written before the failure stay written.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Draws DisCurve's points in their order, stretched to the picture box.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' No points have been loaded yet, so nothing is drawn.
        If DisCurve.Points Is Nothing Then Exit Sub
        Dim MinX As Integer = DisCurve.Points.Min(Function(p) p.X), MaxX As Integer = DisCurve.Points.Max(Function(p) p.X)
        Dim MinY As Integer = DisCurve.Points.Min(Function(p) p.Y), MaxY As Integer = DisCurve.Points.Max(Function(p) p.Y)
        ' This leaves a 10-pixel margin on each side.
        Dim W As Single = PictureBox1.ClientSize.Width - 20, H As Single = PictureBox1.ClientSize.Height - 20
        Dim Pts(DisCurve.Points.Length - 1) As PointF
        For i As Integer = 0 To Pts.Length - 1
            ' This maps linearly to the box. For example, with X from 0 to 100 and a 300-pixel
            ' width, W is 280, so X = 50 lands at 10 + 140 = 150. The Math.Max with 1 avoids
            ' dividing by zero when all values are equal.
            Pts(i).X = 10 + W * (DisCurve.Points(i).X - MinX) / Math.Max(MaxX - MinX, 1)
            ' Y is flipped because screen coordinates grow downward, so the smallest Y sits on the
            ' bottom margin.
            Pts(i).Y = 10 + H - H * (DisCurve.Points(i).Y - MinY) / Math.Max(MaxY - MinY, 1)
            e.Graphics.FillEllipse(Brushes.Red, Pts(i).X - 3, Pts(i).Y - 3, 6, 6)
        Next
        ' The line joins the points in index order, not sorted by X, so points entered out of
        ' order draw back and forth.
        e.Graphics.DrawLines(Pens.Blue, Pts)
    End Sub

    Private Sub Linguister(ByVal YUnit As String)
        If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
            Label2.Text = "点"
            Button1.Text = "确定"
            Button2.Text = "取消"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TradChinese Then
            Label2.Text = "點"
            Button1.Text = "確定"
            Button2.Text = "取消"
        Else
            Label2.Text = "Point"
            Button1.Text = "OK"
            Button2.Text = "Cancel"
        End If
        Label3.Text = "X"
        ' The unit comes from Load, for example "Y(bar)". An unlisted curve type gives "Y()".
        Label4.Text = "Y(" & YUnit & ")"
    End Sub
End Class
