Imports System.Collections.Generic
Imports System.Data.SqlClient

Namespace Calrevo.Data

    ''' <summary>
    ''' Adaptateur d'une table : Fill lit SelectText dans la table du DataSet, Update y écrit les lignes
    ''' ajoutées, modifiées et supprimées. Chaque commande se joint à la transaction ouverte de la
    ''' connexion. Les commandes d'écriture sont bâties sur les colonnes de la DataTable ; les lignes
    ''' sont retrouvées par les paramètres where s'il y en a, sinon par la clé primaire. Le UPDATE
    ''' d'une ligne modifiée n'écrit que les colonnes dont la valeur a changé.
    ''' </summary>
    Public MustInherit Class claDataAdapter

#Region " Membres "

        Private m_Connexion As claSQLConnection
        Private WithEvents m_Adapter As New SqlDataAdapter
        Private m_Table As DataTable
        Private m_NomTable As String = ""
        Private m_ParametresWhere As New List(Of SqlParameter)
        Private m_Affectations As New Dictionary(Of String, String)
        Private m_sConditions As String = ""
        Private m_ErrorMsg As String = ""

#End Region

        Protected Sub New(ByVal p_Connexion As claSQLConnection)
            m_Connexion = p_Connexion
            m_Adapter.SelectCommand = New SqlCommand
        End Sub

        ''' <summary>
        ''' Lie l'adaptateur à la DataTable : sa table, et la lecture de toutes ses colonnes.
        ''' </summary>
        Friend Sub Lier(ByVal p_Table As DataTable)
            Dim l_Colonnes As New List(Of String)

            m_Table = p_Table
            AddTableMappings(p_Table.TableName)
            For Each l_Colonne As DataColumn In p_Table.Columns
                l_Colonnes.Add("[" & l_Colonne.ColumnName & "]")
            Next
            SelectText = "SELECT " & String.Join(", ", l_Colonnes.ToArray) & " FROM [" & m_NomTable & "]"
        End Sub

#Region " Propriétés "

        Public Property SelectText() As String
            Get
                Return m_Adapter.SelectCommand.CommandText
            End Get
            Set(ByVal Value As String)
                m_Adapter.SelectCommand.CommandText = Value
            End Set
        End Property

        ''' <summary>
        ''' Valeur d'un paramètre déclaré par AddSelectParameter.
        ''' </summary>
        Public Property SelectParameters(ByVal p_sNom As String) As Object
            Get
                Return m_Adapter.SelectCommand.Parameters(p_sNom).Value
            End Get
            Set(ByVal Value As Object)
                m_Adapter.SelectCommand.Parameters(p_sNom).Value = Value
            End Set
        End Property

        ''' <summary>
        ''' Message de l'échec du dernier Update.
        ''' </summary>
        Public ReadOnly Property ErrorMsg() As String
            Get
                Return m_ErrorMsg
            End Get
        End Property

#End Region

#Region " Paramètres et commandes "

        ''' <summary>
        ''' Paramètre p_sNom de SelectText, pour la colonne p_sColonne.
        ''' </summary>
        Public Sub AddSelectParameter(ByVal p_sNom As String, ByVal p_sColonne As String, ByVal p_Type As eDataType, ByVal p_bValeurOrigine As Boolean)
            m_Adapter.SelectCommand.Parameters.Add(Parametre(p_sNom, p_sColonne, TypeSql(p_Type), p_bValeurOrigine))
        End Sub

        ''' <summary>
        ''' Colonne qui retrouve la ligne à modifier ou supprimer (WHERE [p_sColonne] = p_sNom), à la
        ''' place de la clé primaire. p_bValeurOrigine prend la valeur lue plutôt que la valeur courante.
        ''' </summary>
        Public Sub AddWhereParameter(ByVal p_sNom As String, ByVal p_sColonne As String, ByVal p_Type As eDataType, ByVal p_bValeurOrigine As Boolean)
            m_ParametresWhere.Add(Parametre(p_sNom, p_sColonne, TypeSql(p_Type), p_bValeurOrigine))
        End Sub

        ''' <summary>
        ''' La table du DataSet que Fill remplit et qu'Update écrit, de même nom que celle de la base.
        ''' </summary>
        Public Sub AddTableMappings(ByVal p_sNomTable As String)
            m_NomTable = p_sNomTable
            m_Adapter.TableMappings.Add("Table", p_sNomTable)
        End Sub

        ''' <summary>
        ''' Bâtit INSERT, UPDATE et DELETE sur les colonnes de la table. Sans paramètre where ni clé
        ''' primaire, seul INSERT est bâti.
        ''' </summary>
        Public Sub BuildWriteCommands()
            Dim l_Cles As New List(Of SqlParameter)
            Dim l_ColonnesCles As New List(Of String)
            Dim l_Colonnes As New List(Of String)
            Dim l_Valeurs As New List(Of String)
            Dim l_Conditions As New List(Of String)
            Dim l_Insert As New SqlCommand
            Dim l_Update As New SqlCommand
            Dim l_Delete As New SqlCommand

            If m_ParametresWhere.Count > 0 Then
                l_Cles.AddRange(m_ParametresWhere)
            Else
                For Each l_Colonne As DataColumn In m_Table.PrimaryKey
                    l_Cles.Add(Parametre("@" & l_Colonne.ColumnName & "_orig", l_Colonne.ColumnName, TypeSql(l_Colonne.DataType), True))
                Next
            End If
            For Each l_Cle As SqlParameter In l_Cles
                l_ColonnesCles.Add(l_Cle.SourceColumn.ToUpper)
                l_Conditions.Add("[" & l_Cle.SourceColumn & "] = " & l_Cle.ParameterName)
                l_Update.Parameters.Add(CType(CType(l_Cle, ICloneable).Clone, SqlParameter))
                l_Delete.Parameters.Add(CType(CType(l_Cle, ICloneable).Clone, SqlParameter))
            Next

            For Each l_Colonne As DataColumn In m_Table.Columns
                Dim l_sNom As String = l_Colonne.ColumnName
                Dim l_Type As SqlDbType = TypeSql(l_Colonne.DataType)

                l_Colonnes.Add("[" & l_sNom & "]")
                l_Valeurs.Add("@" & l_sNom)
                l_Insert.Parameters.Add(Parametre("@" & l_sNom, l_sNom, l_Type, False))
                ' Les colonnes de la clé restent : elles désignent la ligne (un Id IDENTITY ne se
                ' modifie pas).
                If Not l_ColonnesCles.Contains(l_sNom.ToUpper) Then
                    m_Affectations(l_sNom) = "[" & l_sNom & "] = @" & l_sNom
                    l_Update.Parameters.Add(Parametre("@" & l_sNom, l_sNom, l_Type, False))
                End If
            Next

            l_Insert.CommandText = "INSERT INTO [" & m_NomTable & "] (" & String.Join(", ", l_Colonnes.ToArray) & ") VALUES (" & String.Join(", ", l_Valeurs.ToArray) & ")"
            m_Adapter.InsertCommand = l_Insert
            m_sConditions = String.Join(" AND ", l_Conditions.ToArray)
            If l_Cles.Count > 0 Then
                ' Le texte du UPDATE est fait ligne par ligne (m_Adapter_RowUpdating).
                l_Delete.CommandText = "DELETE FROM [" & m_NomTable & "] WHERE " & m_sConditions
                m_Adapter.UpdateCommand = l_Update
                m_Adapter.DeleteCommand = l_Delete
            End If
        End Sub

#End Region

#Region " Lecture et écriture "

        ''' <summary>
        ''' Remplit la table du DataSet avec les lignes de SelectText ; rend leur nombre. Une erreur
        ''' remonte à l'appelant.
        ''' </summary>
        Public Function Fill(ByVal p_DataSet As DataSet) As Integer
            Joindre()
            Return m_Adapter.Fill(p_DataSet)
        End Function

        ''' <summary>
        ''' Écrit dans la base les changements des lignes de la table du DataSet ; False en cas
        ''' d'échec, dont ErrorMsg donne le message.
        ''' </summary>
        Public Function Update(ByVal p_DataSet As DataSet) As Boolean
            Try
                If m_Adapter.InsertCommand Is Nothing Then
                    If m_Table Is Nothing Then m_Table = p_DataSet.Tables(m_NomTable)
                    BuildWriteCommands()
                End If
                Joindre()
                m_Adapter.Update(p_DataSet)
                m_ErrorMsg = ""
                Return True
            Catch ex As Exception
                m_ErrorMsg = ex.Message
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Le UPDATE de la ligne ne garde que les colonnes dont la valeur a changé : les autres gardent
        ''' ce que tient la base (une colonne typée plus étroite que la base n'y est pas réécrite).
        ''' Une ligne sans valeur changée n'est pas écrite.
        ''' </summary>
        Private Sub m_Adapter_RowUpdating(ByVal sender As Object, ByVal e As SqlRowUpdatingEventArgs) Handles m_Adapter.RowUpdating
            Dim l_Affectations As New List(Of String)

            If e.StatementType <> StatementType.Update OrElse e.Command Is Nothing Then Return
            For Each l_Affectation As KeyValuePair(Of String, String) In m_Affectations
                If Not e.Row(l_Affectation.Key, DataRowVersion.Original).Equals(e.Row(l_Affectation.Key)) Then l_Affectations.Add(l_Affectation.Value)
            Next
            If l_Affectations.Count = 0 Then
                e.Row.AcceptChanges()
                e.Status = UpdateStatus.SkipCurrentRow
            Else
                e.Command.CommandText = "UPDATE [" & m_NomTable & "] SET " & String.Join(", ", l_Affectations.ToArray) & " WHERE " & m_sConditions
            End If
        End Sub

        ''' <summary>
        ''' Place les commandes sur la connexion et dans sa transaction du moment.
        ''' </summary>
        Private Sub Joindre()
            For Each l_Cmd As SqlCommand In New SqlCommand() {m_Adapter.SelectCommand, m_Adapter.InsertCommand, m_Adapter.UpdateCommand, m_Adapter.DeleteCommand}
                If l_Cmd IsNot Nothing Then
                    l_Cmd.Connection = m_Connexion.SQLConnection
                    l_Cmd.Transaction = m_Connexion.SQLTransaction
                End If
            Next
        End Sub

        Private Shared Function Parametre(ByVal p_sNom As String, ByVal p_sColonne As String, ByVal p_Type As SqlDbType, ByVal p_bValeurOrigine As Boolean) As SqlParameter
            Dim l_Parametre As New SqlParameter(p_sNom, p_Type)

            l_Parametre.SourceColumn = p_sColonne
            If p_bValeurOrigine Then l_Parametre.SourceVersion = DataRowVersion.Original
            Return l_Parametre
        End Function

        Private Shared Function TypeSql(ByVal p_Type As eDataType) As SqlDbType
            If p_Type = eDataType.varchar Then Return SqlDbType.VarChar
            Return SqlDbType.NVarChar
        End Function

        ''' <summary>
        ''' Type SQL d'une colonne d'après son type .NET.
        ''' </summary>
        Private Shared Function TypeSql(ByVal p_Type As Type) As SqlDbType
            Select Case Type.GetTypeCode(p_Type)
                Case TypeCode.Boolean : Return SqlDbType.Bit
                Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32 : Return SqlDbType.Int
                Case TypeCode.Int64 : Return SqlDbType.BigInt
                Case TypeCode.Single, TypeCode.Double : Return SqlDbType.Float
                Case TypeCode.Decimal : Return SqlDbType.Decimal
                Case TypeCode.DateTime : Return SqlDbType.DateTime
                Case Else : Return SqlDbType.NVarChar
            End Select
        End Function

#End Region

    End Class

End Namespace
