''' <summary>
''' The programmable sensors' curve dialog (Frm_Sensor_1_5, Tag = its own Tag + 4): the same editor
''' as Frm_curve.
''' </summary>
Public Class Frm_curve2
    Inherits Frm_curve
End Class
