' Stand-in for the Modbus serial control (assembly WSMBS), which cannot be had here. A Modbus
' device is not rebuilt: Open opens the named serial port with the given settings and reports
' failure, with an error string, when the port cannot be opened. ReadInputRegisters sends a
' Modbus RTU request (function 4, CRC-16) and returns the registers' values.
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
        NOT_OPEN = 2
        RESPONSE_FAILED = 3
        EXCEPTION_RESPONSE = 4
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

        ''' <summary>Reads quantity input registers from startAddress (0-based) of the unit into
        ''' values, each 0-65535.</summary>
        Public Function ReadInputRegisters(unitId As Byte, startAddress As Integer, quantity As Integer,
                                           values As Integer()) As WSMBS.Result
            If _port Is Nothing Then _lastError = "Port not open" : Return WSMBS.Result.NOT_OPEN
            Dim request As Byte() = {unitId, 4, CByte(startAddress >> 8 And &HFF), CByte(startAddress And &HFF),
                CByte(quantity >> 8), CByte(quantity And &HFF), 0, 0}
            Dim crc = Crc16(request, 6)
            request(6) = CByte(crc And &HFF) : request(7) = CByte(crc >> 8)
            Try
                _port.DiscardInBuffer()
                _port.Write(request, 0, request.Length)
                Dim header = ReadExactly(3)
                If (header(1) And &H80) <> 0 Then
                    _lastError = "Modbus exception " & header(2)
                    Return WSMBS.Result.EXCEPTION_RESPONSE
                End If
                Dim data = ReadExactly(header(2) + 2)
                For i = 0 To Math.Min(quantity, header(2) \ 2) - 1
                    values(i) = CInt(data(2 * i)) << 8 Or data(2 * i + 1)
                Next
                _lastError = ""
                Return WSMBS.Result.SUCCESS
            Catch ex As Exception
                _lastError = ex.Message
                Return WSMBS.Result.RESPONSE_FAILED
            End Try
        End Function

        Private Function ReadExactly(count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim done = 0
            While done < count
                done += _port.Read(buffer, done, count - done)
            End While
            Return buffer
        End Function

        Private Shared Function Crc16(data As Byte(), length As Integer) As Integer
            Dim crc = &HFFFF
            For i = 0 To length - 1
                crc = crc Xor data(i)
                For b = 1 To 8
                    crc = If((crc And 1) <> 0, (crc >> 1) Xor &HA001, crc >> 1)
                Next
            Next
            Return crc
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
