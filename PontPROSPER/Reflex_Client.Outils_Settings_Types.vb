' Holds part of Reflex_Client together with the settings, version, structure, delegate and enum
' types it uses. The Reflex_Client constructor reads a commission code from a parameter file whose
' folder comes from registry settings. Its helpers read version and cube-synchronisation keys from
' crms_registre over the Reflex connection, and the version level from PARAMDIVERS over the base
' connection; each command joins that connection's current transaction. Two accumulation helpers
' add fixed and variable cost and time into a command row, routing the values through
' REGROUP_PR_LIEN link rows into one of five measure blocks. Version parses dotted strings and
' orders them numerically, which CompareVersion relies on. Settings keeps connection parameters in
' memory and persists only the Prosper server name through the registry.
Imports System.Data.SqlClient
Imports System.IO
Imports PontPROSPER.Tools
Imports Calrevo.Data

Imports System.ComponentModel
Imports PontPROSPER.Reflex_Event
Imports Microsoft.SqlServer.Management.Smo
Partial Public Class Reflex_Client
    Private m_Abandon As Boolean = False

#Region " Procedure et Fonctions Privees "
    '-----------------------------------------------------------------------------------------------
    Private Function GetCodeNAF(ByVal p_strCode As String, ByVal clOPReflex As claDataObjectProvider) As String


        ' Rechercher Libelle Activite Nomenclature
        Static objDS_NAF As New dscrmp_naf
        Dim RowNAF() As dscrmp_naf.crmp_nafRow
        Dim strActivite As String = "0"

        If objDS_NAF.crmp_naf.Rows.Count = 0 Then
            Dim clDA_NAF As claDataAdapter = clOPReflex.NewGenericDataAdapter(objDS_NAF.crmp_naf)
            clDA_NAF.Fill(objDS_NAF)
        End If
        ' A code without a dot gets one after its first two characters, keeping only its last
        ' three after the dot: "1234A" becomes "12.34A", and a six-character code such as "123456"
        ' becomes "12.456".
        If InStr(p_strCode, ".") = 0 Then
            p_strCode = Left(p_strCode, 2) & "." & Right(p_strCode, 3)
        End If
        ' The table's own cod_naf is returned for the first match, so a found result equals the
        ' normalised code rather than the caller's original string.
        If objDS_NAF.crmp_naf.Rows.Count > 0 Then
            RowNAF = DirectCast(objDS_NAF.crmp_naf.Select("cod_naf = '" & p_strCode & "'"), dscrmp_naf.crmp_nafRow())
            If RowNAF.Length > 0 Then
                strActivite = RowNAF(0).cod_naf
            End If
        End If
        GetCodeNAF = strActivite

    End Function
    '-----------------------------------------------------------------------------------------------
    Private Sub Ajoute_Valeur_Regroupement_Prevus(ByRef p_dsDossier As dsDossier, ByRef p_RowDest As dscrmk_commande2.crmk_commande_2Row, ByVal p_Type As Integer, ByVal p_Code As String, ByVal p_CoutFix As Double, ByVal p_CoutVar As Double, ByVal p_TempFix As Double, ByVal p_TempVar As Double)
        ' Nothing for either row or dataset ends the call quietly without changing anything.
        If p_RowDest Is Nothing Or p_dsDossier Is Nothing Then Exit Sub
        Dim p_LienRow As dsDossier.REGROUP_PR_LIENRow
        Dim intXR As Integer
        Dim ArrayR() As DataRow

        ArrayR = p_dsDossier.REGROUP_PR_LIEN.Select("CODE = '" & p_Code & "' AND TYPE = " & p_Type)

        For intXR = 0 To ArrayR.Length - 1
            p_LienRow = ArrayR(intXR)
            Dim p_stategie As Integer = p_LienRow.ID_PR
            Select Case p_stategie


                ' Example for block 1: with 033 = 10 and 034 = 4, passing CoutFix 5 and CoutVar 2
                ' gives 033 = 15, 034 = 6 and total 035 = 21; 036 to 038 follow the same pattern
                ' for time. Totals are recomputed, not incremented, so they always equal the sum
                ' of their two parts.
                Case 1
                    p_RowDest.mesure_erp_033 += p_CoutFix
                    p_RowDest.mesure_erp_034 += p_CoutVar
                    p_RowDest.mesure_erp_036 += p_TempFix
                    p_RowDest.mesure_erp_037 += p_TempVar
                    p_RowDest.mesure_erp_035 = p_RowDest.mesure_erp_033 + p_RowDest.mesure_erp_034
                    p_RowDest.mesure_erp_038 = p_RowDest.mesure_erp_036 + p_RowDest.mesure_erp_037


                ' Each following strategy shifts the block by twelve measures (045, 057, 069,
                ' 081), leaving the six measures in between for the actual values written by
                ' Ajoute_Valeur_Regroupement_Reels.
                Case 2
                    p_RowDest.mesure_erp_045 += p_CoutFix
                    p_RowDest.mesure_erp_046 += p_CoutVar
                    p_RowDest.mesure_erp_048 += p_TempFix
                    p_RowDest.mesure_erp_049 += p_TempVar
                    p_RowDest.mesure_erp_047 = p_RowDest.mesure_erp_045 + p_RowDest.mesure_erp_046
                    p_RowDest.mesure_erp_050 = p_RowDest.mesure_erp_048 + p_RowDest.mesure_erp_049


                Case 3
                    p_RowDest.mesure_erp_057 += p_CoutFix
                    p_RowDest.mesure_erp_058 += p_CoutVar
                    p_RowDest.mesure_erp_060 += p_TempFix
                    p_RowDest.mesure_erp_061 += p_TempVar
                    p_RowDest.mesure_erp_059 = p_RowDest.mesure_erp_057 + p_RowDest.mesure_erp_058
                    p_RowDest.mesure_erp_062 = p_RowDest.mesure_erp_060 + p_RowDest.mesure_erp_061


                Case 4
                    p_RowDest.mesure_erp_069 += p_CoutFix
                    p_RowDest.mesure_erp_070 += p_CoutVar
                    p_RowDest.mesure_erp_072 += p_TempFix
                    p_RowDest.mesure_erp_073 += p_TempVar
                    p_RowDest.mesure_erp_071 = p_RowDest.mesure_erp_069 + p_RowDest.mesure_erp_070
                    p_RowDest.mesure_erp_074 = p_RowDest.mesure_erp_072 + p_RowDest.mesure_erp_073


                Case 5
                    p_RowDest.mesure_erp_081 += p_CoutFix
                    p_RowDest.mesure_erp_082 += p_CoutVar
                    p_RowDest.mesure_erp_084 += p_TempFix
                    p_RowDest.mesure_erp_085 += p_TempVar
                    p_RowDest.mesure_erp_083 = p_RowDest.mesure_erp_081 + p_RowDest.mesure_erp_082
                    p_RowDest.mesure_erp_086 = p_RowDest.mesure_erp_084 + p_RowDest.mesure_erp_085
            End Select


        Next


    End Sub
    '-----------------------------------------------------------------------------------------
    Private Sub Ajoute_Valeur_Regroupement_Reels(ByRef p_dsDossier As dsDossier, ByRef p_RowDest As dscrmk_commande2.crmk_commande_2Row, ByVal p_Type As Integer, ByVal p_Code As String, ByVal p_CoutFix As Double, ByVal p_CoutVar As Double, ByVal p_TempFix As Double, ByVal p_TempVar As Double)
        If p_RowDest Is Nothing Or p_dsDossier Is Nothing Then Exit Sub
        Dim p_LienRow As dsDossier.REGROUP_PR_LIENRow
        Dim intXR As Integer
        Dim ArrayR() As DataRow

        ArrayR = p_dsDossier.REGROUP_PR_LIEN.Select("CODE = '" & p_Code & "' AND TYPE = " & p_Type)

        For intXR = 0 To ArrayR.Length - 1
            p_LienRow = ArrayR(intXR)
            Dim p_stategie As Integer = p_LienRow.ID_PR
            Select Case p_stategie


                ' 039 and 040 hold fixed and variable cost, 041 their total; 042 and 043 hold
                ' fixed and variable time, 044 their total.
                Case 1
                    p_RowDest.mesure_erp_039 += p_CoutFix
                    p_RowDest.mesure_erp_040 += p_CoutVar
                    p_RowDest.mesure_erp_042 += p_TempFix
                    p_RowDest.mesure_erp_043 += p_TempVar
                    p_RowDest.mesure_erp_041 = p_RowDest.mesure_erp_039 + p_RowDest.mesure_erp_040
                    p_RowDest.mesure_erp_044 = p_RowDest.mesure_erp_042 + p_RowDest.mesure_erp_043


                Case 2
                    p_RowDest.mesure_erp_051 += p_CoutFix
                    p_RowDest.mesure_erp_052 += p_CoutVar
                    p_RowDest.mesure_erp_054 += p_TempFix
                    p_RowDest.mesure_erp_055 += p_TempVar
                    p_RowDest.mesure_erp_053 = p_RowDest.mesure_erp_051 + p_RowDest.mesure_erp_052
                    p_RowDest.mesure_erp_056 = p_RowDest.mesure_erp_054 + p_RowDest.mesure_erp_055


                Case 3
                    p_RowDest.mesure_erp_063 += p_CoutFix
                    p_RowDest.mesure_erp_064 += p_CoutVar
                    p_RowDest.mesure_erp_066 += p_TempFix
                    p_RowDest.mesure_erp_067 += p_TempVar
                    p_RowDest.mesure_erp_065 = p_RowDest.mesure_erp_063 + p_RowDest.mesure_erp_064
                    p_RowDest.mesure_erp_068 = p_RowDest.mesure_erp_066 + p_RowDest.mesure_erp_067


                Case 4
                    p_RowDest.mesure_erp_075 += p_CoutFix
                    p_RowDest.mesure_erp_076 += p_CoutVar
                    p_RowDest.mesure_erp_078 += p_TempFix
                    p_RowDest.mesure_erp_079 += p_TempVar
                    p_RowDest.mesure_erp_077 = p_RowDest.mesure_erp_075 + p_RowDest.mesure_erp_076
                    p_RowDest.mesure_erp_080 = p_RowDest.mesure_erp_078 + p_RowDest.mesure_erp_079


                Case 5
                    p_RowDest.mesure_erp_087 += p_CoutFix
                    p_RowDest.mesure_erp_088 += p_CoutVar
                    p_RowDest.mesure_erp_090 += p_TempFix
                    p_RowDest.mesure_erp_091 += p_TempVar
                    p_RowDest.mesure_erp_089 = p_RowDest.mesure_erp_087 + p_RowDest.mesure_erp_088
                    p_RowDest.mesure_erp_092 = p_RowDest.mesure_erp_090 + p_RowDest.mesure_erp_091
            End Select
        Next

    End Sub

    '----------------------------------------------------------------------------------------------
#End Region

#Region "Procedures et Fonctions privees "
    ''' <summary>
    ''' Reads the commission code from PARAM.DAT in the FDEVOPT folder under the base directory and
    ''' active company folder taken from the PROSPER9 registry settings. This runs from the
    ''' constructor, so if the file is missing, File.OpenText throws and the client cannot be
    ''' created.
    ''' </summary>
    Private Sub LitParametre()
        '-----------------------
        Dim objStream As StreamReader
        Dim l_strLigne As String
        Dim l_lngNbLigne As Long

        Rbase = GetSetting("PROSPER9", "Répertoire de base", "Nom")
        Rfich = GetSetting("PROSPER9", "Société active", "Répertoire")
        objStream = File.OpenText(Rbase & "\" & Rfich & "\FDEVOPT\" & "PARAM.DAT")

        ' The first line is read before counting starts, so the count of 7 reached below is the
        ' eighth line of the file.
        l_strLigne = objStream.ReadLine
        l_lngNbLigne = 0

        ' Reading stops at end of file or after 300 counted lines; a file shorter than eight lines
        ' leaves strCodeCommission unchanged.
        While Not objStream.EndOfStream And l_lngNbLigne < 300
            l_strLigne = objStream.ReadLine
            l_lngNbLigne += 1

            If l_lngNbLigne = 7 Then
                strCodeCommission = l_strLigne
                Exit While
            End If
        End While

        objStream.Close()
        objStream = Nothing

    End Sub
    ''' <summary>
    ''' Loads the Reflex database version into m_version_reflex and returns True when the
    ''' version_base_cube key exists; otherwise it returns False and leaves m_version_reflex empty.
    ''' </summary>
    Public Function Lit_VersionReflex() As Boolean
        'Fonction permettant de verifier si l'enregistrement de la version de la base Reflex est present
        '-----------------------------------------------------------------------------------------
        Dim SQLCmd As SqlCommand
        Dim SQLDr As SqlDataReader = Nothing
        SQLCmd = CnxReflexClient.SQLConnection.CreateCommand
        ' The command joins the transaction open on the connection; SqlClient refuses to run a
        ' command without it while that transaction is pending.
        SQLCmd.Transaction = CnxReflexClient.SQLTransaction

        SQLCmd.CommandText = "SELECT * FROM crms_registre WHERE cle = 'version_base_cube'  "
        SQLDr = SQLCmd.ExecuteReader
        m_version_reflex = ""

        ' Each row's key is checked again on top of the WHERE filter. The reader is closed before
        ' returning because the connection cannot run another command while a reader is open.
        While SQLDr.Read
            If SQLDr("cle").ToString = "version_base_cube" Then
                m_version_reflex = SQLDr("valeur").ToString
                SQLDr.Close()
                Return True
            End If
        End While
        SQLDr.Close()
        Return False

    End Function
    ''' <summary>
    ''' Reads the version level through the base connection; if several rows match, the last one
    ''' read wins, and no row gives an empty string.
    ''' </summary>
    Public Function Lit_VersionProsper() As String

        Dim SQLCmd As SqlCommand
        Dim version As String = ""
        Dim SQLDr As SqlDataReader = Nothing
        SQLCmd = CnxBase.SQLConnection.CreateCommand
        SQLCmd.Transaction = CnxBase.SQLTransaction

        SQLCmd.CommandText = "SELECT * FROM PARAMDIVERS WHERE CHAPITRE = 'Niveau de version' AND CLE = ''"
        SQLDr = SQLCmd.ExecuteReader
        While SQLDr.Read
            version = SQLDr("valeur").ToString
        End While
        SQLDr.Close()
        Return version

    End Function

    ''' <summary>
    ''' Tells whether automatic synchronisation is enabled for a cube type, using the boolean stored
    ''' under that cube's crms_registre key.
    ''' </summary>
    Private Function Control_Cube(ByVal p_Cube As eTypeCube) As Boolean

        Dim SQLCmd As SqlCommand
        Dim SQLDr As SqlDataReader = Nothing
        SQLCmd = CnxReflexClient.SQLConnection.CreateCommand
        SQLCmd.Transaction = CnxReflexClient.SQLTransaction
        Dim strCle As String

        Select Case p_Cube
            Case eTypeCube.Achat
                strCle = "autosync_option_cubeachat"
            Case eTypeCube.Commande
                strCle = "autosync_option_cubecommande"
            Case eTypeCube.Devis
                strCle = "autosync_option_cubedevis"
            Case eTypeCube.Facture
                strCle = "autosync_option_cubefacture"
            Case eTypeCube.Prixrevient
                strCle = "autosync_option_cubeprixrevient"
            ' Aucun and any unmapped value return False without querying the database.
            Case Else
                Return False
        End Select

        Dim Ret As Boolean = False
        SQLCmd.CommandText = "SELECT * FROM crms_registre WHERE cle = '" & strCle & "'"
        SQLDr = SQLCmd.ExecuteReader

        ' TryParse accepts "True" or "false" in any letter case but not "1"; a failed parse sets
        ' Ret to False, so when several rows match, the last row decides.
        While SQLDr.Read
            Boolean.TryParse(SQLDr("valeur").ToString, Ret)
        End While
        SQLDr.Close()
        Return Ret

    End Function

    ''' <summary>
    ''' Returns -1, 0 or 1 as p_version_test is lower than, equal to or higher than p_version_ref.
    ''' The parts are compared as numbers: "4.2.10" against "4.10.0" gives -1 because minor 2 is
    ''' below 10, although a string comparison would rank "4.2" higher.
    ''' </summary>
    Private Function CompareVersion(ByVal p_version_test As String, ByVal p_version_ref As String) As Integer
        Dim version_test As PontPROSPER.Version
        Dim version_ref As PontPROSPER.Version
        Dim result As Integer

        version_test = New PontPROSPER.Version(p_version_test)
        version_ref = New PontPROSPER.Version(p_version_ref)

        result = version_test.CompareTo(version_ref)

        Return result

    End Function


#End Region

#Region "New & Destroy"
    ''' <summary>
    ''' The parameter file is read at construction so that strCodeCommission is set before any
    ''' processing runs.
    ''' </summary>
    Public Sub New()
        LitParametre()
    End Sub
#End Region

#Region "Gestion des Evenements"


#Region "Delegues"
    ''' <summary>
    ''' Every event signature here takes a sender and a Reflex_Event, so a single handler method can
    ''' be attached to several of these events.
    ''' </summary>
    Public Delegate Sub Start_TraitementEventHandler(ByVal sender As Object, ByVal e As Reflex_Event)
    Public Delegate Sub End_TraitementEventHandler(ByVal sender As Object, ByVal e As Reflex_Event)
    Public Delegate Sub LogEventHandler(ByVal sender As Object, ByVal e As Reflex_Event)
    Public Delegate Sub Set_Max_CompteurEventHandler(ByVal sender As Object, ByVal e As Reflex_Event)
    Public Delegate Sub Incremente_CompteurEventHandler(ByVal sender As Object, ByVal e As Reflex_Event)
    Public Delegate Sub Raz_CompteurEventHandler(ByVal sender As Object, ByVal e As Reflex_Event)
    Public Delegate Sub Affiche_TraitementEventHandler(ByVal sender As Object, ByVal e As Reflex_Event)
#End Region
#End Region
End Class
''' <summary>
''' Holds connection parameters for the Prosper and Reflex databases. Only the Prosper server name
''' goes through the Reflex_Prosper registry key; the other values come from the PROSPER9 settings
''' or from the defaults set in Initialise.
''' </summary>
Public Class Settings
    Private m_Serveur_Prosper As String
    Private m_Serveur_Reflex As String
    Private m_Base_Prosper As String
    Private m_Base_Reflex As String
    Private m_User_Prosper As String
    Private m_User_Reflex As String
    Private m_Pwd_Prosper As String
    Private m_Pwd_Reflex As String
    Private m_Crypto As Crypto
    Public Property Serveur_Prosper() As String
        Set(ByVal value As String)
            m_Serveur_Prosper = value
        End Set
        Get
            Serveur_Prosper = m_Serveur_Prosper
        End Get

    End Property
    Public Property Base_Prosper() As String
        Set(ByVal value As String)
            m_Base_Prosper = value
        End Set
        Get
            Base_Prosper = m_Base_Prosper
        End Get

    End Property
    Public Property User_Prosper() As String
        Set(ByVal value As String)
            m_User_Prosper = value
        End Set
        Get
            User_Prosper = m_User_Prosper
        End Get

    End Property
    Public Property Pwd_Prosper() As String
        Set(ByVal value As String)
            m_Pwd_Prosper = value
        End Set
        Get
            Pwd_Prosper = m_Pwd_Prosper
        End Get

    End Property
    ' Reflex
    Public Property Serveur_Reflex() As String
        Set(ByVal value As String)
            m_Serveur_Reflex = value
        End Set
        Get
            Serveur_Reflex = m_Serveur_Reflex
        End Get

    End Property
    Public Property Base_Reflex() As String
        Set(ByVal value As String)
            m_Base_Reflex = value
        End Set
        Get
            Base_Reflex = m_Base_Reflex
        End Get

    End Property

    Public Property User_Reflex() As String
        Set(ByVal value As String)
            m_User_Reflex = value
        End Set
        Get
            User_Reflex = m_User_Reflex
        End Get

    End Property
    Public Property Pwd_Reflex() As String
        Set(ByVal value As String)
            m_Pwd_Reflex = value
        End Set
        Get
            Pwd_Reflex = m_Pwd_Reflex
        End Get

    End Property
    '------------------------------------
    Public Function Load() As Boolean

        Try
            ' Recuperer Serveur de Prosper
            m_Base_Prosper = GetSetting("PROSPER9", "Société active", "Répertoire")
            '-------------------------------------------------------------------------------
            ' SETTING POUR GESTION AVEC MEMOIRE
            m_Serveur_Prosper = GetSetting("Reflex_Prosper", "Prosper", "Serveur")
            If m_Base_Prosper = "" Then
                GetSetting("PROSPER9", "Société active", "Répertoire")
            End If

        Catch ex As Exception
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Persists the Prosper server name alone; the other values are not stored and are set again by
    ''' Initialise on the next construction.
    ''' </summary>
    Public Function Save() As Boolean

        ' SETTING POUR GESTION AVEC MEMOIRE
        Try

            SaveSetting("Reflex_Prosper", "Prosper", "Serveur", m_Serveur_Prosper)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
#Region "Procedures et Fonctions Privees"


    ''' <summary>
    ''' Sets default values. The "-1" default passed to GetSetting detects a missing Reflex_Prosper
    ''' server key. On first run every field gets a default, and Save writes "localhost" so later
    ''' runs take the other branch. On later runs the Prosper server and base stay unset until Load
    ''' is called.
    ''' </summary>
    Private Sub Initialise()

        If GetSetting("Reflex_Prosper", "Prosper", "Serveur", "-1") = "-1" Then
            m_Serveur_Prosper = "localhost"
            m_Base_Prosper = GetSetting("PROSPER9", "Société active", "Répertoire")
            m_User_Prosper = "PROSPER"
            m_Pwd_Prosper = "<mot_de_passe_prosper>"
            m_Serveur_Reflex = "localhost"
            m_Base_Reflex = "Reflex_Client4"
            m_User_Reflex = "Reflexclient"
            m_Pwd_Reflex = "<mot_de_passe_reflex>"
            Save()
        Else

            m_Serveur_Reflex = "localhost"
            m_Base_Reflex = "Reflex_Client4"
            m_User_Prosper = "PROSPER"
            m_Pwd_Prosper = "<mot_de_passe_prosper>"
            m_User_Reflex = "Reflexclient"
            m_Pwd_Reflex = "<mot_de_passe_reflex>"
        End If

    End Sub
#End Region
#Region "New & Destroy"
    Public Sub New()
        ' Initialise runs here, so creating a Settings object can write to the registry on first
        ' use.
        m_Crypto = New Crypto
        Initialise()
    End Sub
#End Region

End Class

''' <summary>
''' A three-part version number (major, minor, revision) that can be parsed from a dotted string,
''' compared numerically and written back as text.
''' </summary>
Public Class Version
    Implements IComparable

    Private m_Majeur As Integer
    Private m_Mineur As Integer
    Private m_Revision As Integer

    Property Majeur() As Integer
        Set(ByVal value As Integer)
            m_Majeur = value
        End Set
        Get
            Majeur = m_Majeur
        End Get
    End Property
    Property Mineur() As Integer
        Set(ByVal value As Integer)
            m_Mineur = value
        End Set
        Get
            Mineur = m_Mineur
        End Get
    End Property
    Property Revision() As Integer
        Set(ByVal value As Integer)
            m_Revision = value
        End Set
        Get
            Revision = m_Revision
        End Get
    End Property

    ''' <summary>
    ''' Constructeur
    ''' </summary>
    ''' <param name="p_version">Chaine de Caractères correspondand a une version</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal p_version As String)
        Parse(p_version)
    End Sub

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fills the three parts from p_version; missing or non-numeric parts become 0, so "4.2" gives
    ''' 4.2.0 and "4.x.1" gives 4.0.1.
    ''' </summary>
    Public Function Parse(ByVal p_version As String) As Boolean
        Dim VersionArray() As Integer
        VersionArray = DecomposeVersion(p_version)
        Me.Majeur = VersionArray(0)
        Me.Mineur = VersionArray(1)
        Me.Revision = VersionArray(2)
    End Function

    ''' <summary>
    ''' Orders by major, then minor, then revision; an argument that is not a Version makes this
    ''' instance sort first by returning -1.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        Dim result As Integer
        If obj.GetType Is Me.GetType Then
            Dim l_version As Version = CType(obj, Version)

            If Me.Majeur = l_version.Majeur Then
                If Me.Mineur = l_version.Mineur Then
                    If Me.Revision = l_version.Revision Then
                        result = 0
                    ElseIf Me.Revision < l_version.Revision Then
                        result = -1
                    ElseIf Me.Revision > l_version.Revision Then
                        result = 1
                    End If
                ElseIf Me.Mineur < l_version.Mineur Then
                    result = -1
                ElseIf Me.Mineur > l_version.Mineur Then
                    result = 1
                End If
            ElseIf Me.Majeur < l_version.Majeur Then
                result = -1
            ElseIf Me.Majeur > l_version.Majeur Then
                result = 1
            End If

        Else
            result = -1
        End If

        Return result
    End Function

    Public Overrides Function ToString() As String
        ' The output always has three parts, so "04.2", once parsed and printed, comes back as
        ' "4.2.0".
        Return Me.Majeur.ToString & "." & Me.Mineur.ToString & "." & Me.Revision.ToString
    End Function

    ''' <summary>
    ''' Splits the string on dots and converts each part into the slot at the same position. The
    ''' array has four slots (0 to 3) and Parse reads only the first three, so a fourth part is
    ''' ignored.
    ''' </summary>
    Private Function DecomposeVersion(ByVal p_version As String) As Integer()
        Dim VersionArray(3) As Integer
        Dim VersionArrayString() As String
        Dim Version As String
        Dim i As Integer = 0
        Dim NumVers As Integer

        VersionArrayString = p_version.Split(".")

        For Each Version In VersionArrayString
            If Integer.TryParse(Version, NumVers) Then
                VersionArray(i) = NumVers
            End If

            i = i + 1
        Next

        Return VersionArray
    End Function
End Class

#Region "Structures et Delegues"
Public Structure Memo_Struct_Bloc_Repetable
    Public Ligne As Integer
    Public Nb_Saut As Integer
End Structure

''' <summary>
''' Describes one field: how it is delimited (Type_Champ with Longueur or Separateur), the kind of
''' block it belongs to (Type_Bloc), and its condition, validation and stop settings, which are kept
''' as strings.
''' </summary>
Public Structure Memo_Struct_Index
    Public Index As Integer
    Public Ligne As Integer
    Public Type_Champ As Type_Champ_Memo
    Public Type_Bloc As Type_Bloc_Memo
    Public Nom_Champ As String
    Public Longueur As Integer
    Public Separateur As String
    Public Propritete_Associee As String
    Public Ecriture As Boolean
    Public Struct As System.Type
    Public Condition As String
    Public Validateur As String
    Public Operateur As String
    Public Condition_Validation As String
    Public Operateur_Arret As String
    Public Condition_Arret As String
    Public Valeur_Arret As String
    Public Condition_Objet As Boolean
End Structure

Public Structure Opt_Action
    Public Option_Action As Type_Option
    Public Valeur As String
End Structure

Public Structure Struct_Encre
    Public Nombre_Couleurs As Integer
    Public Code_Famille As String
    Public Libelle_Famille As String
    Public Code_Encre As String
    Public Libelle_Encre As String
    Public Encrage_Couleur As Integer
    Public Encrage_Total As Integer
    Public Consommation As Integer
    Public Prix As Double
End Structure

Friend Delegate Function Method(ByVal obj1 As Object, ByVal obj2 As Object) As Object
Friend Delegate Function MethodS(ByVal obj1 As String) As Object
Friend Delegate Function MethodSI(ByVal obj1 As String, ByVal obj2 As Integer) As Object
Friend Delegate Function MethodSM(ByVal obj1 As String, ByVal obj2 As Memo_Bloc) As Object
Friend Delegate Function Proper() As Object
Friend Delegate Function ProperI() As Integer
Friend Delegate Sub SubS(ByVal obj1 As String)
Friend Delegate Sub SubSI(ByVal obj1 As String, ByVal obj2 As Integer)
#End Region

#Region "Enumeration"
Public Enum Etat_Devis
    En_Attente = 0
    A_Relancer = 1
    Refuser = 2
    Accepter = 3
End Enum
Public Enum Type_Action
    Devis = 0
    Commande = 1
    Facture = 2
    Parametres = 3
    Suppression = 4
    Nouveau = 5
    Societes = 6
    Structures = 7
    Base = 8
    Serveur = 9
End Enum
Public Enum Type_Bloc_Memo
    Standard = 0
    Repetable = 1
    Repetable_Fixe = 2
End Enum
Public Enum Type_Champ_Memo
    Longueur_Fixe = 0
    Separateur = 1
    Ligne = 2
    Multi_Ligne = 3
    Tableau = 4
    Tableau_Ligne = 5
    Tableau_Repeter = 6
End Enum
''' <summary>
''' Each member's Description attribute carries the separator character itself, and Aucun maps to an
''' empty description.
''' </summary>
Public Enum Type_Champ_Separateur
    <Description("")> Aucun = -1
    <Description(",")> Virgule = 0
    <Description(";")> Point_Virgule = 1
    <Description("#")> Dieze = 2
    <Description("!")> Exclamation = 3
    <Description("?")> Integoration = 4
End Enum
Public Enum Type_Option
    Filtre = 0
    Table = 1
End Enum
''' <summary>
''' Stored as Short; Aucun (0) is one of the values Control_Cube rejects without querying the
''' database.
''' </summary>
Public Enum eTypeCube As Short
    Aucun = 0
    Devis = 1
    Commande = 2
    Facture = 3
    Achat = 4
    Prixrevient = 5
End Enum
Public Enum e_Type_Journal
    Fichier
    EventViewer
End Enum
''' <summary>
''' Each member's Description attribute holds the French label for that severity.
''' </summary>
Public Enum e_Type_Log
    <Description("Evênement")> Evenement
    <Description("Avertissement")> Avertissement
    <Description("Erreur")> Erreur
    <Description("Critique")> Critique
End Enum
#End Region
