''' <summary>
''' Gear protection 2: the same page as Frm_Gearbox3 for gears 6 to 10, table slots 81 to 105.
''' </summary>
Public Class Frm_Gearbox4
    Inherits Frm_Gearbox3

    Protected Overrides ReadOnly Property First As Integer
        Get
            Return 81
        End Get
    End Property

    Protected Overrides ReadOnly Property FirstGear As Integer
        Get
            Return 6
        End Get
    End Property
End Class
