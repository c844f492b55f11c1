' Turns a memo column stored in database records into a DataTable, cutting each memo into lines
' and each line into typed columns described by Tab_Format. A subclass sets Champ, Table, Filtre
' and Long_Ligne and supplies the layout through Set_Tab_Format before any read. Lecture queries
' the connection and Lecture_Direct parses a string already in hand. Both rebuild the tables with
' CreerRecordset and pass each line to DecoupeLigne, which appends one row to datSortie, and
' FiltreDataTable then copies one key's rows into DatFiltre.
Imports System.Data
Public Class Lit_Memo
    Public Table As String
    Public Champ As String
    Public Filtre As String
    Public ValFiltre As String

    ''' <summary>
    ''' Holds the key value that DecoupeLigne writes into the key column: the current record's key
    ''' in Lecture, or valFiltre in Lecture_Direct.
    ''' </summary>
    Private Filtre_En_Cours As String

    ''' <summary>
    ''' The loops that build and fill columns stop at UBound - 1, so the last element is never a
    ''' column, and UBound 0 means there are no columns.
    ''' </summary>
    Private Tab_Format() As Memo.Info_Memo

    Public Sep_Ligne As String
    Public Sep_Champ As String

    Public Long_Ligne As Short

    Public Connection As Calrevo.Data.claDataConnection

    Public datSortie As DataTable
    Private DatFiltre As DataTable

    Public ReadOnly Property GetDataTable() As DataTable
        Get
            GetDataTable = datSortie
        End Get
    End Property
    Public ReadOnly Property GetDataFiltre() As DataTable
        Get
            GetDataFiltre = DatFiltre
        End Get
    End Property

    ''' <summary>
    ''' Needs a column named by Filtre, which exists only after a read that added the key entry. A
    ''' blank value copies every row, and quotes in value are doubled so it stays one literal.
    ''' </summary>
    Public Sub FiltreDataTable(ByVal value As String)
        Dim Results() As DataRow

        If value.Trim <> "" Then
            Results = datSortie.Select(Filtre & " = " & "'" & value.Replace("'", "''") & "'")
        Else
            Results = datSortie.Select()
        End If

        If DatFiltre.Rows.Count > 0 Then
            DatFiltre.Rows.Clear()
        End If

        Dim i As Integer
        For i = 0 To Results.GetLength(0) - 1
            DatFiltre.ImportRow(Results(i))
        Next
    End Sub

    ''' <summary>
    ''' Returns -1 if the connection is not ready, Champ or Table is empty, there are no columns,
    ''' the tables cannot be built, or separator mode has no Sep_Ligne. It returns -3 if a line
    ''' cannot be cut, and otherwise 0, the default on reaching the end.
    ''' </summary>
    Public Function Lecture(ByVal valfiltre As String) As Short
        ' The table is replaced before any check, so even a failed read leaves GetDataTable
        ' non-Nothing and the subclasses' Lecture will not read again.
        datSortie = New DataTable

        Dim Sortie As String

        'On teste si la connexion est bien établie
        If Connection.IsReady() = False Then
            Return -1
        End If

        If Champ = "" Or Table = "" Then
            Return -1
        End If

        Dim Rs As New ADODB.Recordset
        Dim LaSeparation() As String
        Dim Tablo(,) As Object

        Dim cmdSQL As String

        ' With a key value, only that record's memo is selected; without one, every record is read
        ' along with its key column.
        If valfiltre <> "" Then
            cmdSQL = "SELECT " & Champ & " FROM " & Table & ""
            cmdSQL = cmdSQL & " WHERE " & Filtre & " = " & "'" & valfiltre.Replace("'", "''") & "'"
        Else
            cmdSQL = "SELECT " & Champ & ", " & Filtre & " FROM " & Table
            ' The key entry is added only once, since a previous call leaves it in the
            ' next-to-last slot. UBound = 0 is tested first so that index -1 is never read.
            If UBound(Tab_Format) = 0 OrElse Not Tab_Format(UBound(Tab_Format) - 1).blnFiltre Then
                ' The array grows by one and the key is written at UBound - 1, which overwrites
                ' the old last element that no loop reads and makes the key the last column read.
                ' For example, UBound 14 becomes 15 with the key at 14.
                ReDim Preserve Tab_Format(UBound(Tab_Format) + 1)
                Tab_Format(UBound(Tab_Format) - 1) = New Memo.Info_Memo
                Tab_Format(UBound(Tab_Format) - 1).Nom_Champ = Filtre
                Tab_Format(UBound(Tab_Format) - 1).Type_Champ = GetType(System.String)
                Tab_Format(UBound(Tab_Format) - 1).Long_Champ = 20
                Tab_Format(UBound(Tab_Format) - 1).blnFiltre = True
            End If
        End If

        ' The recordset is opened before the Try, so the Finally closes it on every return once it
        ' is open.
        Rs.Open(cmdSQL, Connection, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockReadOnly)
        Try

        If UBound(Tab_Format) > 0 Then
            If CreerRecordset() = False Then
                Return -1
            End If

            Do While Not Rs.EOF

                Application.DoEvents()

                Dim Positi As Short
                Dim Posr As Short

                Positi = 0
                Posr = 0


                ' The key is kept per record so that every row cut from this memo carries that
                ' record's key.
                If valfiltre = "" Then
                    Filtre_En_Cours = Rs.Fields(Filtre).Value.ToString
                End If
                If Long_Ligne <> -1 Then

                    If Len(Rs.Fields(Champ).Value.ToString) > 0 Then
                        Do
                            ' A shorter last slice is padded with spaces to Long_Ligne, e.g. 310
                            ' characters with 150 give a last line of 10 characters and 140 spaces.
                            Sortie = Rs.Fields(Champ).Value.ToString.PadRight(CInt(Positi) + Long_Ligne).Substring(CInt(Positi), Long_Ligne)
                            If DecoupeLigne(Sortie, Posr) = False Then
                                Return -3
                            End If
                            Positi = Positi + Long_Ligne
                            Posr = Posr + 1
                        Loop While Positi < Len(Rs.Fields(Champ).Value.ToString)
                    Else
                        Positi = Positi
                    End If

                Else

                    'Pas de separateur de ligne
                    If Sep_Ligne <> "" Then

                        'Pour chaque ligne
                        LaSeparation = Split(Rs.Fields(Champ).Value.ToString, Sep_Ligne)

                        'S'il y a les lignes attendues
                        If UBound(LaSeparation) > 0 Then

                            ' Only a memo that splits into at least two pieces is parsed. A memo
                            ' with no Sep_Ligne in it adds no row, and DecoupeLigne skips empty
                            ' pieces.
                            ReDim Tablo(UBound(LaSeparation), UBound(Tab_Format))

                            'Decouper les colonnes 
                            For Posr = 0 To CShort(UBound(LaSeparation))
                                If DecoupeLigne(LaSeparation(Posr), Posr) = False Then
                                    Return -1
                                End If
                            Next

                        End If

                        'On ne peut splitté que si pas de separateur de ligne
                    Else
                        Return -1
                    End If

                End If
                ' The EOF test runs before each pass, so a query with no record adds no row.
                Rs.MoveNext()
            Loop
        Else
            'Pas de colonnes attendues
            Return -1
        End If

        Finally
            Rs.Close()
        End Try

    End Function

    ''' <summary>
    ''' Parses sSource as one memo without touching the database, and with addFiltre each row also
    ''' gets valFiltre in the key column. Returns -2 when sSource is shorter than one fixed-width
    ''' line, -1 and -3 in the same cases as Lecture, and 0 otherwise.
    ''' </summary>
    Public Function Lecture_Direct(ByVal sSource As String, ByVal addFiltre As Boolean, ByVal valFiltre As String) As Short

        Dim ub_A_TESTER As Integer
        ub_A_TESTER = UBound(Tab_Format)
        Dim pos As Short
        Dim Posr As Short

        If ub_A_TESTER > 0 Then

            If addFiltre = True Then
                ' Uses the same slot and the same once-only test as Lecture, and valFiltre is set
                ' even when the entry already exists.
                If Not Tab_Format(ub_A_TESTER - 1).blnFiltre Then
                    ReDim Preserve Tab_Format(ub_A_TESTER + 1)
                    Tab_Format(ub_A_TESTER) = New Memo.Info_Memo
                    Tab_Format(ub_A_TESTER).Nom_Champ = Filtre
                    Tab_Format(ub_A_TESTER).Type_Champ = GetType(System.String)
                    Tab_Format(ub_A_TESTER).Long_Champ = 20
                    Tab_Format(ub_A_TESTER).blnFiltre = True
                End If
                Filtre_En_Cours = valFiltre
            End If

            If CreerRecordset() = False Then
                Return -1
            End If

            pos = 0
            Posr = 0

            'Pas de separateur de ligne
            If Long_Ligne <> -1 Then
                ' Slices are not padded here, so sSource must be a whole number of lines. For
                ' example, 300 characters with a length of 150 give two rows, whereas with 310 the
                ' third Substring throws out of the function.
                If Len(sSource) >= Long_Ligne Then

                    Do
                        Dim Sortie As String = sSource.Substring(CInt(pos), Long_Ligne)
                        If DecoupeLigne(Sortie, Posr) = False Then
                            Return -3
                        End If
                        pos = pos + Long_Ligne
                        Posr = Posr + 1
                    Loop While pos < Len(sSource)
                Else
                    Return -2
                End If

            Else

                'Pas de separateur de ligne
                If Sep_Ligne <> "" Then

                    'Pour chaque ligne
                    Dim LaSeparation() As String
                    LaSeparation = Split(sSource, Sep_Ligne)

                    ub_A_TESTER = UBound(LaSeparation)
                    'S'il y a les lignes attendues
                    If ub_A_TESTER > 0 Then

                        Dim Tablo(ub_A_TESTER, UBound(Tab_Format))

                        'Decouper les colonnes 
                        For Posr = 0 To CShort(ub_A_TESTER)
                            ' As in Lecture, fewer than two pieces give no row.
                            If DecoupeLigne(LaSeparation(Posr), Posr) = False Then
                                Return -1
                            End If
                        Next

                    End If

                    'On ne peut splitté que si pas de separateur de ligne
                Else
                    Return -1
                End If

            End If

        Else
            'Pas de colonnes attendues
            Return -1
        End If

    End Function
    Friend WriteOnly Property Set_Tab_Format() As Memo.Info_Memo()
        Set(ByVal Value As Memo.Info_Memo())
            ' The value is cloned, so the key entry that the reads write changes only this array
            ' and not the caller's.
            Tab_Format = CType(Value.Clone, Memo.Info_Memo())
        End Set
    End Property
    Private Sub Class_Initialize_Renamed()
        ReDim Tab_Format(0)
        Sep_Ligne = ""
        Sep_Champ = ""
        Champ = ""
        Table = ""
        'Long Ligne correspond au nombre de caracteres de la ligne sans separateur de ligne
        'S'il y a un separateur , ce nombre est forcemnt égal à -1
        Long_Ligne = -1
    End Sub
    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()
    End Sub
    ''' <summary>
    ''' Reads each non-key entry's Long_Champ characters from a running offset, so the line must be
    ''' at least as long as the sum of those widths or Substring throws before the conversion's Try.
    ''' An empty line adds no row and still counts as success.
    ''' </summary>
    Private Function DecoupeLigne(ByRef Source As String, ByRef index As Short) As Boolean

        Dim I As Integer

        'Ici on récupère les champs de la ligne
        Dim Ligne As DataRow
        Dim Valeur As String
        Dim posi As Int32

        I = 0

        If Source = "" Then Return True

        Ligne = datSortie.NewRow()

        'Découper la Ligne en champs
        Dim MF As Memo.Info_Memo
        For I = 0 To UBound(Tab_Format) - 1

            MF = Tab_Format(I)

            ' Key entries take no characters from the line and get Filtre_En_Cours instead.
            If Not MF.blnFiltre Then
                'Lire la colonne courante
                Valeur = Source.Substring(CInt(posi), CInt(MF.Long_Champ))

                Try

                    ' 0 or blank gives False and 1 gives True, while any other text goes to
                    ' ChangeType.
                    If MF.Type_Champ Is GetType(Boolean) Then

                        If Valeur.Trim = "0" Then
                            Ligne.Item(MF.Nom_Champ) = False
                        ElseIf Valeur.Trim = "1" Then
                            Ligne.Item(MF.Nom_Champ) = True
                        ElseIf Valeur.Trim = "" Then
                            Ligne.Item(MF.Nom_Champ) = False
                        Else
                            Ligne.Item(MF.Nom_Champ) = Convert.ChangeType(Valeur, MF.Type_Champ)
                        End If

                    Else

                        ' Blank numeric text becomes 0 and other blank text becomes an empty
                        ' string; for example, a blank 8-character Quantite yields 0.
                        If Trim(Valeur).Length = 0 Then

                            If (MF.Type_Champ Is GetType(System.Double)) Or _
                            (MF.Type_Champ Is GetType(System.Int32)) Or _
                            (MF.Type_Champ Is GetType(System.Decimal)) Or _
                            (MF.Type_Champ Is GetType(System.Byte)) Then
                                'Caractère zèro pour les champs numériques vides 
                                Valeur = "0"

                            Else
                                'Caractère espace pour les autres types de champs 
                                Valeur = String.Empty

                            End If

                        Else

                            ' ChangeType parses with the current culture, so the decimal mark is
                            ' swapped to match it. With '.' as the mark, the text 12,50 becomes
                            ' 12.50; otherwise 12.50 becomes 12,50.
                            If (MF.Type_Champ Is GetType(System.Double)) Or _
                               (MF.Type_Champ Is GetType(System.Int32)) Or _
                               (MF.Type_Champ Is GetType(System.Decimal)) Or _
                               (MF.Type_Champ Is GetType(System.Int64)) Or _
                               (MF.Type_Champ Is GetType(System.Byte)) Then
                                'Séparateur décimal de la culture courante pour les champs numériques

                                If System.Windows.Forms.Application.CurrentCulture.NumberFormat.NumberDecimalSeparator = "." Then
                                    Valeur = Valeur.Replace(",", ".")
                                Else
                                    Valeur = Valeur.Replace(".", ",")
                                End If


                            End If

                        End If

                        Ligne.Item(MF.Nom_Champ) = Convert.ChangeType(Valeur.Trim, MF.Type_Champ)

                    End If

                Catch ex As Exception

                    ' A value that fails to convert leaves the column DBNull, and the row is still
                    ' added. The offset advances anyway, which keeps later columns aligned.
                    Valeur = Valeur

                End Try

                posi = posi + MF.Long_Champ
            Else
                Ligne.Item(MF.Nom_Champ) = Filtre_En_Cours
            End If

        Next I

        datSortie.Rows.Add(Ligne)

        Return True

    End Function
    ''' <summary>
    ''' Builds new empty tables with one column per entry from 0 to UBound - 1, so earlier rows are
    ''' discarded. Returns False if a column cannot be added, for example when two entries share the
    ''' same name.
    ''' </summary>
    Private Function CreerRecordset() As Boolean
        Dim Ind As Short = 0

        Dim Col As DataColumn
        Dim Ub As Integer

        Try
            If Not (datSortie Is Nothing) Then
                datSortie = Nothing
            End If

            If Not (DatFiltre Is Nothing) Then
                DatFiltre = Nothing
            End If

            datSortie = New DataTable
            DatFiltre = New DataTable

            Ub = UBound(Tab_Format)

            For Ind = 0 To Ub - 1
                Col = New DataColumn
                Col.ColumnName = Tab_Format(Ind).Nom_Champ
                Col.DataType = CType(Tab_Format(Ind).Type_Champ, System.Type)
                datSortie.Columns.Add(Col)

                DatFiltre.Columns.Add(Tab_Format(Ind).Nom_Champ, CType(Tab_Format(Ind).Type_Champ, System.Type))
            Next

            CreerRecordset = True

        Catch ex As Exception
            CreerRecordset = False
        End Try

    End Function
End Class
