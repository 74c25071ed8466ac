''' <summary>The codes the room computer sends to the console's port 8000, and what they light.</summary>
Public Class OdbiorTest
    Inherits Konsola

    <Fact>
    Sub FramedCode_LightsItsLabels_UnknownUnframedOrEmptyMessagesLightNothing()
        Dim przed = Swiatla(f)
        DoKonsoli("</> NIEZNANY <\>")
        ' With no frame the last character is cut off: "KLUCZ" becomes "KLUC".
        DoKonsoli("KLUCZ")
        ' A peer that closes without sending, and a start marker with no end marker.
        DoKonsoli("")
        DoKonsoli("</> KLUCZ")
        DoKonsoli("</> KLUCZ <\>")
        Assert.True(Czekaj(Function() f.Label25.BackColor = Color.Green))
        Assert.Equal(przed.Replace("Label25=Red", "Label25=Green").Replace("Label33=Red", "Label33=Green"), Swiatla(f))
    End Sub

    <Fact>
    Sub Adres_TurnsPolaczGreen_KoniecAndRestartTurnItRedOnTheNextTick()
        For Each para In {(f.Button49, "</> KONIEC <\>"), (f.Button50, "</> RESTART <\>")}
            DoKonsoli("</> ADRES <\>")
            Assert.True(Czekaj(Function() f.Button46.BackColor = Color.Green))
            Assert.Equal(para.Item2, pokoj.Klik(f, para.Item1))
            Assert.True(Czekaj(Function() f.Button46.BackColor = Color.Red))
        Next
    End Sub

    <Fact>
    Sub ResetRoom_SendsReset_AndTurnsEveryLightACodeLitRed()
        Dim czerwone = Swiatla(f)
        For Each kod In {"WTYKI", "CZARN", "START", "PENPL", "PENEN", "RDZEN", "PLANE", "TARCZ", "FILM2", "SLUZA", "KLUCZ", "LASER", "MIKRO", "MASKI", "KRYSZ", "KAMIE"}
            DoKonsoli("</> " & kod & " <\>")
        Next
        Assert.True(Czekaj(Function() f.Label43.BackColor = Color.Green))
        Assert.Equal("</> RESET <\>", pokoj.Klik(f, f.Button44))
        Assert.Equal(czerwone, Swiatla(f))
    End Sub
End Class
