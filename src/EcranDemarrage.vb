''' <summary>
''' Splash form that shows the application title, or the assembly name without extension when the
''' title is empty, then hides itself and opens Fen_Saisie once the mouse enters it.
''' </summary>
Public Class EcranDemarrage

    Private Sub EcranDemarrage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Définir le titre de l'application.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

    End Sub

    Private Sub EcranDemarrage_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter

        Me.Hide()
        Fen_Saisie.Show()

    End Sub

End Class
