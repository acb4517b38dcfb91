' Заглушка (stand-in) веб-сервера программы www.steelcalc.example: отсюда его не достать.
' Запуск: mono Sayt.exe НОМЕР [ПОРТ] - слушает только 127.0.0.1:ПОРТ (по умолчанию 8079) и на запрос
' .../CVersion.inf отдает НОМЕР. Программа идет к нему как к прокси: http_proxy=http://127.0.0.1:ПОРТ.
' (HttpListener под Mono отвергает запрос через прокси с чужим именем хоста, если не слушать все
' адреса, поэтому здесь простой TcpListener.)
Module Sayt
    Sub Main(ByVal Args() As String)
        Dim Nomer As String = Args(0)
        Dim Port As Integer = If(Args.Length > 1, CInt(Args(1)), 8079)
        Dim Server As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, Port)
        Server.Start()
        Console.WriteLine("Sayt: 127.0.0.1:" & Port & ", CVersion.inf = " & Nomer)
        Do
            Using Klient As System.Net.Sockets.TcpClient = Server.AcceptTcpClient()
                Dim Potok As System.Net.Sockets.NetworkStream = Klient.GetStream()
                Dim Chtenie As New System.IO.StreamReader(Potok, System.Text.Encoding.ASCII)
                Dim Zapros As String = Chtenie.ReadLine()
                While Chtenie.ReadLine() <> ""
                End While
                Dim Telo As String = If(Zapros.Split(" "c)(1).EndsWith("/CVersion.inf"), Nomer, "")
                Dim Otvet As Byte() = System.Text.Encoding.ASCII.GetBytes(
                    "HTTP/1.0 " & If(Telo = "", "404 Not Found", "200 OK") & vbCrLf &
                    "Content-Type: text/plain" & vbCrLf &
                    "Content-Length: " & Telo.Length & vbCrLf &
                    "Connection: close" & vbCrLf & vbCrLf & Telo)
                Potok.Write(Otvet, 0, Otvet.Length)
            End Using
        Loop
    End Sub
End Module
