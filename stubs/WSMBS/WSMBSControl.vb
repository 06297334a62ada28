' Stand-in for the Modbus serial control (assembly WSMBS), which cannot be had here. A Modbus
' device is not rebuilt: Open opens the named serial port with the given settings and reports
' failure, with an error string, when the port cannot be opened.
Imports System.IO.Ports

Namespace WSMBS

    ''' <summary>Framing on the line; the program sets it by number (0-1).</summary>
    Public Enum Mode
        Mode0 = 0
        Mode1 = 1
    End Enum

    ''' <summary>Same order as System.IO.Ports.Parity.</summary>
    Public Enum Parity
        None = 0
        Odd = 1
        Even = 2
    End Enum

    Public Enum Result
        SUCCESS = 0
        OPEN_FAILED = 1
    End Enum

End Namespace

Namespace ModbusSerial

    Public Class WSMBSControl
        Inherits System.ComponentModel.Component

        Private _port As SerialPort
        Private _lastError As String = ""

        Public Property Mode As WSMBS.Mode
        Public Property PortName As String = ""
        Public Property BaudRate As Integer = 9600
        Public Property StopBits As Integer = 1
        Public Property Parity As WSMBS.Parity
        Public Property ResponseTimeout As Integer = 1000

        Public Function Open() As WSMBS.Result
            Close()
            Dim port As SerialPort = Nothing
            Try
                port = New SerialPort(PortName, BaudRate, CType(CInt(Parity), System.IO.Ports.Parity), 8,
                                      CType(StopBits, System.IO.Ports.StopBits))
                port.ReadTimeout = ResponseTimeout
                port.WriteTimeout = ResponseTimeout
                port.Open()
                _port = port
                _lastError = ""
                Return WSMBS.Result.SUCCESS
            Catch ex As Exception
                If port IsNot Nothing Then port.Dispose()
                _lastError = ex.Message
                Return WSMBS.Result.OPEN_FAILED
            End Try
        End Function

        Public Function GetLastErrorString() As String
            Return _lastError
        End Function

        Public Sub Close()
            If _port IsNot Nothing Then _port.Close()
            _port = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
