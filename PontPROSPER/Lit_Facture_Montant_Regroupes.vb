' Reads the MONTANTS_REGROUPES memo of a FACTURES record, keyed by NUMERO_DE_FACTURE, as
' 60-character fixed-width lines that the base class turns into typed rows. Lecture returns True
' at once if a table was already loaded.
Imports System.Windows.Forms
Public Class Lit_Facture_Montant_Regroupes
    Inherits Lit_Memo

    Private Tab_Format() As Memo.Info_Memo

    ''' <summary>
    ''' Returns True for any base result except -1. On -1 it falls through to the default False, and
    ''' exceptions also give False.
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
    ''' The widths add up to exactly 60, the line length: Montant sits at 4-13, Code_Regroupement at
    ''' 50 and Libre at 51-59.
    ''' </summary>
    Private Sub Initialise_Format()

        ReDim Tab_Format(8)

        Tab_Format(0).Long_Champ = 2 'Numero de ligne
        Tab_Format(0).Nom_Champ = "Numero_Ligne"
        Tab_Format(0).Type_Champ = GetType(Int32)
        Tab_Format(0).blnFiltre = False

        Tab_Format(1).Long_Champ = 2 'Code Groupe
        Tab_Format(1).Nom_Champ = "Code_Groupe"
        Tab_Format(1).Type_Champ = GetType(String)
        Tab_Format(1).blnFiltre = False

        Tab_Format(2).Long_Champ = 10 'Montant
        Tab_Format(2).Nom_Champ = "Montant"
        Tab_Format(2).Type_Champ = GetType(Double)
        Tab_Format(2).blnFiltre = False

        Tab_Format(3).Long_Champ = 8 'Numero_Devis  
        Tab_Format(3).Nom_Champ = "Numero_Devis"
        Tab_Format(3).Type_Champ = GetType(String)
        Tab_Format(3).blnFiltre = False

        Tab_Format(4).Long_Champ = 8 'Numero_Dossier  
        Tab_Format(4).Nom_Champ = "Numero_Dossier"
        Tab_Format(4).Type_Champ = GetType(String)
        Tab_Format(4).blnFiltre = False

        Tab_Format(5).Long_Champ = 10 'Montant Fixe Devis
        Tab_Format(5).Nom_Champ = "Montant_Fixe_Devis"
        Tab_Format(5).Type_Champ = GetType(Double)
        Tab_Format(5).blnFiltre = False

        Tab_Format(6).Long_Champ = 10 'Montant Variable Devis
        Tab_Format(6).Nom_Champ = "Montant_Variable_Devis"
        Tab_Format(6).Type_Champ = GetType(Double)
        Tab_Format(6).blnFiltre = False

        Tab_Format(7).Long_Champ = 1  'Code regroupement
        Tab_Format(7).Nom_Champ = "Code_Regroupement"
        Tab_Format(7).Type_Champ = GetType(String)
        Tab_Format(7).blnFiltre = False

        ' Libre is the last entry, so it lies outside the base's loops and becomes no column; its
        ' slot is where a key entry goes when the base adds one.
        Tab_Format(8).Long_Champ = 9  'Libre
        Tab_Format(8).Nom_Champ = "Libre"
        Tab_Format(8).Type_Champ = GetType(String)
        Tab_Format(8).blnFiltre = False

        Set_Tab_Format = CType(Tab_Format.Clone, Memo.Info_Memo())

    End Sub

    Private Sub Class_Initialize_Renamed()
        MyBase.Champ = "MONTANTS_REGROUPES"
        MyBase.Table = "FACTURES"
        MyBase.Filtre = "NUMERO_DE_FACTURE"
        ' This is set after the base constructor has already put Long_Ligne at -1, and the value
        ' 60 switches the base to fixed-width mode.
        MyBase.Long_Ligne = 60
        Initialise_Format()
    End Sub
    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()
    End Sub
End Class
