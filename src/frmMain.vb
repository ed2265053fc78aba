''' <summary>
''' Main window: its menu opens the settings and about forms, and WriteRelayActiveTime sends a relay
''' active time in milliseconds to the board over TCP. It reports the result in lblStatus. Each call
''' opens its own connection to the address and port held in My.Settings, writes one line and reads
''' one reply line.
''' </summary>
Public Class frmMain

    Private Sub mnuSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetting.Click
        frmSetting.Show()
    End Sub

    Private Sub mnuAboutSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAboutSoftware.Click
        frmAboutSoftware.Show()
    End Sub

    ''' <summary>
    ''' Any reply other than exactly "OK" shows the refusal message, and so does a connection closed
    ''' with no reply, because ReadLine then returns Nothing, which does not equal "OK".
    ''' </summary>
    Public Sub WriteRelayActiveTime(ByVal milliseconds As Integer)
        ' Sends "RELAYTIME <milliseconds>" to the board and shows the outcome in the status line.
        Try
            Using client As New System.Net.Sockets.TcpClient(My.Settings.DeviceAddress, My.Settings.DevicePort)
                Dim writer As New System.IO.StreamWriter(client.GetStream())
                writer.WriteLine("RELAYTIME " & milliseconds)
                ' StreamWriter buffers, so without Flush the command would stay unsent while
                ' ReadLine waits for the reply.
                writer.Flush()
                If New System.IO.StreamReader(client.GetStream()).ReadLine() = "OK" Then
                    lblStatus.Text = "زمان فعال بودن رله تنظیم شد"
                Else
                    lblStatus.Text = "دستگاه تنظیم را نپذیرفت"
                End If
            End Using
        Catch ex As System.Exception When TypeOf ex Is System.Net.Sockets.SocketException OrElse TypeOf ex Is System.IO.IOException
            ' Only socket and I/O failures are caught, for example a refused connection, and they
            ' show the unreachable message; any other exception propagates to the caller.
            lblStatus.Text = "ارتباط با دستگاه برقرار نشد"
        End Try
    End Sub
End Class
