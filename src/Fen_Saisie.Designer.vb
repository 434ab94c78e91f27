<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Fen_Saisie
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fen_Saisie))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSansCnss = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownValeurChargeFamille = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxIndemniteTransport = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxIndemniteFonction = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxIndemniteLogement = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxValeurQuestionCadre = New System.Windows.Forms.ComboBox()
        Me.TextBoxAutresRevenusExo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxSommeAutresPrimes = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxPrimeDAnciennete = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxSurSalaire = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxSalaireBase = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxVoTransport = New System.Windows.Forms.TextBox()
        Me.TextBoxVoLogement = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LabelDomesticites = New System.Windows.Forms.Label()
        Me.LabelFraisReelsExposes = New System.Windows.Forms.Label()
        Me.TextBoxDomesticites = New System.Windows.Forms.TextBox()
        Me.TextBoxFraisReelsExposes = New System.Windows.Forms.TextBox()
        Me.CheckBoxAjoutDomesticites = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAjoutFraisReels = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RefCal = New System.Windows.Forms.TextBox()
        Me.ButtonLancerCalcul = New System.Windows.Forms.Button()
        Me.ButtonQuitter = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownValeurChargeFamille, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxSansCnss)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownValeurChargeFamille)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TextBoxIndemniteTransport)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TextBoxIndemniteFonction)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextBoxIndemniteLogement)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ComboBoxValeurQuestionCadre)
        Me.GroupBox1.Controls.Add(Me.TextBoxAutresRevenusExo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBoxSommeAutresPrimes)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBoxPrimeDAnciennete)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxSurSalaire)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxSalaireBase)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(364, 425)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sect. I"
        '
        'CheckBoxSansCnss
        '
        Me.CheckBoxSansCnss.AutoSize = True
        Me.CheckBoxSansCnss.ForeColor = System.Drawing.Color.Red
        Me.CheckBoxSansCnss.Location = New System.Drawing.Point(12, 340)
        Me.CheckBoxSansCnss.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxSansCnss.Name = "CheckBoxSansCnss"
        Me.CheckBoxSansCnss.Size = New System.Drawing.Size(263, 21)
        Me.CheckBoxSansCnss.TabIndex = 20
        Me.CheckBoxSansCnss.Text = "Ne pas tenir compte de la CNSS"
        Me.CheckBoxSansCnss.UseVisualStyleBackColor = True
        '
        'NumericUpDownValeurChargeFamille
        '
        Me.NumericUpDownValeurChargeFamille.Location = New System.Drawing.Point(219, 287)
        Me.NumericUpDownValeurChargeFamille.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDownValeurChargeFamille.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDownValeurChargeFamille.Name = "NumericUpDownValeurChargeFamille"
        Me.NumericUpDownValeurChargeFamille.Size = New System.Drawing.Size(64, 23)
        Me.NumericUpDownValeurChargeFamille.TabIndex = 19
        Me.NumericUpDownValeurChargeFamille.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(183, 267)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 17)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Nombre De Charge"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxIndemniteTransport
        '
        Me.TextBoxIndemniteTransport.Location = New System.Drawing.Point(12, 287)
        Me.TextBoxIndemniteTransport.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxIndemniteTransport.Name = "TextBoxIndemniteTransport"
        Me.TextBoxIndemniteTransport.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxIndemniteTransport.TabIndex = 17
        Me.TextBoxIndemniteTransport.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 267)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 17)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Indem. Transport"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxIndemniteFonction
        '
        Me.TextBoxIndemniteFonction.Location = New System.Drawing.Point(179, 238)
        Me.TextBoxIndemniteFonction.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxIndemniteFonction.Name = "TextBoxIndemniteFonction"
        Me.TextBoxIndemniteFonction.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxIndemniteFonction.TabIndex = 15
        Me.TextBoxIndemniteFonction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(195, 218)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 17)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Indem. Fonction"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxIndemniteLogement
        '
        Me.TextBoxIndemniteLogement.Location = New System.Drawing.Point(12, 238)
        Me.TextBoxIndemniteLogement.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxIndemniteLogement.Name = "TextBoxIndemniteLogement"
        Me.TextBoxIndemniteLogement.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxIndemniteLogement.TabIndex = 13
        Me.TextBoxIndemniteLogement.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 218)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 17)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Indem. Logement"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(191, 148)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Cadre Supérieur ?"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxValeurQuestionCadre
        '
        Me.ComboBoxValeurQuestionCadre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxValeurQuestionCadre.FormattingEnabled = True
        Me.ComboBoxValeurQuestionCadre.Items.AddRange(New Object() {"OUI", "NON"})
        Me.ComboBoxValeurQuestionCadre.Location = New System.Drawing.Point(176, 178)
        Me.ComboBoxValeurQuestionCadre.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxValeurQuestionCadre.MaxDropDownItems = 2
        Me.ComboBoxValeurQuestionCadre.Name = "ComboBoxValeurQuestionCadre"
        Me.ComboBoxValeurQuestionCadre.Size = New System.Drawing.Size(149, 25)
        Me.ComboBoxValeurQuestionCadre.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ComboBoxValeurQuestionCadre, "Est Cadre Supérieur Tout Employé Ayant Un Niveau Supérieur à Bac+2")
        '
        'TextBoxAutresRevenusExo
        '
        Me.TextBoxAutresRevenusExo.Location = New System.Drawing.Point(12, 180)
        Me.TextBoxAutresRevenusExo.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxAutresRevenusExo.Name = "TextBoxAutresRevenusExo"
        Me.TextBoxAutresRevenusExo.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxAutresRevenusExo.TabIndex = 9
        Me.TextBoxAutresRevenusExo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 134)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 42)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Autres Revenus Totalement Exonérés"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxSommeAutresPrimes
        '
        Me.TextBoxSommeAutresPrimes.Location = New System.Drawing.Point(176, 102)
        Me.TextBoxSommeAutresPrimes.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxSommeAutresPrimes.Name = "TextBoxSommeAutresPrimes"
        Me.TextBoxSommeAutresPrimes.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxSommeAutresPrimes.TabIndex = 7
        Me.TextBoxSommeAutresPrimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(176, 82)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Somme Des Autres Primes"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxPrimeDAnciennete
        '
        Me.TextBoxPrimeDAnciennete.Location = New System.Drawing.Point(8, 102)
        Me.TextBoxPrimeDAnciennete.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxPrimeDAnciennete.Name = "TextBoxPrimeDAnciennete"
        Me.TextBoxPrimeDAnciennete.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxPrimeDAnciennete.TabIndex = 5
        Me.TextBoxPrimeDAnciennete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 82)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Prime d'Ancienneté"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxSurSalaire
        '
        Me.TextBoxSurSalaire.Location = New System.Drawing.Point(176, 39)
        Me.TextBoxSurSalaire.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxSurSalaire.Name = "TextBoxSurSalaire"
        Me.TextBoxSurSalaire.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxSurSalaire.TabIndex = 3
        Me.TextBoxSurSalaire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(215, 20)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Sur Salaire"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxSalaireBase
        '
        Me.TextBoxSalaireBase.Location = New System.Drawing.Point(8, 39)
        Me.TextBoxSalaireBase.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxSalaireBase.Name = "TextBoxSalaireBase"
        Me.TextBoxSalaireBase.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxSalaireBase.TabIndex = 1
        Me.TextBoxSalaireBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Salaire De Base"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Info"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxVoTransport)
        Me.GroupBox2.Controls.Add(Me.TextBoxVoLogement)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.LabelDomesticites)
        Me.GroupBox2.Controls.Add(Me.LabelFraisReelsExposes)
        Me.GroupBox2.Controls.Add(Me.TextBoxDomesticites)
        Me.GroupBox2.Controls.Add(Me.TextBoxFraisReelsExposes)
        Me.GroupBox2.Controls.Add(Me.CheckBoxAjoutDomesticites)
        Me.GroupBox2.Controls.Add(Me.CheckBoxAjoutFraisReels)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(388, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(405, 234)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sect. II"
        '
        'TextBoxVoTransport
        '
        Me.TextBoxVoTransport.Location = New System.Drawing.Point(241, 180)
        Me.TextBoxVoTransport.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxVoTransport.Name = "TextBoxVoTransport"
        Me.TextBoxVoTransport.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxVoTransport.TabIndex = 24
        Me.TextBoxVoTransport.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxVoLogement
        '
        Me.TextBoxVoLogement.Location = New System.Drawing.Point(33, 180)
        Me.TextBoxVoLogement.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxVoLogement.Name = "TextBoxVoLogement"
        Me.TextBoxVoLogement.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxVoLogement.TabIndex = 20
        Me.TextBoxVoLogement.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(265, 160)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 17)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "V.O. Transport"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(57, 160)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 17)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "V.O. Logement"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDomesticites
        '
        Me.LabelDomesticites.AutoSize = True
        Me.LabelDomesticites.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDomesticites.Location = New System.Drawing.Point(273, 82)
        Me.LabelDomesticites.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelDomesticites.Name = "LabelDomesticites"
        Me.LabelDomesticites.Size = New System.Drawing.Size(81, 17)
        Me.LabelDomesticites.TabIndex = 22
        Me.LabelDomesticites.Text = "Domesticité"
        Me.LabelDomesticites.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFraisReelsExposes
        '
        Me.LabelFraisReelsExposes.AutoSize = True
        Me.LabelFraisReelsExposes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFraisReelsExposes.Location = New System.Drawing.Point(43, 82)
        Me.LabelFraisReelsExposes.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelFraisReelsExposes.Name = "LabelFraisReelsExposes"
        Me.LabelFraisReelsExposes.Size = New System.Drawing.Size(79, 17)
        Me.LabelFraisReelsExposes.TabIndex = 20
        Me.LabelFraisReelsExposes.Text = "Frais Réels"
        Me.LabelFraisReelsExposes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxDomesticites
        '
        Me.TextBoxDomesticites.Location = New System.Drawing.Point(241, 102)
        Me.TextBoxDomesticites.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxDomesticites.Name = "TextBoxDomesticites"
        Me.TextBoxDomesticites.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxDomesticites.TabIndex = 21
        Me.TextBoxDomesticites.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxFraisReelsExposes
        '
        Me.TextBoxFraisReelsExposes.Location = New System.Drawing.Point(33, 102)
        Me.TextBoxFraisReelsExposes.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxFraisReelsExposes.Name = "TextBoxFraisReelsExposes"
        Me.TextBoxFraisReelsExposes.Size = New System.Drawing.Size(149, 23)
        Me.TextBoxFraisReelsExposes.TabIndex = 20
        Me.TextBoxFraisReelsExposes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBoxAjoutDomesticites
        '
        Me.CheckBoxAjoutDomesticites.AutoSize = True
        Me.CheckBoxAjoutDomesticites.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAjoutDomesticites.Location = New System.Drawing.Point(241, 39)
        Me.CheckBoxAjoutDomesticites.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxAjoutDomesticites.Name = "CheckBoxAjoutDomesticites"
        Me.CheckBoxAjoutDomesticites.Size = New System.Drawing.Size(146, 21)
        Me.CheckBoxAjoutDomesticites.TabIndex = 1
        Me.CheckBoxAjoutDomesticites.Text = "Ajout Domesticités"
        Me.CheckBoxAjoutDomesticites.UseVisualStyleBackColor = True
        '
        'CheckBoxAjoutFraisReels
        '
        Me.CheckBoxAjoutFraisReels.AutoSize = True
        Me.CheckBoxAjoutFraisReels.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAjoutFraisReels.Location = New System.Drawing.Point(33, 38)
        Me.CheckBoxAjoutFraisReels.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxAjoutFraisReels.Name = "CheckBoxAjoutFraisReels"
        Me.CheckBoxAjoutFraisReels.Size = New System.Drawing.Size(166, 21)
        Me.CheckBoxAjoutFraisReels.TabIndex = 0
        Me.CheckBoxAjoutFraisReels.Text = "Ajout Des Frais Réels"
        Me.CheckBoxAjoutFraisReels.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(505, 263)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(116, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Référence Calcul"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RefCal
        '
        Me.RefCal.Location = New System.Drawing.Point(631, 256)
        Me.RefCal.Margin = New System.Windows.Forms.Padding(4)
        Me.RefCal.Name = "RefCal"
        Me.RefCal.Size = New System.Drawing.Size(149, 22)
        Me.RefCal.TabIndex = 20
        Me.RefCal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonLancerCalcul
        '
        Me.ButtonLancerCalcul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLancerCalcul.Location = New System.Drawing.Point(449, 324)
        Me.ButtonLancerCalcul.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonLancerCalcul.Name = "ButtonLancerCalcul"
        Me.ButtonLancerCalcul.Size = New System.Drawing.Size(123, 52)
        Me.ButtonLancerCalcul.TabIndex = 21
        Me.ButtonLancerCalcul.Text = "Calculer"
        Me.ButtonLancerCalcul.UseVisualStyleBackColor = True
        '
        'ButtonQuitter
        '
        Me.ButtonQuitter.BackColor = System.Drawing.Color.Red
        Me.ButtonQuitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQuitter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ButtonQuitter.Location = New System.Drawing.Point(657, 324)
        Me.ButtonQuitter.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonQuitter.Name = "ButtonQuitter"
        Me.ButtonQuitter.Size = New System.Drawing.Size(123, 52)
        Me.ButtonQuitter.TabIndex = 22
        Me.ButtonQuitter.Text = "Quitter"
        Me.ButtonQuitter.UseVisualStyleBackColor = False
        '
        'Fen_Saisie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 442)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonQuitter)
        Me.Controls.Add(Me.ButtonLancerCalcul)
        Me.Controls.Add(Me.RefCal)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Fen_Saisie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fenetre De Saisie - Obrilix Soft"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownValeurChargeFamille, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBoxSalaireBase As TextBox
    Friend WithEvents TextBoxSurSalaire As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxPrimeDAnciennete As TextBox
    Friend WithEvents TextBoxSommeAutresPrimes As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxAutresRevenusExo As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ComboBoxValeurQuestionCadre As ComboBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBoxIndemniteLogement As TextBox
    Friend WithEvents TextBoxIndemniteFonction As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBoxIndemniteTransport As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents NumericUpDownValeurChargeFamille As NumericUpDown
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CheckBoxAjoutFraisReels As CheckBox
    Friend WithEvents CheckBoxAjoutDomesticites As CheckBox
    Friend WithEvents TextBoxDomesticites As TextBox
    Friend WithEvents TextBoxFraisReelsExposes As TextBox
    Friend WithEvents LabelFraisReelsExposes As Label
    Friend WithEvents LabelDomesticites As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBoxVoTransport As TextBox
    Friend WithEvents TextBoxVoLogement As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents RefCal As TextBox
    Friend WithEvents ButtonLancerCalcul As Button
    Friend WithEvents ButtonQuitter As Button
    Friend WithEvents CheckBoxSansCnss As CheckBox
End Class
