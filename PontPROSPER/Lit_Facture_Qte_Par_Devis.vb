' Reads the QUANTITES_PAR_DEVIS memo of a FACTURES record, keyed by NUMERO_DE_FACTURE, as
' 60-character lines of invoice and quote quantities, which the base class parses into typed rows.
' Once a table is loaded, Lecture returns True without querying again.
Imports System.Windows.Forms
Public Class Lit_Facture_Qte_Par_Devis
    Inherits Lit_Memo

    Private Tab_Format() As Memo.Info_Memo

    ''' <summary>
    ''' Success means any base result except -1, and both the -1 case and exceptions end with False.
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
    ''' Six 8-character fields fill positions 0-47, followed by Masque at 48-50 and Libre at 51-59,
    ''' which fills the 60-character line exactly.
    ''' </summary>
    Private Sub Initialise_Format()

        ReDim Tab_Format(7)

        Tab_Format(0).Long_Champ = 8 'Numero_Devis
        Tab_Format(0).Nom_Champ = "Numero_Devis"
        Tab_Format(0).Type_Champ = GetType(String)
        Tab_Format(0).blnFiltre = False

        Tab_Format(1).Long_Champ = 8 'Numero_Dossier
        Tab_Format(1).Nom_Champ = "Numero_Dossier"
        Tab_Format(1).Type_Champ = GetType(String)
        Tab_Format(1).blnFiltre = False

        Tab_Format(2).Long_Champ = 8 'Qte dans la facture
        Tab_Format(2).Nom_Champ = "Qte_Facture"
        Tab_Format(2).Type_Champ = GetType(Double)
        Tab_Format(2).blnFiltre = False

        Tab_Format(3).Long_Champ = 8 'Qte sup de la facture
        Tab_Format(3).Nom_Champ = "Qte_Sup_Facture"
        Tab_Format(3).Type_Champ = GetType(Double)
        Tab_Format(3).blnFiltre = False

        Tab_Format(4).Long_Champ = 8 'Qte dans le devis
        Tab_Format(4).Nom_Champ = "Qte_Devis"
        Tab_Format(4).Type_Champ = GetType(Double)
        Tab_Format(4).blnFiltre = False

        Tab_Format(5).Long_Champ = 8 'Qte sup du devis
        Tab_Format(5).Nom_Champ = "Qte_Sup_Devis"
        Tab_Format(5).Type_Champ = GetType(Double)
        Tab_Format(5).blnFiltre = False

        ' Masque is parsed as a Double, so three blank characters give 0 and its decimal mark is
        ' matched to the current culture.
        Tab_Format(6).Long_Champ = 3 'Masque
        Tab_Format(6).Nom_Champ = "Masque"
        Tab_Format(6).Type_Champ = GetType(Double)
        Tab_Format(6).blnFiltre = False

        ' Libre is the last entry, so it lies past the base's loops and yields no column.
        Tab_Format(7).Long_Champ = 9  'Libre
        Tab_Format(7).Nom_Champ = "Libre"
        Tab_Format(7).Type_Champ = GetType(String)
        Tab_Format(7).blnFiltre = False

        Set_Tab_Format = CType(Tab_Format.Clone, Memo.Info_Memo())

    End Sub

    Private Sub Class_Initialize_Renamed()
        MyBase.Champ = "QUANTITES_PAR_DEVIS"
        MyBase.Table = "FACTURES"
        MyBase.Filtre = "NUMERO_DE_FACTURE"
        MyBase.Long_Ligne = 60
        Initialise_Format()
    End Sub
    Public Sub New()
        MyBase.New()
        Class_Initialize_Renamed()
    End Sub
End Class
