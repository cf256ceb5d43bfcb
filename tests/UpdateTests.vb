''' <summary>
''' Serves update files from a local server used as the HTTP proxy. It checks that the update tab
''' shows the served version and notes, and reports no connection once the server is stopped.
''' </summary>
Public Class UpdateTests
    Inherits Stand

    <Fact>
    Public Sub CheckShowsTheServersVersionOrNoConnection()
        Dim Server = Global.UpdateServer.UpdateServer.Start(0, IO.Path.Combine(Here, "update"))
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & CType(Server.LocalEndpoint, Net.IPEndPoint).Port)
        Dim Form = StartForm()
        Form.TabControl2.SelectedTab = Form.UpdaterPage
        Try
            Form.UpdateCheck.PerformClick()
        Finally
            Server.Stop()
        End Try
        Assert.StartsWith("1.24 Release", Form.csfac_update.Text)
        Assert.Contains("SpeedHack на лестницах", Form.csfac_update.Text)
        Assert.True(Form.Download.Enabled)

        ' The server has stopped by now, so this check cannot connect.
        Form.UpdateCheck.PerformClick()
        Assert.Equal("Нет соединения", Form.csfac_update.Text)
    End Sub
End Class
