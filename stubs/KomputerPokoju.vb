' A plain stand-in for the room computer, the machine that drives the escape room's locks, lasers
' and screens and reports solved puzzles back; that machine is not to be had here. On one machine
' beside the console (which holds IPv4 port 8000) it listens on [::1]:8000 and prints the code of
' each command the console sends, answers POŁĄCZ's address with ADRES, and sends each line typed on
' its standard input to the console at 127.0.0.1:8000 as a code, e.g. WTYKI for the solved cables.
Module KomputerPokoju
    Sub Main()
        Dim nasluch As New TcpListener(IPAddress.IPv6Loopback, 8000)
        nasluch.Start()
        Console.WriteLine("Room computer stand-in on [::1]:8000; type a code to send it to the console.")
        Dim odbior As New Thread(Sub() Odbieraj(nasluch)) With {.IsBackground = True}
        odbior.Start()
        Dim linia = Console.ReadLine()
        Do While linia IsNot Nothing
            If linia.Trim() <> "" Then DoKonsoli(linia.Trim())
            linia = Console.ReadLine()
        Loop
    End Sub

    Sub Odbieraj(nasluch As TcpListener)
        Do
            Using c = nasluch.AcceptTcpClient(), s = c.GetStream()
                ' Read up to the closing marker, or until the console closes its connection.
                Dim tekst = "", bufor(255) As Byte, n = 1
                Do Until tekst.Contains("<\>") OrElse n = 0
                    n = s.Read(bufor, 0, bufor.Length)
                    tekst &= Encoding.UTF8.GetString(bufor, 0, n)
                Loop
                Dim kod = tekst.Replace("</>", "").Replace("<\>", "").Trim()
                Console.WriteLine(kod)
                ' POŁĄCZ sends the console's own address; the answer goes to the loopback, never there.
                Dim adres As IPAddress = Nothing
                If IPAddress.TryParse(kod, adres) Then DoKonsoli("ADRES")
            End Using
        Loop
    End Sub

    Sub DoKonsoli(kod As String)
        Try
            Using c As New TcpClient("127.0.0.1", 8000)
                Dim b = Encoding.UTF8.GetBytes("</> " & kod & " <\>")
                c.GetStream().Write(b, 0, b.Length)
            End Using
        Catch ex As SocketException
            Console.WriteLine(ex.Message)
        End Try
    End Sub
End Module
