Public Class ApercuTests
    ''' <summary>
    ''' Calculer on the reference entries, then the results window's button. Each page drawn adds
    ''' to pages whether it went to the preview.
    ''' </summary>
    Private Shared Function OuvrirApercu(pages As List(Of Boolean)) As Global.IUTS.Apercu
        Dim s = Ouvrir()
        SaisirReference(s)
        s.RefCal.Text = "B-042"
        s.ButtonLancerCalcul.PerformClick()
        Dim a = Formes.Apercu
        AddHandler a.PrintDocumentFichier.PrintPage,
            Sub(o, e) If Not e.HasMorePages Then pages.Add(a.PrintDocumentFichier.PrintController.IsPreview)
        Formes.Fen_Resultat.ButtonApercu.PerformClick()
        Return a
    End Function

    ''' <summary>
    ''' The pixels of the Montants box (x 130 to 410, y 275 to 325 in page units) of the slip, drawn
    ''' afresh into a preview page, whose pixels are page units.
    ''' </summary>
    Private Shared Function BoiteMontants(a As Global.IUTS.Apercu) As List(Of Integer)
        Dim controleur As New Printing.PreviewPrintController()
        a.PrintDocumentFichier.PrintController = controleur
        a.PrintDocumentFichier.Print()
        Dim pixels As New List(Of Integer)
        Using page As New Bitmap(controleur.GetPreviewPageInfo()(0).Image)
            For x = 130 To 409
                For y = 275 To 324
                    pixels.Add(page.GetPixel(x, y).ToArgb())
                Next
            Next
        End Using
        Return pixels
    End Function

    <Fact>
    Public Sub LApercuRendUnePageNommeeDApresLaReference()
        Dim pages As New List(Of Boolean)
        Dim a = OuvrirApercu(pages)
        Assert.True(Attendre(Function() pages.Count > 0))

        Assert.True(a.Visible)
        Assert.Equal({True}, pages)
        Assert.Equal("Contoso Logiciels Bulletin De B-042", a.PrintDocumentFichier.DocumentName)
    End Sub

    <Fact>
    Public Sub ImprimerAnnuleNImprimeRienEtOKImprimeUnePage()
        Dim pages As New List(Of Boolean)
        Dim a = OuvrirApercu(pages)
        Assert.True(Attendre(Function() pages.Count > 0))
        pages.Clear()

        Assert.Equal({"Print"}, Repondre(Sub() a.ButtonImprimer.PerformClick(), accepter:=False))
        Assert.Empty(pages)
        Assert.Equal({"Print"}, Repondre(Sub() a.ButtonImprimer.PerformClick()))
        Assert.Equal({False}, pages)
    End Sub

    ' Above the 30000 cap, 40000 and 50000 of transport have the same exoneration: only the
    ' amount on the Transport line tells them apart.
    <Fact>
    Public Sub LaLigneTransportMontreLIndemniteEtNonSonExoneration()
        Dim s = Ouvrir()
        s.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        s.TextBoxSalaireBase.Text = "1000000"
        s.TextBoxIndemniteTransport.Text = "40000"
        s.ButtonLancerCalcul.PerformClick()
        Formes.Fen_Resultat.ButtonApercu.PerformClick()
        Dim avant = BoiteMontants(Formes.Apercu)
        s.TextBoxIndemniteTransport.Text = "50000"
        s.ButtonLancerCalcul.PerformClick()

        Assert.Equal("30000", Formes.Fen_Resultat.TextBoxRCExoIndemTransport.Text)
        Assert.NotEqual(avant, BoiteMontants(Formes.Apercu))
    End Sub
End Class
