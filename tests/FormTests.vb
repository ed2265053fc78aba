Imports AccessControl2.My.MyProject
Imports Xunit

' Drives the default form instances that the program itself uses.
Public Class FormTests

    <Fact>
    Public Sub SettingsMenuOpensSettingsAndDisablesMain()
        ' The settings form is expected to disable the main window while open and to re-enable it
        ' when closed.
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
        ' The about text must have six lines, and the one at index 4 describes the relay-time
        ' feature.
        Assert.Equal(6, about.txtAboutSoftware.Lines.Length)
        Assert.Equal("       -دارای قابلیت تغییر زمان فعال بودن رله", about.txtAboutSoftware.Lines(4))
        Assert.Contains("نسخه 1.2.1", about.txtCopyRight.Text)
        ' The close button disposes the form, so the next use of the default instance creates a
        ' fresh one.
        about.btnClose.PerformClick()
        Assert.True(about.IsDisposed)
        Assert.True(Forms.frmMain.Enabled)
    End Sub

    ' Stands in for the board on a free port, answers one connection with reply and gives back the line it received.
    Private Function StartBoard(ByVal reply As String) As System.Threading.Tasks.Task(Of String)
        Dim board As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        board.Start()
        AccessControl2.My.MySettings.Default("DevicePort") = CType(board.LocalEndpoint, System.Net.IPEndPoint).Port
        ' The listener is started before the task is returned, so a connection made right after
        ' this call is queued rather than refused.
        Return System.Threading.Tasks.Task.Run(
            Function()
                Using client = board.AcceptTcpClient()
                    Dim received = New System.IO.StreamReader(client.GetStream()).ReadLine()
                    Dim writer As New System.IO.StreamWriter(client.GetStream())
                    writer.WriteLine(reply)
                    writer.Flush()
                    ' Stopping after the first reply makes every later connection fail, which the
                    ' second half of RelayActiveTimeReachesBoard relies on.
                    board.Stop()
                    Return received
                End Using
            End Function)
    End Function

    <Fact>
    Public Sub RelayActiveTimeReachesBoard()
        Dim board = StartBoard("OK")
        Forms.frmMain.mnuSetting.PerformClick()
        Dim setting As AccessControl2.frmSetting = Forms.frmSetting
        setting.nudTime.Value = 5
        setting.btnWriteRelayActiveTime.PerformClick()
        ' Result blocks until the board task returns; a value of 5 in nudTime must arrive as 5000,
        ' that is, multiplied by 1000.
        Assert.Equal("RELAYTIME 5000", board.Result)
        Assert.Equal("زمان فعال بودن رله تنظیم شد", Forms.frmMain.lblStatus.Text)
        Assert.True(setting.IsDisposed)
        Assert.True(Forms.frmMain.Enabled)

        ' The board has stopped listening, so it can't be reached now.
        Forms.frmMain.mnuSetting.PerformClick()
        ' The listener has stopped, so the connection is refused; the status shows the unreachable
        ' message, and the main window still ends up enabled.
        Forms.frmSetting.btnWriteRelayActiveTime.PerformClick()
        Assert.Equal("ارتباط با دستگاه برقرار نشد", Forms.frmMain.lblStatus.Text)
        Assert.True(Forms.frmMain.Enabled)
    End Sub

    <Fact>
    Public Sub RelayActiveTimeRefusedByBoard()
        Dim board = StartBoard("ERR")
        Forms.frmMain.WriteRelayActiveTime(3000)
        ' Wait makes sure the board task has read the command and replied before the status is
        ' checked.
        board.Wait()
        Assert.Equal("دستگاه تنظیم را نپذیرفت", Forms.frmMain.lblStatus.Text)
    End Sub
End Class
