Public Class Fen_Resultat
    ''' <summary>
    ''' Fen_Saisie calls Show at the end of every Calculer, also while this window is still open
    ''' from an earlier one, so the boxes take the latest figures here.
    ''' </summary>
    Public Shadows Sub Show()
        TextBoxRCSalaireDeBase.Text = Fen_Saisie.SalaireDeBase
        TextBoxRCPrimeAnciennete.Text = Fen_Saisie.PrimeAnciennete
        TextBoxRcSommeAutresPrimes.Text = Fen_Saisie.SommeAutresPrimes
        TextBoxRCSurSalaire.Text = Fen_Saisie.SurSalaire
        TextBoxRCSommeAvantageEnNature.Text = Fen_Saisie.ValeurSommeDesAvantagesEnNature
        TextBoxRcIndemLogServ.Text = Fen_Saisie.ValeurIndemLogment
        TextBoxRcIndemTransServ.Text = Fen_Saisie.ValeurIndemTransport
        TextBoxRcIndemFoncServ.Text = Fen_Saisie.ValeurIndemFonction
        TextBoxRCExoIndemLogement.Text = Fen_Saisie.ExoIndemLogement
        TextBoxRCExoIndemTransport.Text = Fen_Saisie.ExoIndemTransport
        TextBoxRCExoIndemFonction.Text = Fen_Saisie.ExoIndemFonction
        TextBoxRcAutrRevTotalExo.Text = Fen_Saisie.AutresRevenusExo
        TextBoxRCExoTotale.Text = Fen_Saisie.ExoIndemniteTotale
        TextBoxRCRemunerationTotale.Text = Fen_Saisie.RemunerationTotale
        TextBoxRCSalaireEnArgent.Text = Fen_Saisie.RemunerationEnArgent
        TextBoxRCSalaireBrut.Text = Fen_Saisie.SalaireBrut
        TextBoxRCSalaireBaseFiscale.Text = Fen_Saisie.SalaireBaseFiscal
        TextBoxRCAbattementForfaitaire.Text = Fen_Saisie.ValeurAbattementForfaitaire
        TextBoxRCSalaireImposable.Text = Fen_Saisie.SalaireImposable
        TextBoxRCCnssCalcule.Text = Fen_Saisie.CnssCalcule
        TextBoxRCCnssAPayer.Text = Fen_Saisie.CnssAPayer
        TextBoxRCIutsBrut.Text = Fen_Saisie.IutsBrut
        TextBoxRCIutsNet.Text = Fen_Saisie.IutsNet
        TextBoxRCSalaireNetCalcule.Text = Fen_Saisie.SalaireNetCalcule
        MyBase.Show()
    End Sub

    Private Sub ButtonApercu_Click(sender As Object, e As EventArgs) Handles ButtonApercu.Click
        ' An open preview keeps the pages it drew: redraw them from the figures above.
        Apercu.PrintPreviewControl1.InvalidatePreview()
        Apercu.Show()
    End Sub
End Class
