' Stand-in for the access-control board, which is a device and is not rebuilt here.
' Listens on 127.0.0.1 at the port given as its argument (4001 without one) and reads one line
' a connection: "RELAYTIME n", n a whole number, sets the relay active time and is answered OK;
' anything else is answered ERR.
Module Device
    Private relayActiveTime As Integer

    Sub Main(ByVal args() As String)
        Dim port As Integer = 4001
        If args.Length > 0 Then port = CInt(args(0))
        Dim listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, port)
        listener.Start()
        Do
            Using client As System.Net.Sockets.TcpClient = listener.AcceptTcpClient()
                Dim words() As String = (New System.IO.StreamReader(client.GetStream()).ReadLine() & "").Split(" "c)
                Dim writer As New System.IO.StreamWriter(client.GetStream())
                Dim n As Integer
                If words.Length = 2 AndAlso words(0) = "RELAYTIME" AndAlso Integer.TryParse(words(1), Globalization.NumberStyles.None, Nothing, n) Then
                    relayActiveTime = n
                    Console.WriteLine("relay active time: " & relayActiveTime & " ms")
                    writer.WriteLine("OK")
                Else
                    writer.WriteLine("ERR")
                End If
                writer.Flush()
            End Using
        Loop
    End Sub
End Module
