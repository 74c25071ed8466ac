<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the console shown as the program shows it, its message loop pumped by
''' hand, and the room's side of port 8000.
''' </summary>
Module Pomoc
    ''' <summary>Pumps the message loop (Timer1, Timer2, the worker's events) until warunek holds or 10 s pass.</summary>
    Function Czekaj(warunek As Func(Of Boolean)) As Boolean
        Dim koniec = DateTime.Now.AddSeconds(10)
        Do
            Application.DoEvents()
            If warunek() Then Return True
            Thread.Sleep(10)
        Loop While DateTime.Now < koniec
        Return False
    End Function

    Function Pokaz() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ''' <summary>Sends text to the console's listener as the room computer does.</summary>
    Sub DoKonsoli(tekst As String)
        Using c As New TcpClient("127.0.0.1", 8000)
            Dim b = Text.Encoding.UTF8.GetBytes(tekst)
            c.GetStream.Write(b, 0, b.Length)
        End Using
    End Sub

    ''' <summary>Closes the first message box that opens within 10 s, on whichever thread showed it.</summary>
    Function ZamknijOkno() As Tasks.Task(Of Boolean)
        Return Tasks.Task.Run(Function()
                                  Dim koniec = DateTime.Now.AddSeconds(10)
                                  Do While DateTime.Now < koniec
                                      For Each okno In Application.OpenForms.Cast(Of Form).Where(Function(o) Not TypeOf o Is Form1).ToList()
                                          okno.Invoke(Sub() okno.Close())
                                          Return True
                                      Next
                                      Thread.Sleep(20)
                                  Loop
                                  Return False
                              End Function)
    End Function

    ''' <summary>Every label of the form with its colour, so a test can tell which lights changed.</summary>
    Function Swiatla(c As Control) As String
        Dim wynik = ""
        For Each d As Control In c.Controls
            If TypeOf d Is Label Then wynik &= d.Name & "=" & d.BackColor.Name & " "
            wynik &= Swiatla(d)
        Next
        Return wynik
    End Function
End Module

''' <summary>
''' The room computer's side for the tests: a listener on [::1]:8000 (the test config's "komputer")
''' that keeps each frame the console sends.
''' </summary>
Public Class Pokoj
    Implements IDisposable
    ReadOnly nasluch As New TcpListener(IPAddress.IPv6Loopback, 8000)
    ReadOnly ramki As New Concurrent.BlockingCollection(Of String)

    Sub New()
        nasluch.Start()
        Tasks.Task.Run(AddressOf Odbieraj)
    End Sub

    Private Sub Odbieraj()
        Try
            Do
                Using c = nasluch.AcceptTcpClient(), s = c.GetStream()
                    ' Read up to the closing marker, or until the console closes its connection.
                    Dim tekst = "", bufor(255) As Byte, n = 1
                    Do Until tekst.Contains("<\>") OrElse n = 0
                        n = s.Read(bufor, 0, bufor.Length)
                        tekst &= Text.Encoding.UTF8.GetString(bufor, 0, n)
                    Loop
                    ramki.Add(tekst)
                End Using
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>Clicks the button and returns the frame that reached the room, once the worker is done.</summary>
    Function Klik(f As Form1, przycisk As Button) As String
        przycisk.PerformClick()
        Dim ramka As String = Nothing
        Czekaj(Function() ramki.Count > 0 AndAlso Not f.BackgroundWorker1.IsBusy)
        ramki.TryTake(ramka)
        Return ramka
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        nasluch.Stop()
    End Sub
End Class

''' <summary>
''' Each test of a class that inherits this gets a console shown as the program shows it and a room
''' listening for it; afterwards the window is closed, which frees port 8000, and the room stopped.
''' </summary>
Public MustInherit Class Konsola
    Implements IDisposable
    Protected ReadOnly f As Form1 = Pokaz()
    Protected ReadOnly pokoj As New Pokoj

    Sub Dispose() Implements IDisposable.Dispose
        f.Close()
        pokoj.Dispose()
    End Sub
End Class
