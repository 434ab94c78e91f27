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
End Class
