' Stand-in for ModbusTcpClient, the type of Common.TCPClient, the Modbus TCP link. Nothing in the program selects
' TCP (Common.TCP_IP stays False), so it holds only the members the transfer code calls and is
' never connected. Compiled into NorleNix, beside Common that declares the field.
Public Class ModbusTcpClient

    Public Connected As Boolean
    Public ReadSuccess As Boolean
    Public ReadData() As Byte

    ''' <summary>Starts a request; with no connection there is no answer, so ReadSuccess stays False.</summary>
    Public Sub WriteAsyncData(ByVal startAddr As UInt16, ByVal count As UInt16, ByVal funNum As Byte, ByVal state As Object)
        ReadSuccess = False
    End Sub

End Class
