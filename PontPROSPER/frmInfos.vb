' Shows a read-only summary of two SQL Server connections and of settings stored in them.
' Formulaire_Configurer must be called before the form is shown: it keeps both connections, then
' fills every text box and check box from them. The five cube flags and the cube version come from
' key/value rows of crms_registre, read through the first connection by f_GetCleRegistre. The
' other version comes from PARAMDIVERS through the second connection. Both connections must be
' open, since queries run on them directly.
Imports Calrevo.Data
Imports System.Data.SqlClient
Imports CalreVo

Public Class frmInfos


    Private m_cnxReflex As claSQLConnection
    Private m_cnxProsper As claSQLConnection


    ''' <summary>
    ''' The connections are stored before Formulaire_Initialise runs because it reads both fields at
    ''' once, so passing Nothing for either fails there.
    ''' </summary>
    Public Sub Formulaire_Configurer(ByVal p_cnxReflex As claSQLConnection, ByVal p_cnxProsper As claSQLConnection)

        m_cnxReflex = p_cnxReflex
        m_cnxProsper = p_cnxProsper
        Formulaire_Initialise()
        formulaire_Localise()

    End Sub


    Private Sub Formulaire_Initialise()

        txt_Nom_Serveur_Prosper.BoxText = m_cnxProsper.DataSourceName
        txt_Nom_Base_Prosper.BoxText = m_cnxProsper.DataBaseName

        txt_Nom_Serveur_Reflex.BoxText = m_cnxReflex.DataSourceName
        txt_Nom_Base_Reflex.BoxText = m_cnxReflex.DataBaseName

        ' A missing key, or text that does not parse as a Boolean, leaves the box unchecked.
        chk_CubeAchat.Checked = f_getCubeActif(eTypeCube.Achat)
        chk_CubeCommande.Checked = f_getCubeActif(eTypeCube.Commande)
        chk_CubeDevis.Checked = f_getCubeActif(eTypeCube.Devis)
        chk_CubeFacture.Checked = f_getCubeActif(eTypeCube.Facture)
        chk_CubePR.Checked = f_getCubeActif(eTypeCube.Prixrevient)

        txt_Version_Reflex.BoxText = f_getVersionCubeReflex()
        txt_Version_Prosper.BoxText = f_getVersionProsper()

    End Sub


    Private Sub formulaire_Localise()

    End Sub


    ''' <summary>
    ''' Each cube type maps to its own crms_registre key, and any other enum value returns False
    ''' without a query.
    ''' </summary>
    Private Function f_getCubeActif(ByVal p_Cube As eTypeCube) As Boolean

        Dim l_NomCle As String

        Select Case p_Cube
            Case eTypeCube.Achat
                l_NomCle = "autosync_option_cubeachat"
            Case eTypeCube.Commande
                l_NomCle = "autosync_option_cubecommande"
            Case eTypeCube.Devis
                l_NomCle = "autosync_option_cubedevis"
            Case eTypeCube.Facture
                l_NomCle = "autosync_option_cubefacture"
            Case eTypeCube.Prixrevient
                l_NomCle = "autosync_option_cubeprixrevient"
            Case Else
                Return False
        End Select

        Dim l_Actif As Boolean = False
        ' If TryParse fails it sets l_Actif to False, so for example "True" checks the box while
        ' "1" or a missing row does not.
        Boolean.TryParse(Me.f_GetCleRegistre(l_NomCle), l_Actif)
        Return (l_Actif)

    End Function


    Private Function f_getVersionCubeReflex() As String

        Return (Me.f_GetCleRegistre("version_base_cube"))

    End Function


    ''' <summary>
    ''' Returns the valeur column of the row whose cle matches. If several rows match, the last one
    ''' read wins, and if none match the result stays empty.
    ''' </summary>
    Private Function f_GetCleRegistre(ByVal p_NomCle As String) As String

        Dim l_Cmd As SqlCommand
        Dim l_Dta As SqlDataReader
        Dim l_Valeur As String = ""

        l_Dta = Nothing
        l_Cmd = m_cnxReflex.SQLConnection.CreateCommand
        l_Cmd.CommandText = "SELECT * FROM crms_registre WHERE cle = @cle"
        ' A Nothing key is sent as an empty string rather than as a null parameter.
        l_Cmd.Parameters.AddWithValue("@cle", If(p_NomCle, ""))
        l_Dta = l_Cmd.ExecuteReader
        While l_Dta.Read
            l_Valeur = l_Dta.Item("valeur").ToString
        End While

        ' The reader must be closed before the next query on the same connection, since
        ' Formulaire_Initialise runs several in a row.
        l_Dta.Close()

        Return (l_Valeur)

    End Function


    Private Function f_getVersionProsper() As String

        Dim l_Cmd As SqlCommand
        Dim l_Dta As SqlDataReader
        Dim l_Valeur As String = ""

        l_Dta = Nothing
        l_Cmd = m_cnxProsper.SQLConnection.CreateCommand
        ' Uses the same loop as f_GetCleRegistre, so the last matching row wins.
        l_Cmd.CommandText = "SELECT * FROM PARAMDIVERS WHERE CHAPITRE = 'Niveau de version' AND CLE = ''"
        l_Dta = l_Cmd.ExecuteReader
        While l_Dta.Read
            l_Valeur = l_Dta.Item("valeur").ToString
        End While

        l_Dta.Close()

        Return (l_Valeur)

    End Function


    ''' <summary>
    ''' Only the form closes; the connections stay with the caller.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click

        Me.Close()

    End Sub


End Class
