' Runs an operator panel that exchanges short text commands with a room computer over TCP port
' 8000, in frames shaped "</> CODE <\>". Button handlers put a command into wiadomosc and call
' wyslij, which passes it to a BackgroundWorker that opens a fresh connection for each command.
' Timer1 polls for incoming frames on the UI thread, unwraps them and hands the code through the
' same field to komunikacja, which turns status labels green. polaczenie records whether the room
' has reported in and drives Button46's colour. Timer2 counts down from 60 minutes once START is
' sent.
Imports System.ComponentModel
Imports System.Threading.Timer
Imports System.Net.NetworkInformation
Imports System.Net
Imports System.Net.Sockets
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' Holds only the connection accepted in Timer1_Tick and is used on the UI thread. DoWork
    ''' declares its own local of the same name, so sends never touch this field.
    ''' </summary>
    Dim Client As TcpClient
    ''' <summary>
    ''' Holds both the last received code and the next command to send. wyslij hands it to the
    ''' worker when it is called, so a code that arrives during the send does not replace it.
    ''' </summary>
    Dim wiadomosc As String = ""
    ''' <summary>
    ''' Either 0 or 1. A received ADRES sets it to 1, and KONIEC or RESTART set it back to 0.
    ''' Timer1_Tick reads it on every tick to paint Button46 red or green, so a change shows only at
    ''' the next tick.
    ''' </summary>
    Dim polaczenie As Integer = 0
    ''' <summary>
    ''' Countdown state for Timer2. Button45 sets the pair to 60 and 0, and each Timer2 tick takes
    ''' one step off it.
    ''' </summary>
    Dim minuty As Integer = 0
    Dim sekundy As Integer = 0
    ''' <summary>
    ''' Listens on every local address at port 8000, the same port DoWork connects to on the room
    ''' computer. It must be started before Timer1_Tick calls Pending, which throws on a stopped
    ''' listener.
    ''' </summary>
    Dim Listener As New TcpListener(8000)


    Private Sub Form1_FormClosing() Handles Me.FormClosing
        ' Closes the listening socket on port 8000 when the form closes.
        Listener.Stop()
    End Sub
    ''' <summary>
    ''' Both timers and the listener start here. Timer1's first tick is raised by the message loop
    ''' only after Load returns, so the listener is already running when Pending is first called.
    ''' </summary>
    Private Sub Form1_Load() Handles MyBase.Load
        Timer1.Start()
        Listener.Start()
    End Sub
    Private Sub Timer1_Tick() Handles Timer1.Tick
        ' Button46 is repainted on every tick, so it follows polaczenie with at most one tick of
        ' delay.
        If polaczenie = 0 Then
            Button46.BackColor = System.Drawing.Color.Red
        End If
        If polaczenie = 1 Then
            Button46.BackColor = System.Drawing.Color.Green
        End If
        ' Pending does not block, so a tick with no waiting connection only repaints Button46.
        ' When one is waiting, at most one connection is accepted and read per tick.
        If Listener.Pending() Then
            Dim odczyt As String = ""
            Dim poczatek As Integer
            Dim konc As Integer

            Client = Listener.AcceptTcpClient
            Dim str As New StreamReader(Client.GetStream)
            ' The loop ends as soon as Peek returns -1, and whatever has been read by then is
            ' taken as the whole message. The read runs on the UI thread, so the form does not
            ' respond until it finishes.
            Do While str.Peek > -1
                odczyt += Convert.ToChar(str.Read).ToString
            Loop
            ' The connection is closed right after the read, and no reply is ever written back on
            ' it.
            Client.Close()
            If odczyt.Contains("</>") Then
                ' InStr is 1-based and the frame is "</> CODE <\>", so +4 skips the three marker
                ' characters and the space after them. For "</> WTYKI <\>" the start is 1+4 = 5
                ' and konc is 11, so Mid takes 6 characters: "WTYKI ". With no "<\>" after the start
                ' the text is left as it came.
                poczatek = InStr(odczyt, "</>") + 4
                konc = InStr(odczyt, "<\>")
                If konc >= poczatek Then odczyt = Mid(odczyt, poczatek, konc - poczatek)
            End If
            ' Drops the trailing space left before "<\>", e.g. "WTYKI " becomes "WTYKI". Without
            ' the markers the raw text loses its last character as well. An empty read or code
            ' lights nothing.
            If odczyt <> "" Then
                wiadomosc = odczyt.Remove(odczyt.Length - 1)
                ' komunikacja reads the field rather than a parameter, so the assignment has to
                ' come first.
                komunikacja()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Compares the received code with fixed five-letter codes and turns the matching labels green.
    ''' A code that matches none changes nothing, and no branch here turns a label red. ADRES lights
    ''' no label; it sets polaczenie, which Timer1_Tick then shows as Button46 going green.
    ''' </summary>
    Private Sub komunikacja()
        If wiadomosc = "WTYKI" Then
            Label8.BackColor = System.Drawing.Color.Green
            Label34.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "CZARN" Then
            Label50.BackColor = System.Drawing.Color.Green
            Label52.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "START" Then
            Label9.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "ADRES" Then
            polaczenie = 1
        End If
        If wiadomosc = "PENPL" Then
            Label10.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "PENEN" Then
            Label11.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "RDZEN" Then
            Label12.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "PLANE" Then
            Label13.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "TARCZ" Then
            Label14.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "FILM2" Then
            Label16.BackColor = System.Drawing.Color.Green
            Label45.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "SLUZA" Then
            Label17.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "KLUCZ" Then
            Label25.BackColor = System.Drawing.Color.Green
            Label33.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "LASER" Then
            Label24.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "MIKRO" Then
            Label23.BackColor = System.Drawing.Color.Green
            Label38.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "MASKI" Then
            Label22.BackColor = System.Drawing.Color.Green
            Label36.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "KRYSZ" Then
            Label21.BackColor = System.Drawing.Color.Green
            Label19.BackColor = System.Drawing.Color.Green
        End If
        If wiadomosc = "KAMIE" Then
            Label20.BackColor = System.Drawing.Color.Green
            Label43.BackColor = System.Drawing.Color.Green
        End If
    End Sub
    ''' <summary>
    ''' RunWorkerAsync throws if the worker is still busy. A command clicked during a send in
    ''' progress is then not sent, and a message box says so.
    ''' </summary>
    Private Sub wyslij()
        Try
            BackgroundWorker1.RunWorkerAsync(wiadomosc)
            BackgroundWorker1.WorkerSupportsCancellation = True
            BackgroundWorker1.WorkerReportsProgress = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, one command per run. A failed connect or write is caught here and
    ''' shown in a message box. The command is then lost with no retry, and RunWorkerCompleted sees
    ''' no error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try
            ' Every command opens a new connection to the room computer named by the "komputer"
            ' setting in App.config, on the same port 8000 the listener uses, and closes it once the
            ' frame is written.
            Dim Client As New TcpClient(ConfigurationManager.AppSettings("komputer"), 8000)
            Dim str As New StreamWriter(Client.GetStream)
            ' When wiadomosc is "WTYKI" this writes "</> WTYKI <\>", the shape Timer1_Tick
            ' unwraps. Its +4 skips the space after "</>", and its trailing Remove drops the space
            ' before "<\>".
            str.Write("</> " & e.Argument & " <\>")
            str.Flush()
            Client.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The field must be set before wyslij, because wyslij hands the worker what wiadomosc holds
        ' when it is called.
        wiadomosc = "WTYKI" : wyslij()
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ' RESET is sent, and then all 24 labels that komunikacja can turn green are set back to
        ' red at once, without waiting for a reply from the room.
        wiadomosc = "RESET" : wyslij()
        Label50.BackColor = System.Drawing.Color.Red
        Label52.BackColor = System.Drawing.Color.Red
        Label8.BackColor = System.Drawing.Color.Red
        Label9.BackColor = System.Drawing.Color.Red
        Label10.BackColor = System.Drawing.Color.Red
        Label11.BackColor = System.Drawing.Color.Red
        Label12.BackColor = System.Drawing.Color.Red
        Label13.BackColor = System.Drawing.Color.Red
        Label14.BackColor = System.Drawing.Color.Red
        Label16.BackColor = System.Drawing.Color.Red
        Label17.BackColor = System.Drawing.Color.Red
        Label19.BackColor = System.Drawing.Color.Red
        Label20.BackColor = System.Drawing.Color.Red
        Label21.BackColor = System.Drawing.Color.Red
        Label22.BackColor = System.Drawing.Color.Red
        Label23.BackColor = System.Drawing.Color.Red
        Label24.BackColor = System.Drawing.Color.Red
        Label25.BackColor = System.Drawing.Color.Red
        Label33.BackColor = System.Drawing.Color.Red
        Label34.BackColor = System.Drawing.Color.Red
        Label36.BackColor = System.Drawing.Color.Red
        Label38.BackColor = System.Drawing.Color.Red
        Label43.BackColor = System.Drawing.Color.Red
        Label45.BackColor = System.Drawing.Color.Red
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        ' Restarts the countdown at 60:00 each time START is sent, even if Timer2 is already
        ' running.
        wiadomosc = "START" : wyslij()
        minuty = 60
        sekundy = 0
        Timer2.Enabled = True
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' Buttons that only send a code leave the labels alone. A label turns green only when the
        ' room answers with a code komunikacja matches; for example, sending PENPL lights Label10
        ' only when PENPL comes back.
        wiadomosc = "KARTY" : wyslij()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        wiadomosc = "PENPL" : wyslij()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        wiadomosc = "PENEN" : wyslij()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The text sent here is RDZENIE, while komunikacja matches RDZEN. Label12 therefore
        ' depends on the code the room sends back, not on this one.
        wiadomosc = "RDZENIE" : wyslij()

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        wiadomosc = "PLANETY" : wyslij()

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        wiadomosc = "TARCZE" : wyslij()

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        wiadomosc = "DRAZEK" : wyslij()

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        wiadomosc = "KLUCZYKI" : wyslij()

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        wiadomosc = "LASERY" : wyslij()

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        wiadomosc = "MIKROSKOP" : wyslij()

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        wiadomosc = "MASKI" : wyslij()

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        wiadomosc = "KRYSZTALY" : wyslij()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        wiadomosc = "KAMIEN" : wyslij()

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' Each paired open/close button sets its label before the send: green for the first code,
        ' red for the second. The label is not changed back if the send fails. Label34 is also lit
        ' by a received WTYKI, so either path can change it.
        wiadomosc = "LAWKA0" : Label34.BackColor = System.Drawing.Color.Green : wyslij()

    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        wiadomosc = "LAWKAZ" : Label34.BackColor = System.Drawing.Color.Red : wyslij()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Label17 is also turned green by a received SLUZA.
        wiadomosc = "DRZWI1O" : Label17.BackColor = System.Drawing.Color.Green : wyslij()

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        wiadomosc = "DRZWI1Z" : Label17.BackColor = System.Drawing.Color.Red : wyslij()

    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        ' Label33 is also turned green by a received KLUCZ.
        wiadomosc = "OTWORZ" : Label33.BackColor = System.Drawing.Color.Green : wyslij()

    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        wiadomosc = "ZAMKNIJ" : Label33.BackColor = System.Drawing.Color.Red : wyslij()

    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        ' Each label in the pairs that follow is shared with a received code: Label38 with MIKRO,
        ' Label36 with MASKI, Label19 with KRYSZ, Label43 with KAMIE and Label45 with FILM2.
        wiadomosc = "SCHOWEK1O" : Label38.BackColor = System.Drawing.Color.Green : wyslij()

    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        wiadomosc = "SCHOWEK1Z" : Label38.BackColor = System.Drawing.Color.Red : wyslij()

    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        wiadomosc = "SCHOWEK2O" : Label36.BackColor = System.Drawing.Color.Green : wyslij()

    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        wiadomosc = "SCHOWEK2Z" : Label36.BackColor = System.Drawing.Color.Red : wyslij()

    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        wiadomosc = "SCHOWEK3O" : Label19.BackColor = System.Drawing.Color.Green : wyslij()

    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        wiadomosc = "SCHOWEK3Z" : Label19.BackColor = System.Drawing.Color.Red : wyslij()

    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        wiadomosc = "EXITO" : Label43.BackColor = System.Drawing.Color.Green : wyslij()

    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        wiadomosc = "EXITZ" : Label43.BackColor = System.Drawing.Color.Red : wyslij()

    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        wiadomosc = "DYMON" : Label45.BackColor = System.Drawing.Color.Green : wyslij()

    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        wiadomosc = "DYMOF" : Label45.BackColor = System.Drawing.Color.Red : wyslij()

    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        ' DYMMM, and the ZLAS and WLAS codes below, are sent without touching any label.
        wiadomosc = "DYMMM" : wyslij()

    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        wiadomosc = "ZLAS1" : wyslij()

    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        wiadomosc = "ZLAS2" : wyslij()

    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        wiadomosc = "ZLAS3" : wyslij()

    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        wiadomosc = "ZLAS4" : wyslij()

    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        wiadomosc = "ZLAS5" : wyslij()

    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        wiadomosc = "ZLAS6" : wyslij()

    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        wiadomosc = "WLAS1" : wyslij()

    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        wiadomosc = "WLAS2" : wyslij()

    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        wiadomosc = "WLAS3" : wyslij()

    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        wiadomosc = "WLAS4" : wyslij()

    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        wiadomosc = "WLAS5" : wyslij()

    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        wiadomosc = "WLAS6" : wyslij()

    End Sub

    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DomainUpDown2_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click

        Dim host As String

        host = System.Net.Dns.GetHostName()
        Dim ip As String

        ' Takes the first address that DNS lists for this machine's own host name. It is first
        ' shown in a modal message box, which blocks until dismissed, and then sent as the command
        ' text itself. Button46 stays red until the room answers with ADRES.
        ip = System.Net.Dns.GetHostByName(host).AddressList(0).ToString
        MessageBox.Show(ip)
        wiadomosc = ip : wyslij()
    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        ' The spinner's value is appended directly after GLOS with no separator, so the room
        ' receives GLOS followed by the value's text. VOLU below works the same way with the other
        ' spinner.
        wiadomosc = "GLOS" + NumericUpDown2.Value.ToString : wyslij()
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        wiadomosc = "VOLU" + NumericUpDown1.Value.ToString : wyslij()


    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        wiadomosc = "KONIEC" : wyslij()
        ' The indicator drops to red on the next Timer1 tick, without waiting for any answer. It
        ' turns green again only after a new ADRES.
        polaczenie = 0

    End Sub

    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Each tick takes one step off minuty:sekundy, borrowing a minute when sekundy is 0, so the
    ''' first tick from 60:00 gives 59:59. When both reach 0, the next tick disables the timer and
    ''' leaves both labels showing 0.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If sekundy > 0 Then
            sekundy = sekundy - 1
        Else
            If minuty > 0 Then
                minuty = minuty - 1
                sekundy = 59
            Else
                Timer2.Enabled = False
            End If
        End If
        ' The integers are shown as plain text with no padding, so a value of five shows as 5, not
        ' 05.
        Label41.Text = minuty
        Label49.Text = sekundy
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        wiadomosc = "RESTART" : wyslij()
        ' Like KONIEC, RESTART resets polaczenie at once, so Button46 turns red on the next tick.
        polaczenie = 0
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        ' Label50 is also turned green, together with Label52, by a received CZARN.
        wiadomosc = "SKRZO" : Label50.BackColor = System.Drawing.Color.Green : wyslij()
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        wiadomosc = "SKRZZ" : Label50.BackColor = System.Drawing.Color.Red : wyslij()
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        ' The code sent here is the same one komunikacja matches, but nothing lights until the
        ' room sends it back.
        wiadomosc = "CZARN" : wyslij()
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        ' ROBOTO and ROBOTZ are sent without changing any label or the indicator.
        wiadomosc = "ROBOTO" : wyslij()
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        wiadomosc = "ROBOTZ" : wyslij()
    End Sub
End Class
