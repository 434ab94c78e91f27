''' <summary>
''' Apercu prints a one-page payslip, drawn at fixed positions on the printed page. The PrintPage
''' handler reads every figure as text from the Fen_Resultat text boxes and the payslip reference
''' from Fen_Saisie, so those forms must already hold a finished calculation when printing starts.
''' Nothing is computed here, and no state is kept between runs. ButtonImprimer_Click shows the
''' print dialog and starts PrintDocumentFichier.Print only when the user confirms. That call raises
''' PrintPage, which lays out the labels, values and frames.
''' </summary>
Public Class Apercu
    ''' <summary>
    ''' Runs once per printed page and draws the whole payslip in that one pass, because
    ''' e.HasMorePages is never set to True.
    ''' </summary>
    Private Sub PrintDocumentFichier_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocumentFichier.PrintPage
        ' Coordinates are in the print Graphics' default unit, which for printers is hundredths of
        ' an inch. So this title box starts 2.7 inches from the left and is 3.2 by 0.4 inches.
        Dim TitreBulletin As Rectangle = New Rectangle(New Point(270, 30), New Size(320, 40))
        Dim DetailRemunere As Rectangle = New Rectangle(New Point(30, 80), New Size(760, 20))
        ' The upper block is a two-column grid of 20-high cells on a 25 step. For the row at
        ' y=110, the label cell spans x=130 to 410 and the value cell spans x=410 to 690. The next
        ' row starts at y=135.
        Dim Salairedebase As Rectangle = New Rectangle(New Point(130, 110), New Size(280, 20))
        Dim Salairedebase1 As Rectangle = New Rectangle(New Point(410, 110), New Size(280, 20))
        Dim Primeanciennete As Rectangle = New Rectangle(New Point(130, 135), New Size(280, 20))
        Dim Primeanciennete1 As Rectangle = New Rectangle(New Point(410, 135), New Size(280, 20))
        Dim Sommedesautresprimes As Rectangle = New Rectangle(New Point(130, 160), New Size(280, 20))
        Dim Sommedesautresprimes1 As Rectangle = New Rectangle(New Point(410, 160), New Size(280, 20))
        Dim Sommedesavantagesennature As Rectangle = New Rectangle(New Point(130, 185), New Size(280, 20))
        Dim Sommedesavantagesennature1 As Rectangle = New Rectangle(New Point(410, 185), New Size(280, 20))
        Dim Sursalaire As Rectangle = New Rectangle(New Point(130, 210), New Size(280, 20))
        Dim Sursalaire1 As Rectangle = New Rectangle(New Point(410, 210), New Size(280, 20))
        ' The "Indemnités" header is 200 wide at x=310, so it sits centred over the join of the
        ' two 280-wide columns below it.
        Dim Indemnites As Rectangle = New Rectangle(New Point(310, 235), New Size(200, 20))
        Dim Montant As Rectangle = New Rectangle(New Point(130, 255), New Size(280, 20))
        Dim Exoneration As Rectangle = New Rectangle(New Point(410, 255), New Size(280, 20))
        ' These two boxes are 50 high, not 20, to hold three lines each. They end at y=325, which
        ' is exactly where revtotexo begins.
        Dim Logement As Rectangle = New Rectangle(New Point(130, 275), New Size(280, 50))
        Dim Exologement As Rectangle = New Rectangle(New Point(410, 275), New Size(280, 50))
        Dim Exototale As Rectangle = New Rectangle(New Point(130, 345), New Size(560, 20))
        ' Although it is declared after Exototale, revtotexo sits above it: y=325 against y=345.
        Dim revtotexo As Rectangle = New Rectangle(New Point(130, 325), New Size(560, 20))
        ' The lower block uses a 460-wide label cell (x=130 to 590) and a 100-wide value cell
        ' (x=590 to 690). That keeps the same right edge of 690 as the upper block. Rows step by
        ' 20, from y=370 down to the net salary line at y=570.
        Dim Remtotal As Rectangle = New Rectangle(New Point(130, 370), New Size(460, 20))
        Dim Remtotal1 As Rectangle = New Rectangle(New Point(590, 370), New Size(100, 20))
        Dim Remargent As Rectangle = New Rectangle(New Point(130, 390), New Size(460, 20))
        Dim Remargent1 As Rectangle = New Rectangle(New Point(590, 390), New Size(100, 20))
        Dim Salairebrut As Rectangle = New Rectangle(New Point(130, 410), New Size(460, 20))
        Dim Salairebrut1 As Rectangle = New Rectangle(New Point(590, 410), New Size(100, 20))
        Dim Salairefiscale As Rectangle = New Rectangle(New Point(130, 430), New Size(460, 20))
        Dim Salairefiscale1 As Rectangle = New Rectangle(New Point(590, 430), New Size(100, 20))
        Dim Abattement As Rectangle = New Rectangle(New Point(130, 450), New Size(460, 20))
        Dim Abattement1 As Rectangle = New Rectangle(New Point(590, 450), New Size(100, 20))
        Dim Salaireimposable As Rectangle = New Rectangle(New Point(130, 470), New Size(460, 20))
        Dim Salaireimposable1 As Rectangle = New Rectangle(New Point(590, 470), New Size(100, 20))
        Dim Cnsscalc As Rectangle = New Rectangle(New Point(130, 490), New Size(460, 20))
        Dim Cnsscalc1 As Rectangle = New Rectangle(New Point(590, 490), New Size(100, 20))
        Dim part As Rectangle = New Rectangle(New Point(130, 510), New Size(460, 20))
        Dim part1 As Rectangle = New Rectangle(New Point(590, 510), New Size(100, 20))
        Dim Iutsbrut As Rectangle = New Rectangle(New Point(130, 530), New Size(460, 20))
        Dim Iutsbrut1 As Rectangle = New Rectangle(New Point(590, 530), New Size(100, 20))
        Dim Iutsnet As Rectangle = New Rectangle(New Point(130, 550), New Size(460, 20))
        Dim Iutsnet1 As Rectangle = New Rectangle(New Point(590, 550), New Size(100, 20))
        Dim Salairenetcalc As Rectangle = New Rectangle(New Point(130, 570), New Size(560, 20))
        Dim Generaterapport As Rectangle = New Rectangle(New Point(60, 595), New Size(700, 20))
        ' The fonts are created on every page event and disposed at the end of the handler, so
        ' none is held between print runs.
        Dim font As New Font("Calibri", 9)
        Dim font1 As New Font("Verdana", 12)
        Dim font2 As New Font("Verdana", 10)

        ' This format centres text horizontally and pins it to the top of its box. NoClip lets
        ' long text run past the rectangle instead of being cut off. The label and value calls
        ' that pass no format use the default instead, which wraps and clips text to the
        ' rectangle.
        Dim StringCentre As New StringFormat(StringFormatFlags.NoClip)
        StringCentre.LineAlignment = StringAlignment.Near
        StringCentre.Alignment = StringAlignment.Center
        e.Graphics.DrawRectangle(Pens.Black, TitreBulletin)
        ' The reference is read from Fen_Saisie, not Fen_Resultat. vbCrLf puts it on a second line
        ' inside the 40-high title box.
        e.Graphics.DrawString("BULLETIN DE PAIE" & vbCrLf & "Réf. :  " & Fen_Saisie.RefCal.Text & "", font1, Brushes.Blue, TitreBulletin, StringCentre)
        e.Graphics.DrawRectangle(Pens.Black, DetailRemunere)
        e.Graphics.DrawString("Detail Remunération", font1, Brushes.Blue, DetailRemunere, StringCentre)
        e.Graphics.DrawRectangle(Pens.Black, Salairedebase)
        e.Graphics.DrawString("Salaire De Base :", font2, Brushes.Black, Salairedebase)
        e.Graphics.DrawRectangle(Pens.Black, Salairedebase1)
        ' Each value is printed exactly as it appears in the Fen_Resultat text box, with no
        ' parsing or formatting. An empty text box leaves its cell blank.
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCSalaireDeBase.Text, font2, Brushes.Black, Salairedebase1)
        e.Graphics.DrawRectangle(Pens.Black, Primeanciennete)
        e.Graphics.DrawString("Prime d'Ancienneté :", font2, Brushes.Black, Primeanciennete)
        e.Graphics.DrawRectangle(Pens.Black, Primeanciennete1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCPrimeAnciennete.Text, font2, Brushes.Black, Primeanciennete1)
        e.Graphics.DrawRectangle(Pens.Black, Sommedesautresprimes)
        e.Graphics.DrawString("Somme Des Autres Primes :", font2, Brushes.Black, Sommedesautresprimes)
        e.Graphics.DrawRectangle(Pens.Black, Sommedesautresprimes1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRcSommeAutresPrimes.Text, font2, Brushes.Black, Sommedesautresprimes1)
        e.Graphics.DrawRectangle(Pens.Black, Sommedesavantagesennature)
        e.Graphics.DrawString("Somme Des Avantages En Nature :", font2, Brushes.Black, Sommedesavantagesennature)
        e.Graphics.DrawRectangle(Pens.Black, Sommedesavantagesennature1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCSommeAvantageEnNature.Text, font2, Brushes.Black, Sommedesavantagesennature1)
        e.Graphics.DrawRectangle(Pens.Black, Sursalaire)
        e.Graphics.DrawString("Sur Salaire :", font2, Brushes.Black, Sursalaire)
        e.Graphics.DrawRectangle(Pens.Black, Sursalaire1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCSurSalaire.Text, font2, Brushes.Black, Sursalaire1)
        e.Graphics.DrawRectangle(Pens.Black, Indemnites)
        e.Graphics.DrawString("Indemnités", font1, Brushes.Blue, Indemnites, StringCentre)
        e.Graphics.DrawRectangle(Pens.Black, Montant)
        e.Graphics.DrawString("Montants", font1, Brushes.Blue, Montant, StringCentre)
        e.Graphics.DrawRectangle(Pens.Black, Exoneration)
        e.Graphics.DrawString("Exonérations", font1, Brushes.Blue, Exoneration, StringCentre)
        e.Graphics.DrawRectangle(Pens.Black, Logement)
        ' All three allowance amounts share one box, one per line. Each value is appended right
        ' after the colon with no space between them.
        e.Graphics.DrawString("Logement :" & Fen_Resultat.TextBoxRcIndemLogServ.Text & vbCrLf &
                              "Transport  :" & Fen_Resultat.TextBoxRcIndemTransServ.Text & vbCrLf &
                              "Fonction   :" & Fen_Resultat.TextBoxRcIndemFoncServ.Text, font2, Brushes.Black, Logement)
        e.Graphics.DrawRectangle(Pens.Black, Exologement)
        ' This box mirrors the one on its left line for line, so each exemption sits beside the
        ' allowance it belongs to.
        e.Graphics.DrawString("Exonération Logement :" & Fen_Resultat.TextBoxRCExoIndemLogement.Text & vbCrLf &
                              "Exonération Transport  :" & Fen_Resultat.TextBoxRCExoIndemTransport.Text & vbCrLf &
                              "Exonération Fonction   :" & Fen_Resultat.TextBoxRCExoIndemFonction.Text, font2, Brushes.Black, Exologement)
        e.Graphics.DrawRectangle(Pens.Black, revtotexo)
        e.Graphics.DrawString("Revenu Totalement Exonéré :" & Fen_Resultat.TextBoxRcAutrRevTotalExo.Text, font2, Brushes.Black, revtotexo, StringCentre)
        e.Graphics.DrawRectangle(Pens.Black, Exototale)
        e.Graphics.DrawString("Exonération Totale :" & Fen_Resultat.TextBoxRCExoTotale.Text, font2, Brushes.Black, Exototale, StringCentre)
        e.Graphics.DrawRectangle(Pens.Black, Remtotal)
        e.Graphics.DrawString("Remunération Totale :", font2, Brushes.Black, Remtotal)
        e.Graphics.DrawRectangle(Pens.Black, Remtotal1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCRemunerationTotale.Text, font2, Brushes.Black, Remtotal1)
        e.Graphics.DrawRectangle(Pens.Black, Remargent)
        e.Graphics.DrawString("Remunération En Argent :", font2, Brushes.Black, Remargent)
        e.Graphics.DrawRectangle(Pens.Black, Remargent1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCSalaireEnArgent.Text, font2, Brushes.Black, Remargent1)
        e.Graphics.DrawRectangle(Pens.Black, Salairebrut)
        e.Graphics.DrawString("Salaire Brut Fiscal :", font2, Brushes.Black, Salairebrut)
        e.Graphics.DrawRectangle(Pens.Black, Salairebrut1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCSalaireBrut.Text, font2, Brushes.Black, Salairebrut1)
        e.Graphics.DrawRectangle(Pens.Black, Salairefiscale)
        e.Graphics.DrawString("Salaire De Base Fiscale :", font2, Brushes.Black, Salairefiscale)
        e.Graphics.DrawRectangle(Pens.Black, Salairefiscale1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCSalaireBaseFiscale.Text, font2, Brushes.Black, Salairefiscale1)
        e.Graphics.DrawRectangle(Pens.Black, Abattement)
        e.Graphics.DrawString("Abattement Forfaitaire :", font2, Brushes.Black, Abattement)
        e.Graphics.DrawRectangle(Pens.Black, Abattement1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCAbattementForfaitaire.Text, font2, Brushes.Black, Abattement1)
        e.Graphics.DrawRectangle(Pens.Black, Salaireimposable)
        e.Graphics.DrawString("Salaire Imposable :", font2, Brushes.Black, Salaireimposable)
        e.Graphics.DrawRectangle(Pens.Black, Salaireimposable1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCSalaireImposable.Text, font2, Brushes.Black, Salaireimposable1)
        e.Graphics.DrawRectangle(Pens.Black, Cnsscalc)
        e.Graphics.DrawString("Contrôle Cnss :", font2, Brushes.Black, Cnsscalc)
        e.Graphics.DrawRectangle(Pens.Black, Cnsscalc1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCCnssCalcule.Text, font2, Brushes.Black, Cnsscalc1)
        ' The employee's CNSS share and, below it, the net IUTS are the only rows drawn in red,
        ' frame and text alike.
        e.Graphics.DrawRectangle(Pens.Red, part)
        e.Graphics.DrawString("Cnss Part Employé :", font2, Brushes.Red, part)
        e.Graphics.DrawRectangle(Pens.Red, part1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCCnssAPayer.Text, font2, Brushes.Red, part1)
        e.Graphics.DrawRectangle(Pens.Black, Iutsbrut)
        e.Graphics.DrawString("Iuts Brut :", font2, Brushes.Black, Iutsbrut)
        e.Graphics.DrawRectangle(Pens.Black, Iutsbrut1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCIutsBrut.Text, font2, Brushes.Black, Iutsbrut1)
        e.Graphics.DrawRectangle(Pens.Red, Iutsnet)
        e.Graphics.DrawString("Iuts Net :", font2, Brushes.Red, Iutsnet)
        e.Graphics.DrawRectangle(Pens.Red, Iutsnet1)
        e.Graphics.DrawString(Fen_Resultat.TextBoxRCIutsNet.Text, font2, Brushes.Red, Iutsnet1)
        ' The net salary is the last figure on the slip and the only one framed and written in
        ' blue.
        e.Graphics.DrawRectangle(Pens.Blue, Salairenetcalc)
        e.Graphics.DrawString("Salaire Net :" & Fen_Resultat.TextBoxRCSalaireNetCalcule.Text, font2, Brushes.Blue, Salairenetcalc, StringCentre)
        ' The footer frame is drawn with a white pen, so it does not show on white paper. The time
        ' is converted to text with the current culture's date format.
        e.Graphics.DrawRectangle(Pens.White, Generaterapport)
        e.Graphics.DrawString("Généré avec le logiciel Iuts le  " & My.Computer.Clock.LocalTime & " CopyRight Jean Dupont Contact : 00 00 00 00/00 00 00 00", font, Brushes.Black, Generaterapport, StringCentre)
        font.Dispose()
        font1.Dispose()
        font2.Dispose()
        ' The fonts and string format are disposed only after the last DrawString call that uses
        ' them. Moving these lines earlier would make the remaining calls fail.
        StringCentre.Dispose()
        ' The document name is taken from the same Fen_Saisie reference that is printed in the
        ' title.
        PrintDocumentFichier.DocumentName = "Contoso Logiciels Bulletin De " & Fen_Saisie.RefCal.Text
    End Sub

    ''' <summary>
    ''' Runs on each click of the print button. Each click shows the print dialog again.
    ''' </summary>
    Private Sub ButtonImprimer_Click(sender As Object, e As EventArgs) Handles ButtonImprimer.Click
        Dim resultat As DialogResult = PrintDialogFichier.ShowDialog()

        'vérification pour annuler l'impression
        Dim verif As Boolean

        ' verif is True only when the dialog returns OK. Cancel, or closing the dialog, leaves it
        ' False.
        verif = (resultat = DialogResult.OK)


        ' Under Mono the preview control leaves its own controller on the document: print through
        ' the printer's.
        PrintDocumentFichier.PrintController = New Printing.StandardPrintController()
        ' Print raises PrintPage for the single page. It is skipped when the dialog was not
        ' confirmed, even though the print controller above has already been replaced.
        If verif Then PrintDocumentFichier.Print()

    End Sub
End Class
