' Lets the user pick a SQL Server instance. The constructor fills the combo box from an SMO
' network enumeration, and OK or Cancel sets DialogResult and closes the dialog. The caller then
' reads Serveur.
Imports Microsoft.SqlServer.Management.Smo

Public Class dlgServeur : Inherits Form

    Public ReadOnly Property Serveur() As String
        Get
            ' Returns an empty string when nothing is selected, so callers should test for ""
            ' rather than Nothing.
            If cboServeurs.SelectedItem <> Nothing Then
                Return cboServeurs.SelectedItem.ToString
            Else
                Return ""
            End If
        End Get

    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub dlgServeur_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        '-- Enumera les serveurs disponibles
        Dim dt As New DataTable

        ' False asks for servers across the network, not only local ones; this runs inside the
        ' constructor, so creating the dialog waits for the enumeration.
        dt = SmoApplication.EnumAvailableSqlServers(False)

        '-- affiche des données
        Dim iServeurIndex As Long
        Dim sServeurNom As String

        For iServeurIndex = 0 To dt.Rows.Count() - 1
            ' Only the first column of each row goes into the list.
            sServeurNom = dt.Rows(CInt(iServeurIndex))(0).ToString()
            cboServeurs.Items.Add(sServeurNom)
        Next

    End Sub

End Class
