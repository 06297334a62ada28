Imports System.Net
Imports System.Net.Sockets
Imports Xunit

Public Class ModbusTests

    Private Shared Function Connect(port As Integer) As CaldeZo.Form1
        Dim f = Global.My.MyProject.Forms.Form1
        f.Show()
        f.ComboBoxModbusProtocol.SelectedIndex = 0
        f.TimeoutBox.Text = "2"
        f.TextBox105.Text = "localhost"
        f.TextBox116.Text = CStr(port)
        f.connectModbus()
        Return f
    End Function

    ''' <summary>The TCP connection turns the status label green when the device answers.</summary>
    <Fact>
    Public Sub Connect_ToAListeningDevice_ShowsConnected()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim f = Connect(CType(listener.LocalEndpoint, IPEndPoint).Port)
        listener.Stop()
        Assert.Equal(Color.Green, f.ConnectionStatusLabel.BackColor)
        Assert.Equal(AppText.UiStrings.ConnectedText(), f.ConnectionStatusLabel.Text)
        f.disconnectModbus()
        Assert.Equal(Color.Red, f.ConnectionStatusLabel.BackColor)
    End Sub

    ''' <summary>With nothing listening, the label turns red and shows the connection's error.</summary>
    <Fact>
    Public Sub Connect_WithNoDevice_ShowsTheError()
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim f = Connect(port)
        Assert.Equal(Color.Red, f.ConnectionStatusLabel.BackColor)
        Assert.NotEqual("", f.ConnectionStatusLabel.Text)
        Assert.NotEqual(AppText.UiStrings.ConnectedText(), f.ConnectionStatusLabel.Text)
    End Sub

End Class
