''' <summary>Starting and closing the console. Each test closes the windows it shows.</summary>
Public Class StartTest
    <Fact>
    Sub Start_ShowsTheWindow_ListensOnPort8000_AndTimer1PaintsPolaczRed()
        Dim f = Pokaz()
        Try
            Assert.True(f.Visible)
            ' Painting it Gray first means only a later repaint to Red can satisfy the wait.
            f.Button46.BackColor = Color.Gray
            Assert.True(Czekaj(Function() f.Button46.BackColor = Color.Red))
            DoKonsoli("</> NIC <\>")
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Sub Close_FreesPort8000_SoASecondConsoleBindsIt()
        ' The first window is closed before the second is shown, so the second can only receive
        ' KLUCZ if closing freed port 8000.
        Pokaz().Close()
        Dim druga = Pokaz()
        Try
            DoKonsoli("</> KLUCZ <\>")
            Assert.True(Czekaj(Function() druga.Label25.BackColor = Color.Green))
        Finally
            druga.Close()
        End Try
    End Sub
End Class
