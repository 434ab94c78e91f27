''' <summary>
''' Drives the entry window through its controls and checks the figures Calculer leaves, both in the
''' results window's boxes and in the entry window's own fields. Each test starts from Ouvrir, so no
''' window or entry carries over from an earlier test. Entries are typed into text boxes, Calculer
''' is a click on the button, and error boxes are answered through Repondre, whose returned titles
''' are what the validation tests compare. Theories repeat the same steps for each data row, to
''' cover each IUTS bracket and each family-charge count.
''' </summary>
Public Class CalculTests
    Private Shared Sub Calculer(s As Global.IUTS.Fen_Saisie)
        ' The click runs the whole calculation and, when the entries pass, shows the results
        ' window.
        s.ButtonLancerCalcul.PerformClick()
    End Sub

    <Fact>
    Public Sub CalculerRemplitLesResultatsDesChiffresDeReference()
        Dim s = Ouvrir()
        SaisirReference(s)
        Calculer(s)

        Dim r = Formes.Fen_Resultat
        Assert.True(r.Visible)
        ' Base fiscale 230000 is base plus sur-salaire plus prime d'ancienneté (200000 + 20000 +
        ' 10000), and the abattement 57500 is 25 % of it for a non-cadre.
        Dim attendu = {
            (r.TextBoxRCSalaireDeBase, "200000"), (r.TextBoxRCPrimeAnciennete, "10000"),
            (r.TextBoxRcSommeAutresPrimes, "5000"), (r.TextBoxRCSurSalaire, "20000"),
            (r.TextBoxRCSommeAvantageEnNature, "1500"), (r.TextBoxRcIndemLogServ, "50000"),
            (r.TextBoxRcIndemTransServ, "15000"), (r.TextBoxRcIndemFoncServ, "20000"),
            (r.TextBoxRCExoIndemLogement, "50000"), (r.TextBoxRCExoIndemTransport, "15000"),
            (r.TextBoxRCExoIndemFonction, "15337"), (r.TextBoxRcAutrRevTotalExo, "3100"),
            (r.TextBoxRCExoTotale, "83437"), (r.TextBoxRCRemunerationTotale, "324600"),
            (r.TextBoxRCSalaireEnArgent, "323100"), (r.TextBoxRCSalaireBrut, "306747"),
            (r.TextBoxRCSalaireBaseFiscale, "230000"), (r.TextBoxRCAbattementForfaitaire, "57500"),
            (r.TextBoxRCSalaireImposable, "165800"), (r.TextBoxRCCnssCalcule, "17853"),
            (r.TextBoxRCCnssAPayer, "17853"), (r.TextBoxRCIutsBrut, "21297"),
            (r.TextBoxRCIutsNet, "19167"), (r.TextBoxRCSalaireNetCalcule, "286080")}
        For Each b In attendu
            Assert.Equal(b.Item2, b.Item1.Text)
        Next
    End Sub

    <Fact>
    Public Sub UnSecondCalculerMontreLesNouveauxChiffresDansLaFenetreOuverte()
        Dim s = Ouvrir()
        SaisirReference(s)
        Calculer(s)
        ' Only the base changes and the other reference entries stay, so the second click must
        ' refresh the window already on screen.
        s.TextBoxSalaireBase.Text = "300000"
        Calculer(s)

        Assert.Equal("300000", Formes.Fen_Resultat.TextBoxRCSalaireDeBase.Text)
        Assert.Equal("368049", Formes.Fen_Resultat.TextBoxRCSalaireNetCalcule.Text)
    End Sub

    <Fact>
    Public Sub CalculerSansCadreOuSansSalaireDitPourquoiEtNOuvreRien()
        Dim s = Ouvrir()
        s.TextBoxSalaireBase.Text = "200000"
        ' No cadre answer is chosen yet, so the check fails even with a salary; a zero salary
        ' below raises a box with the same title.
        Assert.Equal({"Erreur Cadre Supérieur"}, Repondre(Sub() Calculer(s)))
        s.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        s.TextBoxSalaireBase.Text = "0"
        Assert.Equal({"Erreur Cadre Supérieur"}, Repondre(Sub() Calculer(s)))

        ' Since Ouvrir disposed every window, a failed Calculer must leave no results window open.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Global.IUTS.Fen_Resultat)
    End Sub

    <Fact>
    Public Sub UneSaisieNonNumeriqueDitPourquoiEtRevientAZeroEnQuittantLaCase()
        Dim s = Ouvrir()
        ' Focus must be in the box first, so that moving it to the next box runs the check on
        ' leaving.
        s.TextBoxSurSalaire.Focus()
        s.TextBoxSurSalaire.Text = "abc"
        ' The error box comes up while focus moves; Repondre closes it, and the box is then reset
        ' to 0.
        Assert.Equal({"Message d'erreur"}, Repondre(Sub() s.TextBoxPrimeDAnciennete.Focus()))
        Assert.Equal("0", s.TextBoxSurSalaire.Text)
    End Sub

    <Fact>
    Public Sub LaCnssEstPlafonneeOuIgnoree()
        Dim s = Ouvrir()
        s.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        s.TextBoxSalaireBase.Text = "1000000"
        Calculer(s)
        ' 5,5 % of 1000000 would be 55000, yet both CNSS figures stop at 44000.
        Assert.Equal({44000, 44000}, {s.CnssCalcule, s.CnssAPayer})

        ' 5,5 % of 200000 is 11000, above 8 % of the base fiscale 100000: only CnssCalcule is cut.
        s.TextBoxSalaireBase.Text = "100000"
        s.TextBoxIndemniteLogement.Text = "100000"
        Calculer(s)
        Assert.Equal({8000, 11000}, {s.CnssCalcule, s.CnssAPayer})

        ' Without CNSS both figures are zero, whatever the salary and allowance.
        s.CheckBoxSansCnss.Checked = True
        Calculer(s)
        Assert.Equal({0, 0}, {s.CnssCalcule, s.CnssAPayer})
    End Sub

    <Fact>
    Public Sub UnCadreAbatVingtPourCentLesAutresVingtCinq()
        Dim s = Ouvrir()
        s.TextBoxSalaireBase.Text = "200000"
        s.ComboBoxValeurQuestionCadre.SelectedItem = "OUI"
        Calculer(s)
        ' A cadre's abattement is 20 % of 200000; once the answer is NON it becomes 25 %, that is
        ' 50000.
        Assert.Equal(40000, s.ValeurAbattementForfaitaire)
        s.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        Calculer(s)
        Assert.Equal(50000, s.ValeurAbattementForfaitaire)
    End Sub

    ' Without CNSS and with no allowance, the taxable base is three quarters of the base salary.
    <Theory>
    <InlineData(40000, 30000, 0)>
    <InlineData(60000, 45000, 1815)>
    <InlineData(80000, 60000, 3810)>
    <InlineData(120000, 90000, 8160)>
    <InlineData(200000, 150000, 18390)>
    <InlineData(280000, 210000, 30750)>
    <InlineData(400000, 300000, 51930)>
    Public Sub ChaqueTrancheDeLIuts(salaire As Integer, imposable As Integer, iuts As Integer)
        ' Each row reopens the window, so no entry from an earlier row remains.
        Dim s = Ouvrir()
        s.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        s.CheckBoxSansCnss.Checked = True
        s.TextBoxSalaireBase.Text = salaire.ToString()
        Calculer(s)
        Assert.Equal({imposable, iuts}, {s.SalaireImposable, s.IutsBrut})
    End Sub

    <Theory>
    <InlineData(0, 51930)>
    <InlineData(1, 47776)>
    <InlineData(2, 46737)>
    <InlineData(3, 45698)>
    <InlineData(4, 44660)>
    Public Sub LesChargesDeFamilleReduisentLIuts(charges As Integer, iutsNet As Integer)
        Dim s = Ouvrir()
        s.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        s.CheckBoxSansCnss.Checked = True
        s.TextBoxSalaireBase.Text = "400000"
        s.NumericUpDownValeurChargeFamille.Value = charges
        Calculer(s)
        ' The expected figures are 51930 cut by 8 % for one charge, then 10, 12 and 14 %, rounded
        ' to the nearest unit: 51930 × 0,92 = 47775,6 gives 47776.
        Assert.Equal(iutsNet, s.IutsNet)
    End Sub

    <Fact>
    Public Sub UneCaseDecocheeNeCompteRienDansLesAvantagesEnNature()
        Dim s = Ouvrir()
        s.ComboBoxValeurQuestionCadre.SelectedItem = "NON"
        s.TextBoxSalaireBase.Text = "200000"
        s.CheckBoxAjoutFraisReels.Checked = True
        s.TextBoxFraisReelsExposes.Text = "50000"
        s.CheckBoxAjoutDomesticites.Checked = True
        s.TextBoxDomesticites.Text = "10000"
        Calculer(s)
        ' Frais réels count at their entered 50000, while 10000 of domesticité counts as 11900.
        Assert.Equal(50000 + 11900, s.ValeurSommeDesAvantagesEnNature)

        s.CheckBoxAjoutFraisReels.Checked = False
        s.CheckBoxAjoutDomesticites.Checked = False
        Calculer(s)
        ' Unticking drops both, even though their text boxes still hold amounts.
        Assert.Equal(0, s.ValeurSommeDesAvantagesEnNature)
    End Sub
End Class
