''' <summary>Commands to the room computer named by the "komputer" setting.</summary>
Public Class WysylanieTest
    Inherits Konsola

    <Fact>
    Sub PuzzleCommand_ReachesTheRoomComputerOfTheSetting_Framed()
        Assert.Equal("</> WTYKI <\>", pokoj.Klik(f, f.Button1))
    End Sub

    <Fact>
    Sub FailedSend_IsReportedInAMessageBox_AndTheConsoleGoesOn()
        ' Stopping the room's listener makes the console's send fail, which the test expects to
        ' come out as a message box.
        pokoj.Dispose()
        Dim okno = ZamknijOkno()
        f.Button1.PerformClick()
        ' The worker's box is closed without pumping this thread, so only one thread draws at a time.
        Assert.True(okno.Result)
        Assert.True(Czekaj(Function() Not f.BackgroundWorker1.IsBusy))
        ' KLUCZ lighting Label25 afterwards shows the console's own listener still works after the
        ' failure.
        DoKonsoli("</> KLUCZ <\>")
        Assert.True(Czekaj(Function() f.Label25.BackColor = Color.Green))
        Using pokoj2 As New Pokoj
            Assert.Equal("</> WTYKI <\>", pokoj2.Klik(f, f.Button1))
        End Using
    End Sub

    <Fact>
    Sub Polacz_ShowsThenSendsThisMachinesFirstDnsAddress()
        Dim okno = ZamknijOkno()
        ' ZamknijOkno is started before the click, so the box that POŁĄCZ shows is closed while
        ' Klik waits for the frame.
        Dim ramka = pokoj.Klik(f, f.Button46)
        Assert.True(okno.Result)
        Assert.Equal("</> " & Dns.GetHostByName(Dns.GetHostName()).AddressList(0).ToString & " <\>", ramka)
    End Sub

    <Fact>
    Sub LaserSensors_ActivateAndDeactivate()
        Assert.Equal("</> ZLAS1 <\>", pokoj.Klik(f, f.Button27))
        Assert.Equal("</> WLAS1 <\>", pokoj.Klik(f, f.Button43))
    End Sub

    <Fact>
    Sub MusicPower_SendsEachDialsDigit()
        ' The values 7 and 2 show up as the single digit after VOLU and after GLOS.
        f.NumericUpDown1.Value = 7
        f.NumericUpDown2.Value = 2
        Assert.Equal("</> VOLU7 <\>", pokoj.Klik(f, f.Button48))
        Assert.Equal("</> GLOS2 <\>", pokoj.Klik(f, f.Button47))
    End Sub

    <Fact>
    Sub StartGame_SendsStart_AndTheNextTimer2TickShows59And59()
        Assert.Equal("</> START <\>", pokoj.Klik(f, f.Button45))
        ' Klik returns once the worker is idle; the 59 and 59 appear only on a following Timer2
        ' tick, hence Czekaj.
        Assert.True(Czekaj(Function() f.Label41.Text = "59" AndAlso f.Label49.Text = "59"))
    End Sub
End Class
