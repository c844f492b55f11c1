Imports System.IO
Imports System.Text
Imports System.Reflection
Imports System.ComponentModel
''' <summary>
''' Journal kept as one text file per name, Chemin_Journal\Nom_Journal.log, in UTF-16 with no BOM,
''' one record per event.
''' </summary>
Public Class Logs
    Implements IDisposable

#Region " Declaration des variables "
    Private m_TypeJournal As e_Type_Journal
    Private m_NomJournal As String = ""
    Private m_CheminJournal As String = ""
    Private m_Initialiser As Boolean = False
    Private m_FileStream As FileStream
    ''' <summary>
    ''' The field separator and the record end marker must never occur inside a message, or Load can
    ''' no longer split that record.
    ''' </summary>
    Private m_ParseString As String = "◄"
    Private m_VbCrLF_Replace As String = "♠" 'c(9824	2660	BLACK SPADE SUIT)
#End Region

#Region " Declaration des propriétés "
    Public Property Type_Journal() As e_Type_Journal
        Get
            Return Me.m_TypeJournal
        End Get
        Set(ByVal Value As e_Type_Journal)
            Me.m_TypeJournal = Value
        End Set
    End Property
    Public Property Nom_Journal() As String
        Get
            Return Me.m_NomJournal
        End Get
        Set(ByVal Value As String)
            Me.m_NomJournal = Value
        End Set
    End Property
    Public Property Chemin_Journal() As String
        Get
            Return Me.m_CheminJournal
        End Get
        Set(ByVal Value As String)
            Me.m_CheminJournal = Value
        End Set
    End Property
    Public Property Est_Initialiser() As Boolean
        Get
            Return Me.m_Initialiser
        End Get
        Set(ByVal Value As Boolean)
            Me.m_Initialiser = Value
        End Set
    End Property
#End Region

#Region " Constructeur "
    ''' <summary>
    ''' Création du log dans le repertoire ./Logs
    ''' </summary>
    ''' <param name="p_Nom_Journal"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal p_Nom_Journal As String)
        Me.New(p_Nom_Journal, "Logs")
    End Sub

    ''' <summary>
    ''' Creation du log
    ''' </summary>
    ''' <param name="p_Nom_Journal"></param>
    ''' <param name="p_Chemin"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal p_Nom_Journal As String, ByVal p_Chemin As String)
        Me.New(p_Nom_Journal, p_Chemin, e_Type_Journal.Fichier)
    End Sub

    ''' <summary>
    ''' Creation du log
    ''' </summary>
    ''' <param name="p_Nom_Journal"></param>
    ''' <param name="p_Chemin"></param>
    ''' <param name="p_Type"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal p_Nom_Journal As String, ByVal p_Chemin As String, ByVal p_Type As e_Type_Journal)
        Try
            Me.Type_Journal = p_Type

            Me.Nom_Journal = p_Nom_Journal
            If Me.m_TypeJournal = e_Type_Journal.Fichier Then
                ' A path that does not exist is taken as relative to the current directory, with
                ' or without a leading backslash; an empty or Nothing path throws here and leaves
                ' the journal uninitialized.
                If Not System.IO.Directory.Exists(p_Chemin) Then
                    If p_Chemin.Substring(0, 1) = "\" Then
                        Me.Chemin_Journal = System.IO.Directory.GetCurrentDirectory & p_Chemin
                    Else
                        Me.Chemin_Journal = System.IO.Directory.GetCurrentDirectory & "\" & p_Chemin
                    End If
                Else
                    Me.Chemin_Journal = p_Chemin
                End If
            Else
                Me.Chemin_Journal = p_Chemin
            End If


            ' Est_Initialiser is True only when the file was opened; for any type other than
            ' Fichier, Controle_Journal returns False.
            If Me.Controle_Journal Then
                Me.Est_Initialiser = True
            Else
                Me.Est_Initialiser = False
            End If
        Catch ex As Exception
            Me.Est_Initialiser = False
        End Try
    End Sub
#End Region

#Region " Declaration des Méthodes "

    ''' <summary>
    ''' libère les ressources occupées par le log
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The file stays open from the constructor until here.
        If Not Me.m_FileStream Is Nothing Then Me.m_FileStream.Close()
    End Sub

    ''' <summary>
    ''' Ajout d'une ligne au log avec la date courante et le type événement
    ''' </summary>
    ''' <param name="p_chaine"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Add(ByVal p_chaine As String) As Boolean
        Return Add(p_chaine, Date.Now, e_Type_Log.Evenement)
    End Function

    ''' <summary>
    ''' Ajout d'une ligne dans le log avec une date spécifique
    ''' </summary>
    ''' <param name="p_chaine"></param>
    ''' <param name="p_Date"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Add(ByVal p_chaine As String, ByVal p_Date As Date) As Boolean
        Return Add(p_chaine, "", p_Date, e_Type_Log.Evenement)
    End Function

    ''' <summary>
    ''' Ajout d'une ligne dans le log avec une date spécifique et un type spécifique
    ''' </summary>
    ''' <param name="p_chaine"></param>
    ''' <param name="p_Date"></param>
    ''' <param name="p_Type"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Add(ByVal p_chaine As String, ByVal p_Date As Date, ByVal p_Type As e_Type_Log) As Boolean
        Return Add(p_chaine, "", p_Date, p_Type)
    End Function

    ''' <summary>
    ''' Ajout d'une ligne dans le log avec une date spécifique et un type spécifique 
    ''' pour la fonction concernée
    ''' </summary>
    ''' <param name="p_chaine"></param>
    ''' <param name="p_Fonction"></param>
    ''' <param name="p_Date"></param>
    ''' <param name="p_Type"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Add(ByVal p_chaine As String, ByVal p_Fonction As String, ByVal p_Date As Date, ByVal p_Type As e_Type_Log) As Boolean
        Dim octets() As Byte
        Dim str As String
        Try
            ' Date and time use the current culture's short formats; Load reads the date back into
            ' a Date column, so it must parse under the reader's culture.
            str = p_Date.ToShortDateString
            str &= Me.m_ParseString
            str &= p_Date.ToShortTimeString
            str &= Me.m_ParseString
            str &= Logs.GetDescription(p_Type)
            str &= Me.m_ParseString
            str &= p_Fonction
            str &= Me.m_ParseString
            str &= p_chaine
            ' The record end is the marker followed by CRLF, so a bare CRLF inside a message does
            ' not split the record.
            str &= Me.m_VbCrLF_Replace & vbCrLf
            octets = Encoding.Unicode.GetBytes(str)

            ' Load leaves the position at the end of what it read, so every write seeks to the end
            ' to append.
            Me.m_FileStream.Seek(0, SeekOrigin.End)
            Me.m_FileStream.Write(octets, 0, octets.Length)
            ' Each record reaches the file before Add returns.
            Me.m_FileStream.Flush()
            Return True
        Catch ex As Exception
            ' Any failure, including a stream that was never opened, gives False instead of
            ' throwing.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Chargement du datatable passer en parametre p_Dt
    ''' </summary>
    ''' <param name="p_Dt"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Load(ByRef p_Dt As DataTable) As Boolean
        Dim octets() As Byte
        Dim str_Temp() As String
        Dim str As String
        Dim str_Contenu() As String
        Dim str_ligne As String
        Dim Ligne As DataRow

        Try
            ' The table must have none of these columns yet; adding a duplicate name throws and
            ' Load returns False.
            Me.Creer_Colonnes(p_Dt)


            'recuperer toute les lignes du fichier
            ReDim octets(Me.m_FileStream.Length)
            Me.m_FileStream.Seek(0, SeekOrigin.Begin)
            Me.m_FileStream.Read(octets, 0, Me.m_FileStream.Length)

            str = System.Text.Encoding.Unicode.GetString(octets)
            ' The piece after the last record end is empty and fails the five-field test below.
            str_Temp = Split(str, Me.m_VbCrLF_Replace & vbCrLf)

            For Each str_ligne In str_Temp
                str_Contenu = Split(str_ligne, Me.m_ParseString)
                ' Records without exactly five fields are skipped without notice.
                If str_Contenu.Length = 5 Then
                    Ligne = p_Dt.NewRow
                    ' A date text that cannot be converted throws, Load returns False, and the
                    ' rows already added stay in the table.
                    Ligne("Date") = str_Contenu(0)
                    Ligne("Heure") = str_Contenu(1)
                    Ligne("Type") = str_Contenu(2)
                    Ligne("Fonction") = str_Contenu(3)
                    Ligne("Objet") = str_Contenu(4)
                    p_Dt.Rows.Add(Ligne)
                End If
            Next

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Chargement d'un datagrid
    ''' </summary>
    ''' <param name="pGrid"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Load(ByRef pGrid As DataGrid) As Boolean
        Dim dt As New DataTable
        ' On failure the grid keeps its previous data source.
        If Me.Load(dt) Then
            pGrid.DataSource = dt
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' chargement d'un datagridview
    ''' </summary>
    ''' <param name="pGrid"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Load(ByRef pGrid As DataGridView) As Boolean
        Dim dt As New DataTable
        If Me.Load(dt) Then
            pGrid.DataSource = dt
            Return True
        End If
        Return False
    End Function

#End Region

#Region " Declaration des fonctions "
    ''' <summary>
    ''' Creates the folder if needed, then creates or reopens the .log file; any exception leaves
    ''' the result False.
    ''' </summary>
    Private Function Controle_Journal() As Boolean
        Try
            'verifier si répertoire du log existe
            'si non le créer
            If Me.Type_Journal = e_Type_Journal.Fichier Then
                If Not System.IO.Directory.Exists(Chemin_Journal) Then
                    Directory.CreateDirectory(Chemin_Journal)
                End If
                'ouverture du fichier
                If Not System.IO.File.Exists(Chemin_Journal & "\" & Nom_Journal & ".log") Then
                    ' File.Open with only a mode opens read-write with no sharing, so a second
                    ' open of the same file fails until Dispose.
                    Me.m_FileStream = System.IO.File.Open(Chemin_Journal & "\" & Nom_Journal & ".log", FileMode.Create)
                Else
                    Me.m_FileStream = System.IO.File.Open(Chemin_Journal & "\" & Nom_Journal & ".log", FileMode.Open)
                End If

                Return True
            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Créer les colonnes dans le datatable pour le chargement du log
    ''' </summary>
    ''' <param name="p_Dt"></param>
    ''' <remarks></remarks>
    Private Sub Creer_Colonnes(ByRef p_Dt As DataTable)
        p_Dt.Columns.Add("Date", GetType(Date))
        p_Dt.Columns.Add("Heure", GetType(String))
        p_Dt.Columns.Add("Type", GetType(String))
        p_Dt.Columns.Add("Fonction", GetType(String))
        p_Dt.Columns.Add("Objet", GetType(String))
    End Sub

    ''' <summary>
    ''' Récuperation du description d'un champ
    ''' </summary>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDescription(ByVal e As [Enum]) As String
        Dim attrs() As DescriptionAttribute
        Try
            ' A value that is not a single named member gives no field, and the exception is
            ' caught as "".
            attrs = CType(e.GetType.GetField(e.ToString).GetCustomAttributes(GetType(DescriptionAttribute), False), DescriptionAttribute())
            If attrs.Length = 0 Then Return ""
            Return attrs(0).Description
        Catch ex As Exception
            Return ""
        End Try
    End Function
#End Region


End Class
