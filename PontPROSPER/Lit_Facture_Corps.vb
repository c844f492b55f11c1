' Reads the CORPS memo of a FACTURES record, keyed by NUMERO_DE_FACTURE, as 150-character
' fixed-width lines, with one DataRow per line in the inherited table. The constructor sets the
' base's table, field, key and line length, then hands over the column layout through
' Set_Tab_Format. Lecture loads from the Prosper connection, while Lecture_Direct parses a memo
' string and then shifts line numbers above 26. Once a table exists, both return True without
' reading again.
Imports System.Data
Imports System.Windows.Forms
Class Lit_Facture_Corps
    Inherits Lit_Memo

    Private Tab_Format() As Memo.Info_Memo

    ''' <summary>
    ''' Any base result except -1 gives True; the base returns 0 when it reaches its end. A result
    ''' of -1 falls through to the default False, and so does any exception.
    ''' </summary>
    Public Function Lecture(ByVal filtre As String) As Boolean
        Try
            If Not GetDataTable Is Nothing Then
                Return True
            End If

            Connection = frmPatch.Connection_Prosper

            If Not (MyBase.Lecture(filtre) = -1) Then
                Return True
            End If

        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Every base result except -1 counts as success, so -2 (source shorter than one line) still
    ''' runs the renumbering over an empty table and returns True.
    ''' </summary>
    Public Function Lecture_Direct(ByVal sSource As String, ByVal addFiltre As Boolean, ByVal valFiltre As String) As Boolean

        Try
            If Not GetDataTable Is Nothing Then
                Return True
            End If

            Connection = frmPatch.Connection_Prosper

            If Not (MyBase.Lecture_Direct(sSource, addFiltre, valFiltre) = -1) Then
                ' The parsed rows are committed first so that, after the second AcceptChanges,
                ' every row is Unchanged and the renumbering leaves no pending changes.
                datSortie.AcceptChanges()

                For Each dr As DataRow In datSortie.Rows
                    ' Numbers 1 to 26 stay as they are, 27 to 52 gain 1, 53 to 78 gain 2, and
                    ' anything above 78 gains 3. For example, 30 becomes 31, 60 becomes 62 and 80
                    ' becomes 83.
                    If (dr.Item(Tab_Format(0).Nom_Champ) > 26) And (dr.Item(Tab_Format(0).Nom_Champ) <= 52) Then
                        dr.Item(Tab_Format(0).Nom_Champ) = dr.Item(Tab_Format(0).Nom_Champ) + 1
                    ElseIf (dr.Item(Tab_Format(0).Nom_Champ) > 52) And (dr.Item(Tab_Format(0).Nom_Champ) <= 78) Then
                        dr.Item(Tab_Format(0).Nom_Champ) = dr.Item(Tab_Format(0).Nom_Champ) + 2
                    ElseIf dr.Item(Tab_Format(0).Nom_Champ) > 78 Then
                        dr.Item(Tab_Format(0).Nom_Champ) = dr.Item(Tab_Format(0).Nom_Champ) + 3
                    End If
                Next

                datSortie.AcceptChanges()

                Return True
            End If

        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Entries are read back to back, each taking Long_Champ characters, so changing one width
    ''' shifts every later column. Numero_Ligne is at 0-1, Texte at 30-69 and Flag_Assiette at 130,
    ''' which leaves 19 of the 150 characters unread.
    ''' </summary>
    Private Sub Initialise_Format()

        ReDim Tab_Format(14)

        Tab_Format(0).Long_Champ = 2 'Numero de ligne
        Tab_Format(0).Nom_Champ = "Numero_Ligne"
        Tab_Format(0).Type_Champ = GetType(Integer)
        Tab_Format(0).blnFiltre = False

        Tab_Format(1).Long_Champ = 5 'Code de l'article
        Tab_Format(1).Nom_Champ = "Code_Article"
        Tab_Format(1).Type_Champ = GetType(String)
        Tab_Format(1).blnFiltre = False

        Tab_Format(2).Long_Champ = 4 'Code du magasin
        Tab_Format(2).Nom_Champ = "Code_Magasin"
        Tab_Format(2).Type_Champ = GetType(String)
        Tab_Format(2).blnFiltre = False

        Tab_Format(3).Long_Champ = 19 'Reference client
        Tab_Format(3).Nom_Champ = "Reference"
        Tab_Format(3).Type_Champ = GetType(String)
        Tab_Format(3).blnFiltre = False

        Tab_Format(4).Long_Champ = 40 'Libellé article
        Tab_Format(4).Nom_Champ = "Texte"
        Tab_Format(4).Type_Champ = GetType(String)
        Tab_Format(4).blnFiltre = False

        Tab_Format(5).Long_Champ = 8 'Quantité facturée
        Tab_Format(5).Nom_Champ = "Quantite"
        Tab_Format(5).Type_Champ = GetType(Double)
        Tab_Format(5).blnFiltre = False

        Tab_Format(6).Long_Champ = 10 'Prix unitaire
        Tab_Format(6).Nom_Champ = "Prix_Unitaire"
        Tab_Format(6).Type_Champ = GetType(Double)
        Tab_Format(6).blnFiltre = False

        Tab_Format(7).Long_Champ = 11 'Montant HT: Quantité x Prix Unitaire
        Tab_Format(7).Nom_Champ = "Total_HT"
        Tab_Format(7).Type_Champ = GetType(Double)
        Tab_Format(7).blnFiltre = False

        Tab_Format(8).Long_Champ = 3 'Code d'imputation pour le compta (multiplie par 1000)
        Tab_Format(8).Nom_Champ = "Code_Imputation"
        Tab_Format(8).Type_Champ = GetType(String)
        Tab_Format(8).blnFiltre = False

        Tab_Format(9).Long_Champ = 1 'Code de TVA 
        Tab_Format(9).Nom_Champ = "Code_TVA"
        Tab_Format(9).Type_Champ = GetType(Integer)
        Tab_Format(9).blnFiltre = False

        Tab_Format(10).Long_Champ = 8 'Unité de facturation  
        Tab_Format(10).Nom_Champ = "Unite"
        Tab_Format(10).Type_Champ = GetType(String)
        Tab_Format(10).blnFiltre = False

        Tab_Format(11).Long_Champ = 3 'Style  
        Tab_Format(11).Nom_Champ = "Style"
        Tab_Format(11).Type_Champ = GetType(String)
        Tab_Format(11).blnFiltre = False

        Tab_Format(12).Long_Champ = 8 'Numero_Devis  
        Tab_Format(12).Nom_Champ = "Numero_Devis"
        Tab_Format(12).Type_Champ = GetType(String)
        Tab_Format(12).blnFiltre = False

        Tab_Format(13).Long_Champ = 8 'Numero_Dossier  
        Tab_Format(13).Nom_Champ = "Numero_Dossier"
        Tab_Format(13).Type_Champ = GetType(String)
        Tab_Format(13).blnFiltre = False

        ' The base's loops stop one element before the end, so this last entry becomes no column,
        ' and a key column added by the base takes its slot.
        Tab_Format(14).Long_Champ = 1 'Flag_Assiette
        Tab_Format(14).Nom_Champ = "Flag_Assiette"
        Tab_Format(14).Type_Champ = GetType(Byte)
        Tab_Format(14).blnFiltre = False

        Set_Tab_Format = CType(Tab_Format.Clone, Memo.Info_Memo())

    End Sub

    Private Sub Class_Initialize_Renamed()
        MyBase.Champ = "CORPS"
        MyBase.Table = "FACTURES"
        MyBase.Filtre = "NUMERO_DE_FACTURE"
        MyBase.Long_Ligne = 150
        Initialise_Format()
    End Sub
    ''' <summary>
    ''' The base constructor runs first and sets its own defaults, so the settings in
    ''' Class_Initialize_Renamed must come after it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()
    End Sub
End Class
