Imports AccessControl2.My.MyProject
Imports Xunit

' Drives the default form instances that the program itself uses.
Public Class FormTests

    <Fact>
    Public Sub SettingsMenuOpensSettingsAndDisablesMain()
        Forms.frmMain.mnuSetting.PerformClick()
        Assert.True(Forms.frmSetting.Visible)
        Assert.False(Forms.frmMain.Enabled)
        Forms.frmSetting.Close()
        Assert.True(Forms.frmMain.Enabled)
    End Sub

    <Fact>
    Public Sub AboutMenuShowsAboutUntilClosed()
        Forms.frmMain.mnuAboutSoftware.PerformClick()
        Dim about As AccessControl2.frmAboutSoftware = Forms.frmAboutSoftware
        Assert.True(about.Visible)
        Assert.False(Forms.frmMain.Enabled)
        Assert.Equal(6, about.txtAboutSoftware.Lines.Length)
        Assert.Equal("       -دارای قابلیت تغییر زمان فعال بودن رله", about.txtAboutSoftware.Lines(4))
        Assert.Contains("نسخه 1.2.1", about.txtCopyRight.Text)
        about.btnClose.PerformClick()
        Assert.True(about.IsDisposed)
        Assert.True(Forms.frmMain.Enabled)
    End Sub

    <Fact>
    Public Sub RelayActiveTimeReachesBoard()
        Dim board As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        board.Start()
        AccessControl2.My.MySettings.Default("DevicePort") = CType(board.LocalEndpoint, System.Net.IPEndPoint).Port
        Dim received As String = Nothing
        Dim boardTask = System.Threading.Tasks.Task.Run(
            Sub()
                Using client = board.AcceptTcpClient()
                    received = New System.IO.StreamReader(client.GetStream()).ReadLine()
                    Dim writer As New System.IO.StreamWriter(client.GetStream())
                    writer.WriteLine("OK")
                    writer.Flush()
                End Using
            End Sub)
        Forms.frmMain.mnuSetting.PerformClick()
        Dim setting As AccessControl2.frmSetting = Forms.frmSetting
        setting.nudTime.Value = 5
        setting.btnReadRelayActiveTime.PerformClick()
        boardTask.Wait()
        board.Stop()
        Assert.Equal("RELAYTIME 5000", received)
        Assert.Equal("زمان فعال بودن رله تنظیم شد", Forms.frmMain.lblStatus.Text)
        Assert.True(setting.IsDisposed)
        Assert.True(Forms.frmMain.Enabled)

        ' Nothing listens on the board's port now.
        Forms.frmMain.mnuSetting.PerformClick()
        Forms.frmSetting.btnReadRelayActiveTime.PerformClick()
        Assert.Equal("ارتباط با دستگاه برقرار نشد", Forms.frmMain.lblStatus.Text)
        Assert.True(Forms.frmMain.Enabled)
    End Sub
End Class
