Imports NorleNix.SharedFun

Module Curve_750
    ''' <summary>
    ''' 曲线采样: loads DisCurve's eight points from sensor n's curve (n 0-based: X at 2500 slot
    ''' 50n+24…31, Y at 50n+32…39), Y signed when Curve_Type is the temperature scale.
    ''' </summary>
    Public Sub Initial_CurvePoint(Optional ByVal n As Integer = 0)
        ReDim DisCurve.Points(7)
        For i As Integer = 0 To 7
            DisCurve.Points(i).X = BigConfig_2500.ConfigList(50 * n + 24 + i).IndataValue
            If Curve_Type = CurveType.温度曲线 Then
                DisCurve.Points(i).Y = Cint16(BigConfig_2500.ConfigList(50 * n + 32 + i).IndataValue)
            Else
                DisCurve.Points(i).Y = BigConfig_2500.ConfigList(50 * n + 32 + i).IndataValue
            End If
        Next
    End Sub
End Module
