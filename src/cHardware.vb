Imports System.Management
Public Class cHardware
    ''' <summary>
    ''' Queries WMI for Win32_Processor and keeps the processorId of the last instance enumerated,
    ''' returning an empty string when none is found.
    ''' </summary>
    Public Shared Function GetProcessorId() As String
        Dim strProcessorId As String = String.Empty
        Dim query As SelectQuery = New SelectQuery("Win32_processor")
        Dim search As ManagementObjectSearcher = New ManagementObjectSearcher(query)
        Dim info As ManagementObject

        For Each info In search.Get()
            strProcessorId = info("processorId").ToString()
        Next

        Return strProcessorId
    End Function

    ''' <summary>
    ''' Same pattern for Win32_BaseBoard: with several instances the last SerialNumber wins.
    ''' </summary>
    Public Shared Function GetMotherBoardID() As String
        Dim strMotherBoardID As String = String.Empty
        Dim query As New SelectQuery("SELECT * FROM Win32_BaseBoard")
        Dim searcher As New ManagementObjectSearcher(query)
        Dim info As ManagementObject

        For Each info In searcher.Get()
            strMotherBoardID = info("SerialNumber").ToString()
        Next

        Return strMotherBoardID
    End Function
End Class
