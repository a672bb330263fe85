' Keeps a module-wide SerialPort that other code can reach. Connect_physicalPort configures and
' opens it, and Deconnect_physicalPort closes it. Both report the outcome as a Boolean instead of
' throwing.
Imports Pos_Butt
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports System
Imports System.IO.Ports
Module SerialPortCommunication
    Public MyPhysicalCOMPort As New SerialPort
    Private MyVirtualCOMPort As New SerialPort
    ''' <summary>
    ''' Sets 9600 baud, 8 data bits, no parity and one stop bit, with a 3-second read timeout and a
    ''' 2-second write timeout, then opens the named port. On any error, such as an unknown or busy
    ''' port, it closes the port if open and returns False.
    ''' </summary>
    Public Function Connect_physicalPort(ByVal PortName As String) As Boolean
        Dim error_message As String = ""
        Try
            MyPhysicalCOMPort.PortName = PortName
            MyPhysicalCOMPort.BaudRate = 9600
            MyPhysicalCOMPort.Parity = Parity.None
            MyPhysicalCOMPort.DataBits = 8
            MyPhysicalCOMPort.StopBits = StopBits.One
            MyPhysicalCOMPort.ReadTimeout = 3000
            MyPhysicalCOMPort.WriteTimeout = 2000
            MyPhysicalCOMPort.Open()
            Return True
        Catch ex As Exception
            If MyPhysicalCOMPort.IsOpen Then
                MyPhysicalCOMPort.Close()
                MyPhysicalCOMPort.Dispose()
            End If
            Return False
        Finally

        End Try
    End Function
    ''' <summary>
    ''' Closes and disposes the shared port when it is open. A port that is already closed still
    ''' counts as success.
    ''' </summary>
    Public Function Deconnect_physicalPort(ByVal PortName As String) As Boolean

        Try
            If MyPhysicalCOMPort.IsOpen Then
                MyPhysicalCOMPort.Close()
                MyPhysicalCOMPort.Dispose()
            End If
            Return True
        Catch ex As Exception
            If MyPhysicalCOMPort.IsOpen Then
                MyPhysicalCOMPort.Close()
                MyPhysicalCOMPort.Dispose()
            End If
            Return False
        Finally

        End Try
    End Function

End Module
