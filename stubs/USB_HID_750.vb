' Stand-in for the USB HID link to the controller: no USB HID device can be attached here, so
' every report fails and the transfer takes its failure path. Compiled into HEM750.
Module USB_HID_750

    ''' <summary>Sends one report; 0 means not sent. No device is attached, so it is never sent.</summary>
    Public Function WriteReport(ByVal data() As Byte) As Integer
        Return 0
    End Function

    ''' <summary>Reads one report into data; no device is attached, so none arrives.</summary>
    Public Function ReadReport(ByRef data() As Byte) As Boolean
        Return False
    End Function

End Module
