' Remplaçant de SQL Server (stubs/SqlServer) : tient lieu du serveur SQL Server qui porte les bases
' PROSPER et Reflex Client. Ce fichier traduit en SQL de SQLite le T-SQL qu'envoient PontPROSPER et
' Calrevo.Data, et rien de plus : crochets, dbo., TOP, LEFT/RIGHT, SubString, ISNULL, GETDATE,
' CONVERT, LEN, concaténation par +, information_schema.columns, CREATE TABLE / ALTER TABLE ADD aux
' types SQL Server (IDENTITY compris), CREATE INDEX ... ON [PRIMARY], TRUNCATE, SET, WITH (NOLOCK).

Public Module Traduction

    ''' <summary>Un mot du texte SQL : M mot, I identifiant entre crochets ou guillemets, C chaîne,
    ''' N nombre, P paramètre ou variable (@x, @@x), S symbole.</summary>
    Public Class Jeton
        Public Genre As Char
        Public Texte As String
        Public Sub New(ByVal g As Char, ByVal t As String)
            Genre = g : Texte = t
        End Sub
        Public ReadOnly Property Maj() As String
            Get
                Return If(Genre = "M"c OrElse Genre = "I"c OrElse Genre = "P"c, Texte.ToUpperInvariant, Texte)
            End Get
        End Property
    End Class

    ' information_schema.columns, tirée du catalogue de SQLite (noms sans casse, comme sous SQL Server)
    Private Const COLONNES As String = "(SELECT 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, " & _
        "p.name COLLATE NOCASE AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.dflt_value AS COLUMN_DEFAULT, " & _
        "CASE WHEN p.""notnull"" THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, " & _
        "lower(trim(CASE WHEN instr(p.type, '(') > 0 THEN substr(p.type, 1, instr(p.type, '(') - 1) ELSE p.type END)) AS DATA_TYPE, " & _
        "CASE WHEN p.type LIKE '%char%(%' THEN CAST(substr(p.type, instr(p.type, '(') + 1) AS INTEGER) END AS CHARACTER_MAXIMUM_LENGTH " & _
        "FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type = 'table' AND m.name NOT LIKE 'sqlite%')"

    ' fonctions T-SQL réécrites ; les autres passent telles quelles
    Private ReadOnly SPECIALES() As String = {"LEFT", "RIGHT", "SUBSTRING", "ISNULL", "GETDATE", "LEN", "SCOPE_IDENTITY", "CONVERT"}

    ' CONVERT(varchar, date, style) : styles de date reconnus
    Private ReadOnly m_Styles As New Dictionary(Of String, String) From { _
        {"103", "%d/%m/%Y"}, {"3", "%d/%m/%y"}, {"104", "%d.%m.%Y"}, {"101", "%m/%d/%Y"}, _
        {"112", "%Y%m%d"}, {"108", "%H:%M:%S"}, {"120", "%Y-%m-%d %H:%M:%S"}, {"121", "%Y-%m-%d %H:%M:%f"}}

#Region "Découpage"

    Public Function Jetons(ByVal sql As String) As List(Of Jeton)
        Dim l As New List(Of Jeton)
        Dim i As Integer = 0, n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            Dim d As Integer = i
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim f As Integer = sql.IndexOf("*/", i + 2)
                i = If(f < 0, n, f + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1 : d = i
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then i += 2 : Continue While
                        Exit While
                    End If
                    i += 1
                End While
                i = Math.Min(i + 1, n)
                l.Add(New Jeton("C"c, sql.Substring(d, i - d)))
            ElseIf c = "["c OrElse c = """"c Then
                ' A bracketed or quoted name ends at the first closing character, so a doubled
                ' closing bracket or quote inside a name is not read as one character, as SQL
                ' Server reads it.
                Dim f As Integer = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If f < 0 Then f = n
                l.Add(New Jeton("I"c, sql.Substring(i + 1, f - i - 1)))
                i = f + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "."c OrElse _
                        ((sql(i) = "-"c OrElse sql(i) = "+"c) AndAlso Char.ToUpper(sql(i - 1)) = "E"c))
                    i += 1
                End While
                l.Add(New Jeton("N"c, sql.Substring(d, i - d)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".IndexOf(sql(i)) >= 0) : i += 1 : End While
                l.Add(New Jeton(If(c = "@"c, "P"c, "M"c), sql.Substring(d, i - d)))
            Else
                Dim deux As String = If(i + 1 < n, sql.Substring(i, 2), "")
                If deux = "<>" OrElse deux = "!=" OrElse deux = ">=" OrElse deux = "<=" OrElse deux = "||" Then
                    l.Add(New Jeton("S"c, deux)) : i += 2
                Else
                    l.Add(New Jeton("S"c, c.ToString)) : i += 1
                End If
            End If
        End While
        Return l
    End Function

    ''' <summary>Coupe un lot T-SQL en instructions : au point-virgule, ou au mot qui en commence une
    ''' nouvelle (T-SQL n'exige pas de séparateur).</summary>
    Public Function Decouper(ByVal sql As String) As List(Of List(Of Jeton))
        Dim res As New List(Of List(Of Jeton))
        Dim cur As New List(Of Jeton)
        Dim prof As Integer = 0
        For Each j As Jeton In Jetons(sql)
            If j.Genre = "S"c AndAlso j.Texte = ";" Then
                If cur.Count > 0 Then res.Add(cur) : cur = New List(Of Jeton)
                Continue For
            End If
            If prof = 0 AndAlso cur.Count > 0 AndAlso j.Genre = "M"c AndAlso Commence(cur, j.Maj) Then
                res.Add(cur) : cur = New List(Of Jeton)
            End If
            If j.Texte = "(" AndAlso j.Genre = "S"c Then prof += 1
            If j.Texte = ")" AndAlso j.Genre = "S"c Then prof -= 1
            cur.Add(j)
        Next
        If cur.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Private Function Commence(ByVal cur As List(Of Jeton), ByVal mot As String) As Boolean
        Dim premier As String = cur(0).Maj, prec As String = cur(cur.Count - 1).Maj
        Select Case mot
            Case "INSERT", "DELETE", "UPDATE", "TRUNCATE", "CREATE", "EXEC", "EXECUTE", "DECLARE", "USE"
                Return prec <> "ON"
            Case "ALTER", "DROP"
                Return premier <> "ALTER"
            Case "SET"
                Return premier <> "UPDATE"
            Case "SELECT"
                If prec = "UNION" OrElse prec = "ALL" OrElse prec = "EXCEPT" OrElse prec = "INTERSECT" Then Return False
                If premier = "CREATE" Then Return False
                Return premier <> "INSERT" OrElse cur.Exists(Function(x) x.Maj = "VALUES")
        End Select
        Return False
    End Function

#End Region

#Region "Traduction"

    ''' <summary>Traduit une instruction T-SQL : la première instruction SQLite rendue porte le
    ''' résultat, les suivantes la complètent. Aucune : rien à faire (SET, USE...).</summary>
    Public Function Traduire(ByVal brut As List(Of Jeton)) As List(Of String)
        Dim j As List(Of Jeton) = Nettoyer(brut)
        Dim res As New List(Of String)
        Dim premier As String = j(0).Maj
        Dim second As String = If(j.Count > 1, j(1).Maj, "")
        Select Case premier
            ' SET and USE yield no statement, so SET @variable = ... assigns nothing, and options
            ' such as SET NOCOUNT or a USE of another database have no effect, unlike SQL Server.
            Case "SET", "USE"
                Return res
            Case "EXEC", "EXECUTE"
                If second = "SP_RESET_CONNECTION" Then Return res
            Case "TRUNCATE"
                res.Add("DELETE FROM " & Ecrire(j, 2, j.Count))
                Return res
            Case "CREATE"
                If second = "TABLE" Then Return CreerTable(j)
            Case "ALTER"
                If second = "TABLE" AndAlso j.Count > 4 AndAlso j(3).Maj = "ADD" AndAlso Array.IndexOf( _
                        New String() {"CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK"}, j(4).Maj) < 0 Then
                    For Each def As List(Of Jeton) In Arguments(j, 4, j.Count)
                        Dim identite As Boolean
                        res.Add("ALTER TABLE " & Nom(j(2)) & " ADD COLUMN " & Colonne(def, identite))
                        If identite Then
                            res.Add("UPDATE " & Nom(j(2)) & " SET " & Nom(def(0)) & " = rowid")
                            res.Add(Declencheur(j(2).Texte, def(0).Texte))
                        End If
                    Next
                    Return res
                End If
        End Select
        res.Add(Ecrire(j, 0, j.Count))
        Return res
    End Function

    ''' <summary>Ôte ce que SQLite ignore : dbo., CLUSTERED, ON [PRIMARY], WITH (NOLOCK) et autres options.</summary>
    Private Function Nettoyer(ByVal j As List(Of Jeton)) As List(Of Jeton)
        Dim r As New List(Of Jeton)
        Dim i As Integer = 0
        While i < j.Count
            Dim m As String = j(i).Maj
            Dim s1 As String = If(i + 1 < j.Count, j(i + 1).Maj, "")
            Dim s2 As String = If(i + 2 < j.Count, j(i + 2).Maj, "")
            If m = "DBO" AndAlso s1 = "." Then
                i += 2
            ElseIf j(i).Genre = "M"c AndAlso (m = "CLUSTERED" OrElse m = "NONCLUSTERED") Then
                i += 1
            ElseIf (m = "ON" OrElse m = "TEXTIMAGE_ON") AndAlso s1 = "PRIMARY" AndAlso s2 <> "KEY" Then
                i += 2
            ElseIf m = "WITH" AndAlso s1 = "(" Then
                i = Fermante(j, i + 1) + 1
            ElseIf m = "(" AndAlso s1 = "NOLOCK" AndAlso s2 = ")" Then
                i += 3
            Else
                r.Add(j(i)) : i += 1
            End If
        End While
        Return r
    End Function

    Private Function CreerTable(ByVal j As List(Of Jeton)) As List(Of String)
        Dim res As New List(Of String)
        Dim o As Integer = j.FindIndex(Function(x) x.Texte = "(" AndAlso x.Genre = "S"c)
        Dim f As Integer = Fermante(j, o)
        Dim table As Jeton = j(o - 1)
        Dim defs As New List(Of String), declencheurs As New List(Of String)
        For Each def As List(Of Jeton) In Arguments(j, o + 1, f)
            If Array.IndexOf(New String() {"CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK"}, def(0).Maj) >= 0 Then
                defs.Add(Ecrire(def, 0, def.Count))
            Else
                Dim identite As Boolean
                defs.Add(Colonne(def, identite))
                If identite Then declencheurs.Add(Declencheur(table.Texte, def(0).Texte))
            End If
        Next
        res.Add(Ecrire(j, 0, o) & " (" & String.Join(", ", defs) & ")" & Ecrire(j, f + 1, j.Count))
        res.AddRange(declencheurs)
        Return res
    End Function

    ''' <summary>Une colonne : nom, type SQL Server gardé tel quel (le résultat en est typé), NOCASE pour
    ''' le texte (SQL Server compare sans casse) ; IDENTITY devient un déclencheur qui prend le rowid.</summary>
    Private Function Colonne(ByVal def As List(Of Jeton), ByRef identite As Boolean) As String
        Dim type As String = def(1).Texte
        Dim k As Integer = 2
        If k < def.Count AndAlso def(k).Texte = "(" Then
            Dim f As Integer = Fermante(def, k)
            type &= "(" & String.Concat(def.GetRange(k + 1, f - k - 1).ConvertAll(Function(x) If(x.Maj = "MAX", "-1", x.Texte))) & ")"
            k = f + 1
        End If
        ' SQLite's NOCASE folds only ASCII letters, so 'é' and 'É' still compare unequal, whereas
        ' SQL Server's case-insensitive collations treat them as equal.
        If type.ToLowerInvariant Like "*char*" OrElse type.ToLowerInvariant Like "*text*" Then type &= " COLLATE NOCASE"
        Dim reste As New List(Of Jeton)
        identite = False
        While k < def.Count
            Select Case def(k).Maj
                Case "IDENTITY"
                    identite = True
                    ' The seed and step of IDENTITY(seed, step) are skipped and values come from
                    ' the rowid, so IDENTITY(100,5) numbers a new table 1, 2, 3..., whereas SQL
                    ' Server starts at 100 and adds 5.
                    If k + 1 < def.Count AndAlso def(k + 1).Texte = "(" Then k = Fermante(def, k + 1)
                Case "COLLATE"
                    k += 1
                Case "ROWGUIDCOL"
                Case Else
                    reste.Add(def(k))
            End Select
            k += 1
        End While
        If identite Then reste.RemoveAll(Function(x) x.Maj = "NOT" OrElse x.Maj = "NULL")
        Return Nom(def(0)) & " " & type & " " & Ecrire(reste, 0, reste.Count)
    End Function

    Private Function Declencheur(ByVal table As String, ByVal col As String) As String
        Return "CREATE TRIGGER IF NOT EXISTS " & Guillemets("identite_" & table & "_" & col) & " AFTER INSERT ON " & Guillemets(table) & _
            " WHEN NEW." & Guillemets(col) & " IS NULL BEGIN UPDATE " & Guillemets(table) & " SET " & Guillemets(col) & _
            " = NEW.rowid WHERE rowid = NEW.rowid; END"
    End Function

    ''' <summary>Écrit les jetons d..f-1 en SQLite : fonctions, TOP (LIMIT à la fin de son SELECT), +, dates.</summary>
    Private Function Ecrire(ByVal j As List(Of Jeton), ByVal d As Integer, ByVal f As Integer) As String
        Dim s As New List(Of String)
        Dim limite As String = Nothing
        Dim i As Integer = d
        While i < f
            Dim t As Jeton = j(i)
            Dim m As String = t.Maj
            Dim ouvre As Boolean = i + 1 < f AndAlso j(i + 1).Texte = "(" AndAlso j(i + 1).Genre = "S"c
            If t.Genre = "M"c AndAlso ouvre AndAlso Array.IndexOf(SPECIALES, m) >= 0 Then
                Dim fin As Integer = Fermante(j, i + 1)
                s.Add(Fonction(t, Arguments(j, i + 2, fin)))
                i = fin + 1
                Continue While
            End If
            Select Case t.Genre
                Case "I"c
                    s.Add(Guillemets(t.Texte))
                Case "C"c
                    Dim tirets As String = Regex.Replace(t.Texte, "^'(\d{4})/(\d\d)/(\d\d)", "'$1-$2-$3")
                    ' comparée à une colonne, la date garde ses barres si la colonne est un texte qui les a
                    If tirets <> t.Texte AndAlso i - 2 >= d AndAlso "=<>".Contains(j(i - 1).Texte(0)) AndAlso "MI".Contains(j(i - 2).Genre) Then
                        tirets = "(CASE WHEN instr(" & Guillemets(j(i - 2).Texte) & ", '/') THEN " & t.Texte & " ELSE " & tirets & " END)"
                    End If
                    s.Add(tirets)
                Case "P"c
                    ' changes() counts only the rows changed by the last INSERT, UPDATE or DELETE,
                    ' whereas @@ROWCOUNT also counts the rows a SELECT returned.
                    s.Add(If(m = "@@IDENTITY", "last_insert_rowid()", If(m = "@@ROWCOUNT", "changes()", t.Texte)))
                Case "S"c
                    If t.Texte = "(" Then
                        Dim fin As Integer = Fermante(j, i)
                        s.Add("(" & Ecrire(j, i + 1, fin) & ")")
                        i = fin
                    ElseIf t.Texte = "+" AndAlso ((i > d AndAlso j(i - 1).Genre = "C"c) OrElse (i + 1 < f AndAlso j(i + 1).Genre = "C"c)) Then
                        s.Add("||")
                    Else
                        s.Add(t.Texte)
                    End If
                Case Else
                    If m = "TOP" AndAlso i > d AndAlso (j(i - 1).Maj = "SELECT" OrElse j(i - 1).Maj = "DISTINCT") Then
                        If ouvre Then
                            Dim fin As Integer = Fermante(j, i + 1)
                            limite = Ecrire(j, i + 2, fin)
                            i = fin
                        Else
                            i += 1
                            limite = j(i).Texte
                        End If
                        ' PERCENT is dropped, so TOP 10 PERCENT gives LIMIT 10 rows, whereas SQL
                        ' Server returns ten percent of the rows.
                        If i + 1 < f AndAlso j(i + 1).Maj = "PERCENT" Then i += 1
                    ElseIf m = "INFORMATION_SCHEMA" AndAlso i + 2 < f AndAlso j(i + 1).Texte = "." AndAlso j(i + 2).Maj = "COLUMNS" Then
                        s.Add(COLONNES)
                        i += 2
                    Else
                        s.Add(t.Texte)
                    End If
            End Select
            i += 1
        End While
        Dim r As String = String.Join(" ", s)
        If limite IsNot Nothing Then r &= " LIMIT " & limite
        Return r
    End Function

    Private Function Fonction(ByVal nom As Jeton, ByVal args As List(Of List(Of Jeton))) As String
        Dim a As List(Of String) = args.ConvertAll(Function(x) Ecrire(x, 0, x.Count))
        Select Case nom.Maj
            Case "LEFT"
                Return "substr(" & a(0) & ", 1, " & a(1) & ")"
            Case "RIGHT"
                Return "substr(" & a(0) & ", -(" & a(1) & "))"
            Case "SUBSTRING"
                Return "substr(" & String.Join(", ", a) & ")"
            Case "ISNULL"
                Return "ifnull(" & String.Join(", ", a) & ")"
            Case "GETDATE"
                Return "datetime('now', 'localtime')"
            Case "LEN"
                Return "length(rtrim(" & a(0) & "))"
            Case "SCOPE_IDENTITY"
                Return "last_insert_rowid()"
            Case "CONVERT"
                Dim type As String = args(0)(0).Maj
                If a.Count > 2 AndAlso type Like "*CHAR*" AndAlso m_Styles.ContainsKey(a(2)) Then
                    Return "strftime('" & m_Styles(a(2)) & "', " & a(1) & ")"
                ElseIf a.Count > 2 AndAlso type Like "*DATE*" AndAlso (a(2) = "103" OrElse a(2) = "104") Then
                    ' Day, month and year are cut at fixed positions, so only dd/mm/yyyy text
                    ' converts right: '1/2/2024' gives a wrong value, whereas SQL Server parses
                    ' one-digit days and months.
                    Return "(substr(" & a(1) & ", 7, 4) || '-' || substr(" & a(1) & ", 4, 2) || '-' || substr(" & a(1) & ", 1, 2))"
                ElseIf type Like "*CHAR*" OrElse type Like "*TEXT*" Then
                    Return "CAST(" & a(1) & " AS TEXT)"
                ElseIf type Like "*INT" OrElse type = "BIT" Then
                    Return "CAST(" & a(1) & " AS INTEGER)"
                ElseIf type Like "*DATE*" Then
                    ' Without a style handled above, a conversion to a date type returns the value
                    ' as it is, unparsed and unchecked, where SQL Server converts it or raises an
                    ' error.
                    Return a(1)
                Else
                    Return "CAST(" & a(1) & " AS REAL)"
                End If
        End Select
        Return nom.Texte & "(" & String.Join(", ", a) & ")"
    End Function

#End Region

#Region "Outils"

    Private Function Fermante(ByVal j As List(Of Jeton), ByVal o As Integer) As Integer
        Dim prof As Integer = 0
        For i As Integer = o To j.Count - 1
            If j(i).Genre <> "S"c Then Continue For
            If j(i).Texte = "(" Then prof += 1
            If j(i).Texte = ")" Then prof -= 1 : If prof = 0 Then Return i
        Next
        Return j.Count
    End Function

    ''' <summary>Les jetons d..f-1 coupés aux virgules de premier niveau.</summary>
    Private Function Arguments(ByVal j As List(Of Jeton), ByVal d As Integer, ByVal f As Integer) As List(Of List(Of Jeton))
        Dim res As New List(Of List(Of Jeton))
        Dim cur As New List(Of Jeton)
        Dim prof As Integer = 0
        For i As Integer = d To Math.Min(f, j.Count) - 1
            If j(i).Genre = "S"c Then
                If j(i).Texte = "(" Then prof += 1
                If j(i).Texte = ")" Then prof -= 1
                If j(i).Texte = "," AndAlso prof = 0 Then res.Add(cur) : cur = New List(Of Jeton) : Continue For
            End If
            cur.Add(j(i))
        Next
        If cur.Count > 0 OrElse res.Count > 0 Then res.Add(cur)
        Return res
    End Function

    Private Function Nom(ByVal t As Jeton) As String
        Return If(t.Genre = "I"c, Guillemets(t.Texte), t.Texte)
    End Function

    Private Function Guillemets(ByVal s As String) As String
        Return """" & s.Replace("""", """""") & """"
    End Function

#End Region

End Module
