' Stand-in for the three web sites the program calls, which can't be reached here: the server banner
' cache, the stats site and the update page. The program's WebClient reaches it as an HTTP proxy on
' 127.0.0.1:8099 (http_proxy), so each request line carries the whole address. Its data files lie
' beside it: players.txt (one player a line: platform, name, then the text of the stats page) and
' update3.html (the update page).

Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module WebServer

    Sub Main()
        Dim listener As New TcpListener(IPAddress.Loopback, 8099)
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream)
                Dim request As String = reader.ReadLine()
                Do While reader.ReadLine() <> ""
                Loop
                Dim type As String = "text/html"
                Dim body As Byte() = Answer(New Uri(request.Split(" "c)(1)), type)
                Dim status As String = If(body Is Nothing, "404 Not Found", "200 OK")
                If body Is Nothing Then body = Encoding.UTF8.GetBytes("<html><body>Not Found</body></html>")
                Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: " & type & vbCrLf &
                    "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

    ''' <summary>The body for an address, or Nothing where no such page is.</summary>
    Function Answer(ByVal address As Uri, ByRef type As String) As Byte()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim parts As String() = address.AbsolutePath.Trim("/"c).Split("/"c)
        If address.Host = "cache.www.gametracker.com" AndAlso parts.Length = 3 AndAlso parts(0) = "server_info" Then
            ' b_350x20_... is a 350 by 20 banner for the server at parts(1).
            Dim size As String() = parts(2).Split("_"c)(1).Split("x"c)
            Using banner As New Bitmap(CInt(size(0)), CInt(size(1))), graphic As Graphics = Graphics.FromImage(banner), png As New MemoryStream()
                graphic.Clear(Color.DarkSlateGray)
                graphic.DrawString(parts(1), SystemFonts.DefaultFont, Brushes.White, 2, 2)
                banner.Save(png, Imaging.ImageFormat.Png)
                type = "image/png"
                Return png.ToArray()
            End Using
        ElseIf address.Host = "bfbc2.elxx.net" AndAlso parts.Length = 3 AndAlso parts(0) = "stats" Then
            Dim name As String = Uri.UnescapeDataString(parts(2))
            For Each line As String In File.ReadAllLines(Path.Combine(folder, "players.txt"))
                Dim fields As String() = line.Split(New Char() {" "c}, 3)
                If fields.Length = 3 AndAlso fields(0) = parts(1) AndAlso fields(1) = name Then
                    Return Encoding.UTF8.GetBytes("<html><body><h1>" & WebUtility.HtmlEncode(name) & "</h1><p>" & WebUtility.HtmlEncode(fields(2)) & "</p></body></html>")
                End If
            Next
            Return Encoding.UTF8.GetBytes("<html><body>Error player not found</body></html>")
        ElseIf address.Host = "launcher.example" AndAlso address.AbsolutePath = "/update3.html" Then
            Return File.ReadAllBytes(Path.Combine(folder, "update3.html"))
        End If
        Return Nothing
    End Function
End Module
