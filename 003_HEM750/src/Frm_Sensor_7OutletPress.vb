''' <summary>
''' Sensor 10 (pump outlet pressure), 2500 slots 451 to 473: the page of Frm_Sensor_3GearboxOilPress
''' with its own slots, curve Tag, title and editor ranges.
''' </summary>
Public Class Frm_Sensor_7OutletPress
    Inherits Frm_Sensor_3GearboxOilPress

    Public Sub New()
        Me.Name = "Frm_Sensor_7OutletPress"
        Me.Text = "Frm_Sensor_7OutletPress"
    End Sub

    Protected Overrides ReadOnly Property FirstSlot() As Integer
        Get
            Return 451
        End Get
    End Property

    Protected Overrides ReadOnly Property CurveTag() As Integer
        Get
            Return 9
        End Get
    End Property

    Protected Overrides ReadOnly Property Titles() As String()
        Get
            Return New String() {"柱塞泵出口压力", "柱塞泵出口壓力", "Outlet Pressure"}
        End Get
    End Property

    Protected Overrides ReadOnly Property TrackMax() As Integer
        Get
            Return 30000
        End Get
    End Property
    Protected Overrides ReadOnly Property Ranges() As String()
        Get
            Return New String() {"(0-300.00)MPa", "(0-3000.0)bar", "(0-30000)psi"}
        End Get
    End Property
End Class
