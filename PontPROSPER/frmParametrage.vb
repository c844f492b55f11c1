''' <summary>
''' Displays the contents of parametrage.txt from the current working directory, or a red message if
''' the file is missing. Formulaire_Configurer must be called before the form is shown.
''' </summary>
Public Class frmParametrage

    Public Sub Formulaire_Configurer()

        Formulaire_Localise()
        Formulaire_Initialise()

    End Sub


    Private Sub Formulaire_Initialise()

        If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory & "\Parametrage.txt") Then
            ' The whole file is read at once as UTF-8.
            Dim l_Stream As New System.IO.StreamReader(System.IO.Directory.GetCurrentDirectory & "\parametrage.txt", System.Text.Encoding.UTF8)
            txtParametrage.Text = l_Stream.ReadToEnd()
            ' The colour is reset to black here because the missing-file branch turns it red.
            txtParametrage.ForeColor = Color.Black  'rétablit la couleur
            l_Stream.Close()
        Else
            txtParametrage.Text = "Le fichier de paramètrage n'existe pas"
            txtParametrage.ForeColor = Color.Red
        End If

        ' Puts the caret at the start with nothing selected.
        txtParametrage.SelectionStart = 0
        txtParametrage.SelectionLength = 0

    End Sub


    Private Sub Formulaire_Localise()

    End Sub


    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click

        Me.Close()

    End Sub


End Class
