''' <summary>The service panel's pairs of buttons and their lights.</summary>
Public Class SerwisTest
    Inherits Konsola

    <Fact>
    Sub Open_SendsAndTurnsItsLightGreen_Close_SendsAndTurnsItRed()
        ' Klik waits both for the frame and for BackgroundWorker1 to finish, so the light can be
        ' checked at once, without Czekaj.
        Assert.Equal("</> DRZWI1O <\>", pokoj.Klik(f, f.Button10))
        Assert.Equal(Color.Green, f.Label17.BackColor)
        Assert.Equal("</> DRZWI1Z <\>", pokoj.Klik(f, f.Button9))
        Assert.Equal(Color.Red, f.Label17.BackColor)
    End Sub

    <Fact>
    Sub SmokeMachineOff_TurnsTheSmokeLightRed_AndLeavesDrazekAlone()
        ' FILM2 lights Label16 first, so the last assertion shows that DYMON and DYMOF leave it
        ' green.
        DoKonsoli("</> FILM2 <\>")
        Assert.True(Czekaj(Function() f.Label16.BackColor = Color.Green))
        Assert.Equal("</> DYMON <\>", pokoj.Klik(f, f.Button32))
        Assert.Equal("</> DYMOF <\>", pokoj.Klik(f, f.Button31))
        Assert.Equal(Color.Red, f.Label45.BackColor)
        Assert.Equal(Color.Green, f.Label16.BackColor)
    End Sub
End Class
