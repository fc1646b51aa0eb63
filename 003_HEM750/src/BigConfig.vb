''' <summary>
''' One block of the controller's configuration registers: ConfigList(i) is the register at
''' the block's base address + i.
''' </summary>
Public Class BigConfig

    Public Name As String
    Public ConfigList As New List(Of Config)

    ''' <summary>
    ''' initValues holds the defaults, one per register (Nothing gives 0 for every register).
    ''' </summary>
    Public Sub New(ByVal initValues() As UInt16, ByVal startAddr As UInt16, ByVal count As Integer, ByVal name As String)
        Me.Name = name
        For i As Integer = 0 To count - 1
            Dim cfg As New Config
            cfg.Address = startAddr + i
            If initValues IsNot Nothing AndAlso i <= initValues.GetUpperBound(0) Then cfg.IndataValue = initValues(i)
            ConfigList.Add(cfg)
        Next
    End Sub

    ''' <summary>Reads the block from the device into ModValue and IndataValue.</summary>
    Public Function ReadConfig() As Boolean
        If Not ReadModValue() Then Return False
        For Each cfg As Config In ConfigList
            cfg.IndataValue = cfg.ModValue
        Next
        Return True
    End Function

    ''' <summary>Reads the block from the device into ModValue only.</summary>
    Public Function ReadModValue() As Boolean
        If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, NorleNix.Common.ComCmd.em3_ReadPara, ConfigList(0).Address, ConfigList.Count, 0, -1, 100) Then Return False
        For i As Integer = 0 To ConfigList.Count - 1
            ConfigList(i).ModValue = Define_750.InData(i)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes each register whose IndataValue differs from ModValue, moving the progress bar
    ''' from barStart over barSpan; the password register only when IFWriteContrPassword is set.
    ''' </summary>
    Public Function WriteConfig(ByVal barStart As Integer, ByVal barSpan As Integer) As Boolean
        For i As Integer = 0 To ConfigList.Count - 1
            Dim cfg As Config = ConfigList(i)
            If cfg.Address = Mod_Enum_750.Addr_Config_2300 + Mod_Enum_750.Config_2300.口令设置 And Not Define_750.IFWriteContrPassword Then Continue For
            If cfg.IndataValue <> cfg.ModValue Then
                If Not Common_750.ReadWriteData(NorleNix.Common.ModAddr, NorleNix.Common.ComCmd.em6_WritePara, cfg.Address, cfg.IndataValue, 0, -1, 100) Then Return False
                cfg.ModValue = cfg.IndataValue
            End If
            NorleNix.Common.ProgressBarShow(barStart + barSpan * (i + 1) \ ConfigList.Count)
        Next
        Return True
    End Function

End Class

''' <summary>One register: what the pages edit and the .hgm file holds, and what the device holds.</summary>
Public Class Config
    Public Address As UInt16
    Public IndataValue As UInt16
    Public ModValue As UInt16
End Class
