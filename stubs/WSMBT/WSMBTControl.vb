' Stand-in for the Modbus TCP control (assembly WSMBT), which cannot be had here. A Modbus
' device is not rebuilt: Connect opens a real TCP connection to the given host and port within
' ConnectTimeout and reports failure, with an error string, when nothing answers.
' ReadInputRegisters sends a Modbus TCP request (function 4) and returns the registers' values.
Imports System.Net.Sockets

Namespace WSMBT

    ''' <summary>Framing on the connection; the program sets it by number (0-3).</summary>
    Public Enum Mode
        Mode0 = 0
        Mode1 = 1
        Mode2 = 2
        Mode3 = 3
    End Enum

    Public Enum Result
        SUCCESS = 0
        CONNECT_FAILED = 1
        CONNECT_TIMEOUT = 2
        NOT_CONNECTED = 3
        RESPONSE_FAILED = 4
        EXCEPTION_RESPONSE = 5
    End Enum

End Namespace

Namespace ModbusTcp

    Public Class WSMBTControl
        Inherits System.ComponentModel.Component

        Private _client As TcpClient
        Private _lastError As String = ""
        Private _transaction As Integer

        Public Property Mode As WSMBT.Mode
        Public Property ConnectTimeout As Integer = 1000
        Public Property ResponseTimeout As Integer = 1000

        Public ReadOnly Property Connected As Boolean
            Get
                Return _client IsNot Nothing AndAlso _client.Connected
            End Get
        End Property

        Public Function Connect(ipAddress As String, port As Integer) As WSMBT.Result
            Close()
            Dim client As New TcpClient()
            Try
                Dim pending = client.BeginConnect(ipAddress, port, Nothing, Nothing)
                If Not pending.AsyncWaitHandle.WaitOne(Math.Max(ConnectTimeout, 1)) Then
                    client.Close()
                    _lastError = "Connect timed out: " & ipAddress & ":" & port
                    Return WSMBT.Result.CONNECT_TIMEOUT
                End If
                client.EndConnect(pending)
                client.ReceiveTimeout = ResponseTimeout
                client.SendTimeout = ResponseTimeout
                _client = client
                _lastError = ""
                Return WSMBT.Result.SUCCESS
            Catch ex As Exception
                client.Close()
                _lastError = ex.Message
                Return WSMBT.Result.CONNECT_FAILED
            End Try
        End Function

        ''' <summary>Reads quantity input registers from startAddress (0-based) of the unit into
        ''' values, each 0-65535.</summary>
        Public Function ReadInputRegisters(unitId As Byte, startAddress As Integer, quantity As Integer,
                                           values As Integer()) As WSMBT.Result
            If Not Connected Then _lastError = "Not connected" : Return WSMBT.Result.NOT_CONNECTED
            _transaction = (_transaction + 1) And &HFFFF
            Dim request As Byte() = {CByte(_transaction >> 8), CByte(_transaction And &HFF), 0, 0, 0, 6, unitId, 4,
                CByte(startAddress >> 8 And &HFF), CByte(startAddress And &HFF), CByte(quantity >> 8), CByte(quantity And &HFF)}
            Try
                Dim stream = _client.GetStream()
                stream.Write(request, 0, request.Length)
                Dim header = ReadExactly(stream, 9)
                If (header(7) And &H80) <> 0 Then
                    _lastError = "Modbus exception " & header(8)
                    Return WSMBT.Result.EXCEPTION_RESPONSE
                End If
                Dim data = ReadExactly(stream, header(8))
                For i = 0 To Math.Min(quantity, data.Length \ 2) - 1
                    values(i) = CInt(data(2 * i)) << 8 Or data(2 * i + 1)
                Next
                _lastError = ""
                Return WSMBT.Result.SUCCESS
            Catch ex As Exception
                _lastError = ex.Message
                Return WSMBT.Result.RESPONSE_FAILED
            End Try
        End Function

        Private Shared Function ReadExactly(stream As NetworkStream, count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim done = 0
            While done < count
                Dim n = stream.Read(buffer, done, count - done)
                If n = 0 Then Throw New System.IO.EndOfStreamException("Connection closed by the device")
                done += n
            End While
            Return buffer
        End Function

        Public Function GetLastErrorString() As String
            Return _lastError
        End Function

        Public Sub Close()
            If _client IsNot Nothing Then _client.Close()
            _client = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
