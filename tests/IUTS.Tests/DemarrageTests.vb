''' <summary>
''' Checks that the splash screen gives way to the entry window once the pointer enters it, and that
''' Quitter ends a separately launched program, moving the real pointer with xdotool.
''' </summary>
Public Class DemarrageTests
    <Fact>
    Public Sub LEcranDeDemarrageMontreLeTitrePuisLaSaisieQuandLePointeurEntre()
        Ouvrir().Hide()
        ' The pointer starts in the corner, outside the splash screen.
        Xdotool("mousemove 0 0")
        Dim ecran = Formes.EcranDemarrage
        ecran.Show()
        Assert.True(Attendre(Function() ecran.Visible))
        Assert.Equal("IUTS", ecran.ApplicationTitle.Text)
        Assert.False(Formes.Fen_Saisie.Visible)

        Dim centre = ecran.PointToScreen(New Point(ecran.ClientSize.Width \ 2, ecran.ClientSize.Height \ 2))
        Xdotool($"mousemove {centre.X} {centre.Y}")

        ' The splash screen is only hidden, not disposed.
        Assert.True(Attendre(Function() Not ecran.Visible))
        Assert.False(ecran.IsDisposed)
        Assert.True(Formes.Fen_Saisie.Visible)
    End Sub

    <Fact>
    Public Sub QuitterTermineLeProgramme()
        Ouvrir().Hide()
        Xdotool("mousemove 0 0")
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IUTS.exe")
        ' The built program runs as its own process under mono, so its exit can be awaited.
        Using programme = Process.Start(New ProcessStartInfo("mono", $"""{exe}""") With {.UseShellExecute = False, .RedirectStandardError = True})
            Try
                Dim fenetre = Function(nom As String) Xdotool($"search --onlyvisible --name ""{nom}""")
                ' The anchored name matches only the splash screen's window.
                Assert.True(Attendre(Function() fenetre("^IUTS$") <> ""))
                Dim ecran = Screen.PrimaryScreen.Bounds
                Xdotool($"mousemove {ecran.Width \ 2} {ecran.Height \ 2}")
                Assert.True(Attendre(Function() fenetre("^Fenetre De Saisie") <> ""))

                ' Clicks inside the window named Quitter.
                Xdotool($"mousemove --window {fenetre("^Quitter$")} 10 10 click 1")

                Assert.True(programme.WaitForExit(10000))
            Finally
                ' A program still running is killed, and its error output is saved to a file.
                If Not programme.HasExited Then programme.Kill()
                IO.File.WriteAllText("/tmp/child.err", programme.StandardError.ReadToEnd())
            End Try
        End Using
    End Sub
End Class
