<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Fen_Resultat
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireDeBase = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxRCPrimeAnciennete = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxRcSommeAutresPrimes = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxRCSurSalaire = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxRCSommeAvantageEnNature = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxRcIndemLogServ = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxRcIndemTransServ = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxRcIndemFoncServ = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxRCExoIndemLogement = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxRCExoIndemTransport = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxRCExoIndemFonction = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxRcAutrRevTotalExo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxRCExoTotale = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxRCRemunerationTotale = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireEnArgent = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireBrut = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireBaseFiscale = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxRCAbattementForfaitaire = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireImposable = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxRCCnssCalcule = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxRCCnssAPayer = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxRCIutsBrut = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxRCIutsNet = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxRCSalaireNetCalcule = New System.Windows.Forms.TextBox()
        Me.ButtonApercu = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Salaire De Base :"
        '
        'TextBoxRCSalaireDeBase
        '
        Me.TextBoxRCSalaireDeBase.Location = New System.Drawing.Point(252, 15)
        Me.TextBoxRCSalaireDeBase.Name = "TextBoxRCSalaireDeBase"
        Me.TextBoxRCSalaireDeBase.ReadOnly = True
        Me.TextBoxRCSalaireDeBase.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCSalaireDeBase.TabIndex = 1
        Me.TextBoxRCSalaireDeBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Prime d'Ancienneté :"
        '
        'TextBoxRCPrimeAnciennete
        '
        Me.TextBoxRCPrimeAnciennete.Location = New System.Drawing.Point(252, 45)
        Me.TextBoxRCPrimeAnciennete.Name = "TextBoxRCPrimeAnciennete"
        Me.TextBoxRCPrimeAnciennete.ReadOnly = True
        Me.TextBoxRCPrimeAnciennete.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCPrimeAnciennete.TabIndex = 3
        Me.TextBoxRCPrimeAnciennete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(230, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Somme Des Autres Primes :"
        '
        'TextBoxRcSommeAutresPrimes
        '
        Me.TextBoxRcSommeAutresPrimes.Location = New System.Drawing.Point(252, 75)
        Me.TextBoxRcSommeAutresPrimes.Name = "TextBoxRcSommeAutresPrimes"
        Me.TextBoxRcSommeAutresPrimes.ReadOnly = True
        Me.TextBoxRcSommeAutresPrimes.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRcSommeAutresPrimes.TabIndex = 5
        Me.TextBoxRcSommeAutresPrimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Sur Salaire :"
        '
        'TextBoxRCSurSalaire
        '
        Me.TextBoxRCSurSalaire.Location = New System.Drawing.Point(252, 105)
        Me.TextBoxRCSurSalaire.Name = "TextBoxRCSurSalaire"
        Me.TextBoxRCSurSalaire.ReadOnly = True
        Me.TextBoxRCSurSalaire.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCSurSalaire.TabIndex = 7
        Me.TextBoxRCSurSalaire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(230, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Somme Des Avantages En Nature :"
        '
        'TextBoxRCSommeAvantageEnNature
        '
        Me.TextBoxRCSommeAvantageEnNature.Location = New System.Drawing.Point(252, 135)
        Me.TextBoxRCSommeAvantageEnNature.Name = "TextBoxRCSommeAvantageEnNature"
        Me.TextBoxRCSommeAvantageEnNature.ReadOnly = True
        Me.TextBoxRCSommeAvantageEnNature.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCSommeAvantageEnNature.TabIndex = 9
        Me.TextBoxRCSommeAvantageEnNature.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 17)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Logement :"
        '
        'TextBoxRcIndemLogServ
        '
        Me.TextBoxRcIndemLogServ.Location = New System.Drawing.Point(252, 165)
        Me.TextBoxRcIndemLogServ.Name = "TextBoxRcIndemLogServ"
        Me.TextBoxRcIndemLogServ.ReadOnly = True
        Me.TextBoxRcIndemLogServ.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRcIndemLogServ.TabIndex = 11
        Me.TextBoxRcIndemLogServ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 198)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(230, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Transport :"
        '
        'TextBoxRcIndemTransServ
        '
        Me.TextBoxRcIndemTransServ.Location = New System.Drawing.Point(252, 195)
        Me.TextBoxRcIndemTransServ.Name = "TextBoxRcIndemTransServ"
        Me.TextBoxRcIndemTransServ.ReadOnly = True
        Me.TextBoxRcIndemTransServ.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRcIndemTransServ.TabIndex = 13
        Me.TextBoxRcIndemTransServ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(230, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Fonction :"
        '
        'TextBoxRcIndemFoncServ
        '
        Me.TextBoxRcIndemFoncServ.Location = New System.Drawing.Point(252, 225)
        Me.TextBoxRcIndemFoncServ.Name = "TextBoxRcIndemFoncServ"
        Me.TextBoxRcIndemFoncServ.ReadOnly = True
        Me.TextBoxRcIndemFoncServ.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRcIndemFoncServ.TabIndex = 15
        Me.TextBoxRcIndemFoncServ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 258)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(230, 17)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Exonération Logement :"
        '
        'TextBoxRCExoIndemLogement
        '
        Me.TextBoxRCExoIndemLogement.Location = New System.Drawing.Point(252, 255)
        Me.TextBoxRCExoIndemLogement.Name = "TextBoxRCExoIndemLogement"
        Me.TextBoxRCExoIndemLogement.ReadOnly = True
        Me.TextBoxRCExoIndemLogement.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCExoIndemLogement.TabIndex = 17
        Me.TextBoxRCExoIndemLogement.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(230, 17)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Exonération Transport :"
        '
        'TextBoxRCExoIndemTransport
        '
        Me.TextBoxRCExoIndemTransport.Location = New System.Drawing.Point(252, 285)
        Me.TextBoxRCExoIndemTransport.Name = "TextBoxRCExoIndemTransport"
        Me.TextBoxRCExoIndemTransport.ReadOnly = True
        Me.TextBoxRCExoIndemTransport.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCExoIndemTransport.TabIndex = 19
        Me.TextBoxRCExoIndemTransport.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 318)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(230, 17)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Exonération Fonction :"
        '
        'TextBoxRCExoIndemFonction
        '
        Me.TextBoxRCExoIndemFonction.Location = New System.Drawing.Point(252, 315)
        Me.TextBoxRCExoIndemFonction.Name = "TextBoxRCExoIndemFonction"
        Me.TextBoxRCExoIndemFonction.ReadOnly = True
        Me.TextBoxRCExoIndemFonction.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCExoIndemFonction.TabIndex = 21
        Me.TextBoxRCExoIndemFonction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 348)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(230, 17)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Revenu Totalement Exonéré :"
        '
        'TextBoxRcAutrRevTotalExo
        '
        Me.TextBoxRcAutrRevTotalExo.Location = New System.Drawing.Point(252, 345)
        Me.TextBoxRcAutrRevTotalExo.Name = "TextBoxRcAutrRevTotalExo"
        Me.TextBoxRcAutrRevTotalExo.ReadOnly = True
        Me.TextBoxRcAutrRevTotalExo.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRcAutrRevTotalExo.TabIndex = 23
        Me.TextBoxRcAutrRevTotalExo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(432, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(230, 17)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Exonération Totale :"
        '
        'TextBoxRCExoTotale
        '
        Me.TextBoxRCExoTotale.Location = New System.Drawing.Point(672, 15)
        Me.TextBoxRCExoTotale.Name = "TextBoxRCExoTotale"
        Me.TextBoxRCExoTotale.ReadOnly = True
        Me.TextBoxRCExoTotale.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCExoTotale.TabIndex = 25
        Me.TextBoxRCExoTotale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(432, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(230, 17)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Remunération Totale :"
        '
        'TextBoxRCRemunerationTotale
        '
        Me.TextBoxRCRemunerationTotale.Location = New System.Drawing.Point(672, 45)
        Me.TextBoxRCRemunerationTotale.Name = "TextBoxRCRemunerationTotale"
        Me.TextBoxRCRemunerationTotale.ReadOnly = True
        Me.TextBoxRCRemunerationTotale.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCRemunerationTotale.TabIndex = 27
        Me.TextBoxRCRemunerationTotale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(432, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(230, 17)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Remunération En Argent :"
        '
        'TextBoxRCSalaireEnArgent
        '
        Me.TextBoxRCSalaireEnArgent.Location = New System.Drawing.Point(672, 75)
        Me.TextBoxRCSalaireEnArgent.Name = "TextBoxRCSalaireEnArgent"
        Me.TextBoxRCSalaireEnArgent.ReadOnly = True
        Me.TextBoxRCSalaireEnArgent.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCSalaireEnArgent.TabIndex = 29
        Me.TextBoxRCSalaireEnArgent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(432, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(230, 17)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Salaire Brut Fiscal :"
        '
        'TextBoxRCSalaireBrut
        '
        Me.TextBoxRCSalaireBrut.Location = New System.Drawing.Point(672, 105)
        Me.TextBoxRCSalaireBrut.Name = "TextBoxRCSalaireBrut"
        Me.TextBoxRCSalaireBrut.ReadOnly = True
        Me.TextBoxRCSalaireBrut.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCSalaireBrut.TabIndex = 31
        Me.TextBoxRCSalaireBrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(432, 138)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(230, 17)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Salaire De Base Fiscale :"
        '
        'TextBoxRCSalaireBaseFiscale
        '
        Me.TextBoxRCSalaireBaseFiscale.Location = New System.Drawing.Point(672, 135)
        Me.TextBoxRCSalaireBaseFiscale.Name = "TextBoxRCSalaireBaseFiscale"
        Me.TextBoxRCSalaireBaseFiscale.ReadOnly = True
        Me.TextBoxRCSalaireBaseFiscale.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCSalaireBaseFiscale.TabIndex = 33
        Me.TextBoxRCSalaireBaseFiscale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(432, 168)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(230, 17)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Abattement Forfaitaire :"
        '
        'TextBoxRCAbattementForfaitaire
        '
        Me.TextBoxRCAbattementForfaitaire.Location = New System.Drawing.Point(672, 165)
        Me.TextBoxRCAbattementForfaitaire.Name = "TextBoxRCAbattementForfaitaire"
        Me.TextBoxRCAbattementForfaitaire.ReadOnly = True
        Me.TextBoxRCAbattementForfaitaire.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCAbattementForfaitaire.TabIndex = 35
        Me.TextBoxRCAbattementForfaitaire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(432, 198)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(230, 17)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Salaire Imposable :"
        '
        'TextBoxRCSalaireImposable
        '
        Me.TextBoxRCSalaireImposable.Location = New System.Drawing.Point(672, 195)
        Me.TextBoxRCSalaireImposable.Name = "TextBoxRCSalaireImposable"
        Me.TextBoxRCSalaireImposable.ReadOnly = True
        Me.TextBoxRCSalaireImposable.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCSalaireImposable.TabIndex = 37
        Me.TextBoxRCSalaireImposable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(432, 228)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(230, 17)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Contrôle Cnss :"
        '
        'TextBoxRCCnssCalcule
        '
        Me.TextBoxRCCnssCalcule.Location = New System.Drawing.Point(672, 225)
        Me.TextBoxRCCnssCalcule.Name = "TextBoxRCCnssCalcule"
        Me.TextBoxRCCnssCalcule.ReadOnly = True
        Me.TextBoxRCCnssCalcule.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCCnssCalcule.TabIndex = 39
        Me.TextBoxRCCnssCalcule.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(432, 258)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(230, 17)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Cnss Part Employé :"
        '
        'TextBoxRCCnssAPayer
        '
        Me.TextBoxRCCnssAPayer.Location = New System.Drawing.Point(672, 255)
        Me.TextBoxRCCnssAPayer.Name = "TextBoxRCCnssAPayer"
        Me.TextBoxRCCnssAPayer.ReadOnly = True
        Me.TextBoxRCCnssAPayer.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCCnssAPayer.TabIndex = 41
        Me.TextBoxRCCnssAPayer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(432, 288)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(230, 17)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Iuts Brut :"
        '
        'TextBoxRCIutsBrut
        '
        Me.TextBoxRCIutsBrut.Location = New System.Drawing.Point(672, 285)
        Me.TextBoxRCIutsBrut.Name = "TextBoxRCIutsBrut"
        Me.TextBoxRCIutsBrut.ReadOnly = True
        Me.TextBoxRCIutsBrut.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCIutsBrut.TabIndex = 43
        Me.TextBoxRCIutsBrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(432, 318)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(230, 17)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Iuts Net :"
        '
        'TextBoxRCIutsNet
        '
        Me.TextBoxRCIutsNet.Location = New System.Drawing.Point(672, 315)
        Me.TextBoxRCIutsNet.Name = "TextBoxRCIutsNet"
        Me.TextBoxRCIutsNet.ReadOnly = True
        Me.TextBoxRCIutsNet.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCIutsNet.TabIndex = 45
        Me.TextBoxRCIutsNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(432, 348)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(230, 17)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Salaire Net :"
        '
        'TextBoxRCSalaireNetCalcule
        '
        Me.TextBoxRCSalaireNetCalcule.Location = New System.Drawing.Point(672, 345)
        Me.TextBoxRCSalaireNetCalcule.Name = "TextBoxRCSalaireNetCalcule"
        Me.TextBoxRCSalaireNetCalcule.ReadOnly = True
        Me.TextBoxRCSalaireNetCalcule.Size = New System.Drawing.Size(149, 22)
        Me.TextBoxRCSalaireNetCalcule.TabIndex = 47
        Me.TextBoxRCSalaireNetCalcule.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonApercu
        '
        Me.ButtonApercu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonApercu.Location = New System.Drawing.Point(352, 384)
        Me.ButtonApercu.Name = "ButtonApercu"
        Me.ButtonApercu.Size = New System.Drawing.Size(123, 52)
        Me.ButtonApercu.TabIndex = 48
        Me.ButtonApercu.Text = "Aperçu"
        Me.ButtonApercu.UseVisualStyleBackColor = True
        '
        'Fen_Resultat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 450)
        Me.Controls.Add(Me.ButtonApercu)
        Me.Controls.Add(Me.TextBoxRCSalaireNetCalcule)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBoxRCIutsNet)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBoxRCIutsBrut)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBoxRCCnssAPayer)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBoxRCCnssCalcule)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBoxRCSalaireImposable)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBoxRCAbattementForfaitaire)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBoxRCSalaireBaseFiscale)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBoxRCSalaireBrut)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBoxRCSalaireEnArgent)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBoxRCRemunerationTotale)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBoxRCExoTotale)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxRcAutrRevTotalExo)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxRCExoIndemFonction)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxRCExoIndemTransport)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxRCExoIndemLogement)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxRcIndemFoncServ)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxRcIndemTransServ)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxRcIndemLogServ)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxRCSommeAvantageEnNature)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxRCSurSalaire)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxRcSommeAutresPrimes)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxRCPrimeAnciennete)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxRCSalaireDeBase)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Fen_Resultat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Résultats Du Calcul"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TextBoxRCSalaireDeBase As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxRCPrimeAnciennete As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxRcSommeAutresPrimes As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxRCSurSalaire As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBoxRCSommeAvantageEnNature As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxRcIndemLogServ As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBoxRcIndemTransServ As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBoxRcIndemFoncServ As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBoxRCExoIndemLogement As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TextBoxRCExoIndemTransport As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBoxRCExoIndemFonction As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBoxRcAutrRevTotalExo As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBoxRCExoTotale As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBoxRCRemunerationTotale As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBoxRCSalaireEnArgent As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TextBoxRCSalaireBrut As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TextBoxRCSalaireBaseFiscale As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents TextBoxRCAbattementForfaitaire As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBoxRCSalaireImposable As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents TextBoxRCCnssCalcule As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBoxRCCnssAPayer As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents TextBoxRCIutsBrut As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents TextBoxRCIutsNet As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents TextBoxRCSalaireNetCalcule As TextBox
    Friend WithEvents ButtonApercu As Button
End Class
