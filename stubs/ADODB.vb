' Stand-in for ADODB (Microsoft ActiveX Data Objects, a COM library that can't be had here).
' Only what Divers.vb, Lecture_Détail_Dossier.vb, Lit_Memo.vb and frmPatch.vb call. The SQL runs
' through System.Data.SqlClient; a Recordset reads all its rows when it opens (a static cursor).
Imports System.Data.Common
Imports System.Data.SqlClient

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenForwardOnly = 0
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockUnspecified = -1
        adLockReadOnly = 1
    End Enum

    Public Enum CursorLocationEnum
        adUseClient = 3
    End Enum

    Public Enum ParameterDirectionEnum
        adParamInput = 1
    End Enum

    Public Enum DataTypeEnum
        adVarChar = 200
    End Enum

    ''' <summary>
    ''' A connection on an OLE DB connection string ("Provider=SQLOLEDB;Data Source=...;Initial
    ''' Catalog=...") and the Properties set before Open; Provider is dropped for SqlClient.
    ''' </summary>
    Public Class Connection

        Private m_Properties As New Properties
        Private m_SqlConnection As SqlConnection

        Public Provider As String = ""
        Public ConnectionString As String = ""
        ''' <summary>
        ''' CursorLocation is stored but never read in this stub, and its default is adUseClient,
        ''' whereas ADO's own default is adUseServer.
        ''' </summary>
        Public CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseClient
        Public ConnectionTimeout As Integer = 15
        Public CommandTimeout As Integer = 30

        Public ReadOnly Property Properties() As Properties
            Get
                Return m_Properties
            End Get
        End Property

        Friend ReadOnly Property SqlConnection() As SqlConnection
            Get
                Return m_SqlConnection
            End Get
        End Property

        Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", Optional ByVal Password As String = "")
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            Dim oledb As New DbConnectionStringBuilder
            oledb.ConnectionString = Me.ConnectionString
            If oledb.ContainsKey("Provider") Then Provider = CStr(oledb("Provider")) : oledb.Remove("Provider")
            Dim csb As New SqlConnectionStringBuilder(oledb.ConnectionString)
            For Each p As [Property] In m_Properties.Liste
                csb(p.Name) = p.Value
            Next
            If UserID <> "" Then csb.UserID = UserID
            If Password <> "" Then csb.Password = Password
            csb.ConnectTimeout = ConnectionTimeout
            m_SqlConnection = New SqlConnection(csb.ConnectionString)
            m_SqlConnection.Open()
        End Sub

        Public Sub Close()
            m_SqlConnection.Close()
        End Sub

    End Class

    Public Class [Property]
        Public Name As String
        Public Value As Object
    End Class

    ''' <summary>The dynamic properties of a Connection, by name, made on first use.</summary>
    Public Class Properties
        Friend Liste As New List(Of [Property])

        Default Public ReadOnly Property Item(ByVal Name As String) As [Property]
            Get
                Dim p As [Property] = Liste.Find(Function(x) String.Compare(x.Name, Name, True) = 0)
                ' An unknown name is added here rather than refused as ADO does, and Open later
                ' hands it to SqlConnectionStringBuilder, which throws for a key it does not know.
                If p Is Nothing Then p = New [Property] With {.Name = Name} : Liste.Add(p)
                Return p
            End Get
        End Property
    End Class

    ''' <summary>An input parameter; adVarChar is the only type that the callers send.</summary>
    Public Class Parameter
        Public Size As Integer
        Public Value As Object
    End Class

    Public Class Parameters
        Friend Liste As New List(Of Parameter)

        Public Sub Append(ByVal Parametre As Parameter)
            Liste.Add(Parametre)
        End Sub
    End Class

    ''' <summary>A command whose "?" marks take its Parameters in order.</summary>
    Public Class Command

        Private m_Parameters As New Parameters

        Public ActiveConnection As Connection
        Public CommandText As String = ""

        Public ReadOnly Property Parameters() As Parameters
            Get
                Return m_Parameters
            End Get
        End Property

        Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum, ByVal Size As Integer, ByVal Value As Object) As Parameter
            ' Name, Type and Direction are ignored in this stub and each value is later sent as
            ' VarChar of the given Size, whereas ADO uses the Type it is given.
            Return New Parameter With {.Size = Size, .Value = Value}
        End Function

        ''' <summary>The SqlClient command: each "?" outside a quoted literal becomes @p1, @p2...</summary>
        Friend Function CommandeSql(ByVal cnx As SqlConnection, ByVal trans As SqlTransaction) As SqlCommand
            Dim cmd As New SqlCommand("", cnx, trans)
            Dim texte As New System.Text.StringBuilder
            Dim dansTexte As Boolean = False
            Dim n As Integer = 0
            For Each c As Char In CommandText
                If c = "'"c Then dansTexte = Not dansTexte
                If c = "?"c And Not dansTexte Then
                    Dim p As Parameter = m_Parameters.Liste(n)
                    n += 1
                    texte.Append("@p" & n)
                    cmd.Parameters.Add("@p" & n, SqlDbType.VarChar, p.Size).Value = IIf(p.Value Is Nothing, DBNull.Value, p.Value)
                Else
                    texte.Append(c)
                End If
            Next
            cmd.CommandText = texte.ToString
            If ActiveConnection IsNot Nothing Then cmd.CommandTimeout = ActiveConnection.CommandTimeout
            Return cmd
        End Function

    End Class

    ''' <summary>A column of the Recordset; Value reads it in the current row.</summary>
    Public Class Field
        Private m_Recordset As Recordset
        Private m_Index As Integer

        Friend Sub New(ByVal rs As Recordset, ByVal index As Integer)
            m_Recordset = rs
            m_Index = index
        End Sub

        Public ReadOnly Property Value() As Object
            Get
                If m_Recordset.EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
                Return m_Recordset.Lignes(m_Recordset.Position)(m_Index)
            End Get
        End Property
    End Class

    Public Class Fields
        Private m_Recordset As Recordset

        Friend Sub New(ByVal rs As Recordset)
            m_Recordset = rs
        End Sub

        ''' <summary>
        ''' Only a name is accepted here; ADO's Fields also takes an ordinal index.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Name As String) As Field
            Get
                For i As Integer = 0 To m_Recordset.Noms.Count - 1
                    If String.Compare(m_Recordset.Noms(i), Name, True) = 0 Then Return New Field(m_Recordset, i)
                Next
                Throw New IndexOutOfRangeException("Item cannot be found in the collection corresponding to the requested name or ordinal: " & Name)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Opens on SQL text or a Command. The connection given may be an ADODB.Connection, or an
    ''' object holding an open SqlConnection in SQLConnection (and its transaction, if any, in
    ''' SQLTransaction), as Calrevo.Data's connections do.
    ''' </summary>
    Public Class Recordset

        Friend Noms As New List(Of String)
        Friend Lignes As New List(Of Object())
        Friend Position As Integer

        Public ReadOnly Property Fields() As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Public ReadOnly Property EOF() As Boolean
            Get
                Return Position >= Lignes.Count
            End Get
        End Property

        Public ReadOnly Property RecordCount() As Integer
            Get
                Return Lignes.Count
            End Get
        End Property

        Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Object = Nothing, _
          Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly, _
          Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified)
            Dim cmd As SqlCommand
            Dim cnx As SqlConnection = Nothing
            Dim trans As SqlTransaction = Nothing

            ' CursorType and LockType are ignored: every open reads all rows at once, so
            ' RecordCount and EOF behave as for a static cursor whatever is asked.
            If ActiveConnection Is Nothing AndAlso TypeOf Source Is Command Then ActiveConnection = CType(Source, Command).ActiveConnection
            If TypeOf ActiveConnection Is Connection Then
                cnx = CType(ActiveConnection, Connection).SqlConnection
            ElseIf ActiveConnection IsNot Nothing Then
                cnx = ActiveConnection.SQLConnection
                trans = ActiveConnection.SQLTransaction
            End If

            If TypeOf Source Is Command Then
                cmd = CType(Source, Command).CommandeSql(cnx, trans)
            Else
                cmd = New SqlCommand(CStr(Source), cnx, trans)
                If TypeOf ActiveConnection Is Connection Then cmd.CommandTimeout = CType(ActiveConnection, Connection).CommandTimeout
            End If

            Noms.Clear() : Lignes.Clear() : Position = 0
            Using rdr As SqlDataReader = cmd.ExecuteReader
                For i As Integer = 0 To rdr.FieldCount - 1
                    Noms.Add(rdr.GetName(i))
                Next
                While rdr.Read
                    Dim valeurs(rdr.FieldCount - 1) As Object
                    rdr.GetValues(valeurs)
                    Lignes.Add(valeurs)
                End While
            End Using
        End Sub

        Public Sub MoveNext()
            ' Moving past the end only raises Position; ADO raises an error when MoveNext is
            ' called with EOF already True.
            Position += 1
        End Sub

        Public Sub Close()
            Noms.Clear() : Lignes.Clear() : Position = 0
        End Sub

    End Class

End Namespace
