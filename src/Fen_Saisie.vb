Public Class Fen_Saisie
    ''' <summary>
    ''' Copied from the RefCal control at each calculation; the calculation itself never reads it.
    ''' </summary>
    Public RefCalValeur As String
    Public SalaireNetCalcule As Integer
    Public SalaireDeBase As Integer
    Public SurSalaire As Integer
    Public PrimeAnciennete As Integer
    Public SommeAutresPrimes As Integer
    ''' <summary>
    ''' Flat-rate deduction rate: 0.2 when the combo box reads "OUI" and 0.25 when it reads "NON".
    ''' The check at the top of ButtonLancerCalcul_Click ensures one of the two applies before the
    ''' rate is used.
    ''' </summary>
    Public ValeurQuestionCadre As Single
    Public ValeurChargeFamille As Integer
    Public ValeurFraisReelsExposes As Integer
    Public ValeurVoLogement As Integer
    Public ValeurVoTransport As Integer
    Public ValeurDomesticite As Integer
    Public ValeurIndemLogment As Integer
    Public ValeurIndemTransport As Integer
    Public ValeurIndemFonction As Integer
    Public AutresRevenusExo As Integer
    ''' <summary>
    ''' Band limits for the IUTS scale. They are reassigned on every calculation rather than at
    ''' declaration, so they are zero until the first click on ButtonLancerCalcul.
    ''' </summary>
    Dim tran0, tran30000, tran30100, tran50000, tran50100, tran80000, tran80100, tran120000,
        tran120100, tran170000, tran170100, tran250000 As Integer

    ''' <summary>
    ''' The public fields from here down are intermediate and final results.
    ''' ButtonLancerCalcul_Click fills them in order, so each holds the last run's value once that
    ''' handler returns.
    ''' </summary>
    Public ValeurSommeDesAvantagesEnNature As Integer
    Public ValeurSommeDesIndemnite As Integer
    Public RemunerationTotale As Integer
    Public RemunerationEnArgent As Integer
    Public SalaireBrutCalculCnss As Integer
    Public SalaireBaseFiscal As Integer
    Public CnssCalcule As Integer
    Public CnssAPayer As Integer
    Public SalaireBrut As Integer
    Public ExoIndemLogement As Integer
    Public ExoIndemTransport As Integer
    Public ExoIndemFonction As Integer
    Public ExoIndemniteTotale As Integer
    Public ValeurAbattementForfaitaire As Integer
    Public SalaireImposable1 As Integer
    Public ResteModulo As Integer
    Public SalaireImposable As Integer
    Public IutsBrut As Integer
    Public IutsNet As Integer
    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub ButtonQuitter_Click(sender As Object, e As EventArgs) Handles ButtonQuitter.Click
        End
    End Sub
    ''' <summary>
    ''' Every amount box starts at "0" and the two optional boxes start hidden. The conversions in
    ''' ButtonLancerCalcul_Click then find a number even in fields the user never touches.
    ''' </summary>
    Public Sub Fen_Saisie_Load(Sender As Object, e As EventArgs) Handles MyBase.Load
        CheckBoxAjoutFraisReels.Checked = False
        CheckBoxAjoutDomesticites.Checked = False
        LabelDomesticites.Hide()
        TextBoxDomesticites.Hide()
        LabelFraisReelsExposes.Hide()
        TextBoxFraisReelsExposes.Hide()
        TextBoxDomesticites.Text = 0
        TextBoxFraisReelsExposes.Text = 0
        TextBoxIndemniteFonction.Text = 0
        TextBoxIndemniteLogement.Text = 0
        TextBoxIndemniteTransport.Text = 0
        TextBoxVoLogement.Text = 0
        TextBoxVoTransport.Text = 0
        TextBoxSalaireBase.Text = 0
        TextBoxSurSalaire.Text = 0
        TextBoxPrimeDAnciennete.Text = 0
        TextBoxSommeAutresPrimes.Text = 0
        TextBoxAutresRevenusExo.Text = 0
    End Sub
    ''' <summary>
    ''' The box is reset to 0 whether it is being shown or hidden. A hidden box therefore always
    ''' contributes zero to the benefits in kind.
    ''' </summary>
    Private Sub CheckBoxAjoutFraisReels_CheckedChanged(sender As Object, e As EventArgs) Handles _
    CheckBoxAjoutFraisReels.CheckedChanged
        If (CheckBoxAjoutFraisReels.Checked = True) Then
            LabelFraisReelsExposes.Show()
            TextBoxFraisReelsExposes.Show()
            TextBoxFraisReelsExposes.Text = 0
        Else
            LabelFraisReelsExposes.Hide()
            TextBoxFraisReelsExposes.Hide()
            TextBoxFraisReelsExposes.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Same show/hide and reset-to-zero pattern as the real-expenses box, for the domestic-staff
    ''' amount.
    ''' </summary>
    Private Sub CheckBoxAjoutDomesticites_CheckedChanged(sender As Object, e As EventArgs) Handles _
    CheckBoxAjoutDomesticites.CheckedChanged
        If (CheckBoxAjoutDomesticites.Checked = True) Then
            LabelDomesticites.Show()
            TextBoxDomesticites.Show()
            TextBoxDomesticites.Text = 0
        Else
            LabelDomesticites.Hide()
            TextBoxDomesticites.Hide()
            TextBoxDomesticites.Text = 0
        End If
    End Sub
    Public Sub TextBoxFraisReelsExposes_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxFraisReelsExposes.Leave
        ' A non-numeric entry is replaced by 0 when focus leaves the box, so the later implicit
        ' String-to-Integer conversion does not meet text. The other _Leave handlers below apply
        ' the same rule to their own boxes.
        If ((IsNumeric(TextBoxFraisReelsExposes.Text)) = False Or (TextBoxFraisReelsExposes.Text) = "") Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly + vbInformation, "Message d'erreur")
            TextBoxFraisReelsExposes.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Returns the smallest of three values, and the equality branches cover ties. For example,
    ''' min3(3, 3, 7) reaches the Nombre1 = Nombre2 test and returns 3. When all three are equal,
    ''' every test fails and the final Else returns Nombre1, which is the common value.
    ''' </summary>
    Public Function min3(ByVal Nombre1 As Integer, ByVal Nombre2 As Integer, ByVal Nombre3 As Integer) As Integer

        If (Nombre1 < Nombre2 And Nombre1 < Nombre3) Then
            Return (Nombre1)
        Else
            If (Nombre2 < Nombre1 And Nombre2 < Nombre3) Then
                Return (Nombre2)
            Else
                If (Nombre3 < Nombre1 And Nombre3 < Nombre2) Then
                    Return (Nombre3)
                Else
                    If (Nombre1 = Nombre2 And Nombre1 < Nombre3) Then
                        Return (Nombre1)
                    Else
                        If (Nombre1 = Nombre3 And Nombre1 < Nombre2) Then
                            Return (Nombre1)
                        Else
                            If (Nombre2 = Nombre3 And Nombre2 < Nombre1) Then
                                Return (Nombre2)
                            Else
                                Return (Nombre1)
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Returns the smaller of two values, or Valeur1 when they are equal.
    ''' </summary>
    Public Function min2(ByVal Valeur1 As Integer, ByVal valeur2 As Integer) As Integer
        If (Valeur1 < valeur2) Then
            Return (Valeur1)
        Else
            If (valeur2 < Valeur1) Then
                Return (valeur2)
            Else
                Return (Valeur1)
            End If
        End If
    End Function
    Public Sub ButtonLancerCalcul_Click(Sender As Object, e As EventArgs) Handles _
    ButtonLancerCalcul.Click

        RefCalValeur = RefCal.Text
        SalaireDeBase = TextBoxSalaireBase.Text

        ' In VB And binds tighter than Or, so this reads: the combo box is neither "OUI" nor
        ' "NON", or the base salary is zero. Either case aborts before any field is changed except
        ' RefCalValeur and SalaireDeBase.
        If (ComboBoxValeurQuestionCadre.Text <> "OUI" And ComboBoxValeurQuestionCadre.Text <> "NON" Or
                TextBoxSalaireBase.Text = 0) Then

            MsgBox("Veuillez renseigner la valeur Cadre Supérieur ou  un Salaire de Base different de zéro et au moins égale à 30000",
                        vbOKOnly + vbInformation, "Erreur Cadre Supérieur")
            Exit Sub

        End If
        Me.Cursor = Cursors.AppStarting

        ValeurFraisReelsExposes = TextBoxFraisReelsExposes.Text
        ' The multiplication runs in Double, and assigning to Integer rounds to the nearest whole
        ' number, with halves going to the even neighbour. For example, 48000 gives 200.
        ValeurVoLogement = TextBoxVoLogement.Text * (1 / 240)
        ValeurVoTransport = TextBoxVoTransport.Text * (1 / 240)
        ' The domestic-staff amount is raised by 19 percent; 10000 gives 11900.
        ValeurDomesticite = TextBoxDomesticites.Text * 1.19
        ValeurSommeDesAvantagesEnNature = ValeurFraisReelsExposes + ValeurVoLogement + ValeurVoTransport + ValeurDomesticite

        ValeurIndemFonction = TextBoxIndemniteFonction.Text
        ValeurIndemLogment = TextBoxIndemniteLogement.Text
        ValeurIndemTransport = TextBoxIndemniteTransport.Text
        ValeurSommeDesIndemnite = ValeurIndemFonction + ValeurIndemLogment + ValeurIndemTransport
        tran0 = 0
        tran30000 = 30000
        tran30100 = 30100
        tran50000 = 50000
        tran50100 = 50100
        tran80000 = 80000
        tran80100 = 80100
        tran120000 = 120000
        tran120100 = 120100
        tran170000 = 170000
        tran170100 = 170100
        tran250000 = 250000
        PrimeAnciennete = TextBoxPrimeDAnciennete.Text
        AutresRevenusExo = TextBoxAutresRevenusExo.Text
        SurSalaire = TextBoxSurSalaire.Text
        SommeAutresPrimes = TextBoxSommeAutresPrimes.Text
        ' The total includes AutresRevenusExo, which is added back to the exemptions further down.
        RemunerationTotale = SalaireDeBase + ValeurSommeDesAvantagesEnNature + ValeurSommeDesIndemnite +
            PrimeAnciennete + SommeAutresPrimes + SurSalaire + AutresRevenusExo
        ' Benefits in kind are excluded here because the net salary is built from cash pay only.
        RemunerationEnArgent = RemunerationTotale - ValeurSommeDesAvantagesEnNature
        SalaireBrutCalculCnss = RemunerationTotale
        ' Base salary plus seniority bonus plus SurSalaire. This sum caps the CNSS amount and sets
        ' the flat-rate deduction.
        SalaireBaseFiscal = SalaireDeBase + PrimeAnciennete + SurSalaire

        If (CheckBoxSansCnss.Checked = True) Then
            CnssCalcule = 0
            CnssAPayer = 0
        Else
            ' Two CNSS figures are kept. CnssCalcule also caps at 8 percent of SalaireBaseFiscal
            ' and is the one deducted before tax. CnssAPayer drops that cap and is the one
            ' deducted from net pay. Example: total 200000 and fiscal base 100000 give min3(11000,
            ' 44000, 8000) = 8000, while CnssAPayer = min2(11000, 44000) = 11000.
            CnssCalcule = min3((CInt(SalaireBrutCalculCnss * 0.055)), 44000, CInt(SalaireBaseFiscal * 0.08))
            CnssAPayer = min2((CInt(SalaireBrutCalculCnss * 0.055)), 44000)
        End If

        SalaireBrut = RemunerationTotale - CnssCalcule
        ' Each allowance is exempt only up to the least of its actual amount, a fixed ceiling and
        ' a share of SalaireBrut. For example, a housing allowance of 60000 with SalaireBrut
        ' 250000 gives min3(60000, 75000, 50000) = 50000.
        ExoIndemLogement = min3(ValeurIndemLogment, 75000, CInt(SalaireBrut * 0.2))
        ExoIndemTransport = min3(ValeurIndemTransport, 30000, CInt(SalaireBrut * 0.05))
        ExoIndemFonction = min3(ValeurIndemFonction, 50000, CInt(SalaireBrut * 0.05))
        ExoIndemniteTotale = ExoIndemFonction + ExoIndemLogement + ExoIndemTransport + AutresRevenusExo

        If (ComboBoxValeurQuestionCadre.Text = "OUI") Then ValeurQuestionCadre = 0.2F
        If (ComboBoxValeurQuestionCadre.Text = "NON") Then ValeurQuestionCadre = 0.25F

        ' Example: fiscal base 100000 with "NON" gives 25000; with "OUI" it gives 20000.
        ValeurAbattementForfaitaire = CInt(SalaireBaseFiscal * ValeurQuestionCadre)
        SalaireImposable1 = SalaireBrut - ExoIndemniteTotale - ValeurAbattementForfaitaire
        ' Drops the last two digits so that the taxable amount is a multiple of 100; 123456 leaves
        ' 56 and becomes 123400.
        ResteModulo = SalaireImposable1 Mod 100
        SalaireImposable = SalaireImposable1 - ResteModulo

        ' Because SalaireImposable is a multiple of 100 here, no value can fall in the gaps
        ' between bands, such as 30001 to 30099. Each added constant is the tax on all lower
        ' bands: 20000 × 0.121 = 2420, then 2420 + 30000 × 0.139 = 6590, then 6590 + 40000 × 0.157
        ' = 12870, then 12870 + 50000 × 0.184 = 22070, then 22070 + 80000 × 0.217 = 39430.
        ' Example: 100000 gives 20000 × 0.157 + 6590 = 9730.
        If (SalaireImposable >= tran0 And SalaireImposable <= tran30000) Then
            IutsBrut = 0
        ElseIf (SalaireImposable >= tran30100 And SalaireImposable <= tran50000) Then
            IutsBrut = CInt((SalaireImposable - tran30000) * 0.121)
        ElseIf (SalaireImposable >= tran50100 And SalaireImposable <= tran80000) Then
            IutsBrut = CInt((SalaireImposable - tran50000) * 0.139 + 2420)
        ElseIf (SalaireImposable >= tran80100 And SalaireImposable <= tran120000) Then
            IutsBrut = CInt((SalaireImposable - tran80000) * 0.157 + 6590)
        ElseIf (SalaireImposable >= tran120100 And SalaireImposable <= tran170000) Then
            IutsBrut = CInt((SalaireImposable - tran120000) * 0.184 + 12870)
        ElseIf (SalaireImposable >= tran170100 And SalaireImposable <= tran250000) Then
            IutsBrut = CInt((SalaireImposable - tran170000) * 0.217 + 22070)
        Else
            IutsBrut = CInt((SalaireImposable - tran250000) * 0.25 + 39430)
        End If

        ' The spinner value is read as a whole count of dependants.
        ValeurChargeFamille = Convert.ToInt32(NumericUpDownValeurChargeFamille.Value)

        ' One to four dependants lower the gross tax by 8, 10, 12 or 14 percent. For example, 9730
        ' with two dependants gives 8757.
        If (ValeurChargeFamille = 0) Then
            IutsNet = IutsBrut
        ElseIf (ValeurChargeFamille = 1) Then
            IutsNet = CInt(IutsBrut * 0.92)
        ElseIf (ValeurChargeFamille = 2) Then
            IutsNet = CInt(IutsBrut * 0.9)
        ElseIf (ValeurChargeFamille = 3) Then
            IutsNet = CInt(IutsBrut * 0.88)
        ElseIf (ValeurChargeFamille = 4) Then
            IutsNet = CInt(IutsBrut * 0.86)
        Else
            IutsNet = 0
        End If

        ' Net pay is cash pay minus the CNSS amount to pay and the IUTS after reduction. With the
        ' figures above, CnssAPayer is used here, not the capped CnssCalcule.
        SalaireNetCalcule = RemunerationEnArgent - CnssAPayer - IutsNet

        ' Every result field has been set by this point. The busy cursor set before the
        ' calculation is restored once the result window has been shown.
        Fen_Resultat.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Public Sub TextBoxDomesticites_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxDomesticites.Leave
        If ((IsNumeric(TextBoxDomesticites.Text) = False Or TextBoxDomesticites.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxDomesticites.Text = 0
        End If
    End Sub

    Public Sub TextBoxVoLogement_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxVoLogement.Leave
        If ((IsNumeric(TextBoxVoLogement.Text) = False Or TextBoxVoLogement.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxVoLogement.Text = 0
        End If
    End Sub

    Public Sub TextBoxVoTransport_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxVoTransport.Leave
        If ((IsNumeric(TextBoxVoTransport.Text) = False Or TextBoxVoTransport.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxVoTransport.Text = 0
        End If
    End Sub

    Public Sub TextBoxIndemniteLogement_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxIndemniteLogement.Leave
        If ((IsNumeric(TextBoxIndemniteLogement.Text) = False Or TextBoxIndemniteLogement.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxIndemniteLogement.Text = 0
        End If
    End Sub

    Public Sub TextBoxIndemniteFonction_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxIndemniteFonction.Leave
        If ((IsNumeric(TextBoxIndemniteFonction.Text) = False Or TextBoxIndemniteFonction.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxIndemniteFonction.Text = 0
        End If
    End Sub

    Public Sub TextBoxIndemniteTransport_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxIndemniteTransport.Leave
        If ((IsNumeric(TextBoxIndemniteTransport.Text) = False Or TextBoxIndemniteTransport.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxIndemniteTransport.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one shows a shorter message. It still resets the box to 0,
    ''' which the check in ButtonLancerCalcul_Click then rejects as a zero base salary.
    ''' </summary>
    Public Sub TextBoxSalaireBase_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxSalaireBase.Leave
        If ((IsNumeric(TextBoxSalaireBase.Text) = False Or TextBoxSalaireBase.Text = "")) Then
            MsgBox("Valeur non numérique !", vbOKOnly, "Message d'erreur")
            TextBoxSalaireBase.Text = 0
        End If
    End Sub

    Public Sub TextBoxSurSalaire_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxSurSalaire.Leave
        If ((IsNumeric(TextBoxSurSalaire.Text) = False Or TextBoxSurSalaire.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxSurSalaire.Text = 0
        End If
    End Sub

    Public Sub TextBoxPrimeDAnciennete_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxPrimeDAnciennete.Leave
        If ((IsNumeric(TextBoxPrimeDAnciennete.Text) = False Or TextBoxPrimeDAnciennete.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxPrimeDAnciennete.Text = 0
        End If
    End Sub


    Public Sub TextBoxSommeAutresPrimes_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxSommeAutresPrimes.Leave
        If ((IsNumeric(TextBoxSommeAutresPrimes.Text) = False Or TextBoxSommeAutresPrimes.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxSommeAutresPrimes.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' The other tax-exempt income entered here is added both to the total pay and to the
    ''' exemptions. It therefore raises SalaireBrut without raising the taxable amount.
    ''' </summary>
    Public Sub TextBoxAutresRevenusExo_Leave(sender As Object, e As EventArgs) Handles _
    TextBoxAutresRevenusExo.Leave
        If ((IsNumeric(TextBoxAutresRevenusExo.Text) = False Or TextBoxAutresRevenusExo.Text = "")) Then
            MsgBox("Valeur non numérique ! Veuillez saisir une valeur numérique", vbOKOnly, "Message d'erreur")
            TextBoxAutresRevenusExo.Text = 0
        End If
    End Sub
End Class
