''' <summary>
''' Battery 2 in Define_750.BigConfig_2100: rated voltage (64) and the over and under alarms 1 and
''' 2 (65 to 84), shown as on Frm_Engine_Volt, which has no charge-fail warning for this battery.
''' Opened by the EngineBatteryVoltage1 node.
''' </summary>
Public Class Frm_Engine_Volt1
    Inherits Frm_Engine_Volt

    Public Sub New()
        Name = "Frm_Engine_Volt1"
        ' The charge-fail group goes, and the page closes up over the space it held.
        Dim cut As Integer = GroupBox6.Bottom - GroupBox5.Bottom
        GroupBox6.Visible = False
        GroupBox1.Height -= cut
        Panel1.Height -= cut
        ClientSize = New System.Drawing.Size(ClientSize.Width, ClientSize.Height - cut)
    End Sub

    Protected Overrides ReadOnly Property First() As Integer
        Get
            Return 64
        End Get
    End Property

    Protected Overrides ReadOnly Property Battery() As Integer
        Get
            Return 2
        End Get
    End Property

End Class
