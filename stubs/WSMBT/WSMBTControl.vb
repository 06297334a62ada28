' Stand-in for the Modbus TCP control (assembly WSMBT), which cannot be had here. A Modbus
' device is not rebuilt: Connect opens a real TCP connection to the given host and port within
' ConnectTimeout and reports failure, with an error string, when nothing answers.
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
    End Enum

End Namespace

Namespace ModbusTcp

    Public Class WSMBTControl
        Inherits System.ComponentModel.Component

        Private _client As TcpClient
        Private _lastError As String = ""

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
