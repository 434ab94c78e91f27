<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Apercu
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Apercu))
        Me.ButtonImprimer = New System.Windows.Forms.Button()
        Me.PrintDocumentFichier = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialogFichier = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        Me.SuspendLayout()
        '
        'ButtonImprimer
        '
        Me.ButtonImprimer.Location = New System.Drawing.Point(365, 634)
        Me.ButtonImprimer.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonImprimer.Name = "ButtonImprimer"
        Me.ButtonImprimer.Size = New System.Drawing.Size(100, 28)
        Me.ButtonImprimer.TabIndex = 0
        Me.ButtonImprimer.Text = "Imprimer"
        Me.ButtonImprimer.UseVisualStyleBackColor = True
        '
        'PrintDocumentFichier
        '
        Me.PrintDocumentFichier.DocumentName = ""
        '
        'PrintDialogFichier
        '
        Me.PrintDialogFichier.Document = Me.PrintDocumentFichier
        Me.PrintDialogFichier.UseEXDialog = True
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PrintPreviewControl1.Document = Me.PrintDocumentFichier
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(0, 0)
        Me.PrintPreviewControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(813, 626)
        Me.PrintPreviewControl1.TabIndex = 1
        Me.PrintPreviewControl1.Zoom = 0.7R
        '
        'Apercu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 670)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.Controls.Add(Me.ButtonImprimer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Apercu"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apercu - Contoso Logiciels"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonImprimer As Button
    Public WithEvents PrintDocumentFichier As Printing.PrintDocument
    Friend WithEvents PrintDialogFichier As PrintDialog
    Friend WithEvents PrintPreviewControl1 As PrintPreviewControl
End Class
