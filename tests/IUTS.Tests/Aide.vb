<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's own default instances, the pointer, and the modal boxes
''' that a test must answer itself.
''' </summary>
Module Aide
    Function Formes() As Global.IUTS.My.MyProject.MyForms
        Return Global.IUTS.My.MyProject.Forms
    End Function

    ''' <summary>Closes what an earlier test left open, then opens the entry window afresh.</summary>
    Function Ouvrir() As Global.IUTS.Fen_Saisie
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        Formes.Fen_Saisie.Show()
        Return Formes.Fen_Saisie
    End Function

    ''' <summary>The reference entries, whose figures were worked by hand.</summary>
    Sub SaisirReference(s As Global.IUTS.Fen_Saisie)
        s.TextBoxSalaireBase.Text = "200000"
        s.TextBoxSurSalaire.Text = "20000"
        s.TextBoxPrimeDAnciennete.Text = "10000"
        s.TextBoxSommeAutresPrimes.Text = "5000"
        s.TextBoxAutresRevenusExo.Text = "3100"
        s.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        s.TextBoxIndemniteLogement.Text = "50000"
        s.TextBoxIndemniteFonction.Text = "20000"
        s.TextBoxIndemniteTransport.Text = "15000"
        s.NumericUpDownValeurChargeFamille.Value = 2
        s.TextBoxVoLogement.Text = "240000"
        s.TextBoxVoTransport.Text = "120000"
    End Sub

    ''' <summary>Pumps the message loop until the condition holds, for five seconds at most.</summary>
    Function Attendre(condition As Func(Of Boolean)) As Boolean
        Dim fin = DateTime.Now.AddSeconds(5)
        While Not condition() AndAlso DateTime.Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ''' <summary>
    ''' Runs the action and answers each modal window that it opens with that window's accept
    ''' button (else its cancel button). Returns the titles of those windows.
    ''' </summary>
    Function Repondre(action As Action, Optional accepter As Boolean = True) As List(Of String)
        Dim titres As New List(Of String)
        Dim vues As New HashSet(Of Form)
        Dim minuterie As New Timer()
        minuterie.Interval = 100
        AddHandler minuterie.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
                    If f.Modal AndAlso f.Visible AndAlso vues.Add(f) Then
                        titres.Add(f.Text)
                        CType(If(accepter, f.AcceptButton, f.CancelButton), Button).PerformClick()
                    End If
                Next
            End Sub
        minuterie.Start()
        Try
            action()
        Finally
            minuterie.Dispose()
        End Try
        Return titres
    End Function

    ''' <summary>Runs xdotool on the test's display and returns what it printed.</summary>
    Function Xdotool(arguments As String) As String
        Dim info As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            Dim sortie = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return sortie.Trim()
        End Using
    End Function
End Module
