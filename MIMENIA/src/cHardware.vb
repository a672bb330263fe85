' Reads hardware identifiers through WMI: the processor ID from Win32_Processor and the baseboard
' serial number from Win32_BaseBoard. The two functions share no state, and each returns an empty
' string when no instance reports a value.
Imports System.Management
Public Class cHardware


    Public Shared Function GetProcessorId() As String
        Dim strProcId As String = String.Empty
        Dim query As New System.Management.SelectQuery("Win32_Processor")

        Dim search As New System.Management.ManagementObjectSearcher(query)
        Dim info As System.Management.ManagementObject

        ' With several processors, each non-null ProcessorId overwrites the previous one, so the
        ' last instance enumerated wins.
        For Each info In search.Get()
            If info("ProcessorId") IsNot Nothing Then
                strProcId = info("ProcessorId").ToString()
            End If

        Next

        Return strProcId
    End Function

    Public Shared Function GetMotherBoardID() As String
        Dim strMotherBoardID As String = String.Empty
        Dim serial As New System.Management.SelectQuery("Win32_BaseBoard")

        Dim search As New System.Management.ManagementObjectSearcher(serial)
        Dim info As System.Management.ManagementObject = Nothing

        ' Here too, the last baseboard with a serial number supplies the result.
        For Each info In search.[Get]()
            If info("SerialNumber") IsNot Nothing Then
                strMotherBoardID = info("SerialNumber").ToString()

            End If
        Next
        Return strMotherBoardID
    End Function


End Class
