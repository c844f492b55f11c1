' About box for the transfer bridge. Formulaire_Configurer stores the two connections and sets
' every display text. The buttons open the settings and information dialogs, and the information
' dialog receives those connections.
Imports Calrevo.Data

Public Class frmAPropos

    Private m_cnxReflex As claSQLConnection
    Private m_cnxProsper As claSQLConnection

    ''' <summary>
    ''' Must be called before btn_Configurer is clicked, since the stored connections are handed on
    ''' to frmInfos; until then both fields are Nothing.
    ''' </summary>
    Public Function Formulaire_Configurer(ByVal p_cnxReflex As claSQLConnection, ByVal p_cnxProsper As claSQLConnection) As Boolean

        m_cnxReflex = p_cnxReflex
        m_cnxProsper = p_cnxProsper

        Call Formulaire_Initialise()
        Call Formulaire_Localise()

    End Function

    Public Sub Formulaire_Localise()

        ' Captions are crossed with the control names: btn_Configurer opens frmInfos and btn_Infos
        ' opens frmParametrage, so each caption matches the dialog it opens.
        btn_Configurer.Text = "Informations..."
        btn_Infos.Text = "Paramètrage..."
        btn_Fermer.Text = "Fermer"

        Me.Text = "A propos du pont de transfert des cubes"
        lbl_Avertissement.Text = "Avertissement : " & _
        "Ce logiciel est protégé par la loi du copyright et par les " & _
        "conventions internationales."
        lbl_Avertissement.Text = lbl_Avertissement.Text & "  " & _
        "Toute reproduction ou distribution partielle ou totale est " & _
        "interdite."
        lbl_Avertissement.Text = lbl_Avertissement.Text + "  " & _
            "Toute personne ne respectant pas ces dispositions se rendra " & _
            "coupable du délit de contrefaçon et sera passible des sanctions " & _
            "pénales prévues par la loi."
        Link_Produit.Text = "Site Internet : " & _
            "www.pc.example"
        ' The link starts at character 16, just after the 16-character "Site Internet : " prefix,
        ' and spans the 14 characters of the address.
        Call Link_Produit.Links.Add(16, 14)
        lbl_App.Text = "Pont de transfert des cubes " & _
            My.Application.Info.Version.Major & "." & _
            My.Application.Info.Version.Minor & "." & _
            My.Application.Info.Version.Revision
        lbl_Copyright.Text = "Prosper " & Chr(174) & " vers ReflexCLient " & Chr(174)
        lbl_CopyrightComposants.Text = "Copyrights " & Chr(169) & " Exemple Logiciels 2007-2009"
        lbl_Licence.Visible = False
        lbl_SepCopyright.Visible = False

    End Sub

    Public Sub Formulaire_Initialise()


    End Sub

    Private Sub btn_Infos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Infos.Click
        Dim frmParam As New frmParametrage

        Call frmParam.Formulaire_Configurer()
        Call frmParam.ShowDialog()
    End Sub

    Private Sub btn_Configurer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Configurer.Click
        Dim frmInformations As New frmInfos

        Call frmInformations.Formulaire_Configurer(m_cnxReflex, m_cnxProsper)
        Call frmInformations.ShowDialog()
    End Sub

    Private Sub Link_Produit_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_Produit.LinkClicked
        ' Marks the clicked link as visited, then passes the address to Process.Start so the shell
        ' opens it.
        Link_Produit.Links(Link_Produit.Links.IndexOf(e.Link)).Visited = True

        System.Diagnostics.Process.Start("www.pc.example")
    End Sub


End Class
