''' <summary>
''' Holds the general header data of a quote: two dates, customer identity and address, contact,
''' representative, phone numbers, product, six quote labels, screen-printing mode, quoter code,
''' email and a margin. Values enter only through private setters, each taking text and named in the
''' attribute on its field, and leave only through read-only properties, so outside code cannot
''' assign a field directly. Most string setters store the text unchanged, the dates and the margin
''' are parsed with fallbacks, and the two byte fields go through CByte. Reset clears the text, date
''' and margin fields after the base reset.
''' </summary>
Public Class Memo_Devis_Donnees_Diverses
    Inherits Memo_Bloc

#Region "Déclarations"
    ''' <summary>
    ''' Every field here uses first index 1, with the second index running from 1 to 30 in
    ''' declaration order. None has a length or field-type attribute, unlike the paired fixed-length
    ''' numeric fields of the cost blocks.
    ''' </summary>
    <Attribut_Propriete_Associee("SetDateDevis"), Attribut_Index(1, 1)> Private m_Date_Devis As Date
    ''' <summary>
    ''' The setters are private, so the only way data reaches these fields is through the setter
    ''' name held in this attribute string.
    ''' </summary>
    <Attribut_Propriete_Associee("SetCodeClient"), Attribut_Index(1, 2)> Private m_Code_Client As String
    <Attribut_Propriete_Associee("SetRaisonSoc"), Attribut_Index(1, 3)> Private m_Raison_Sociale As String
    <Attribut_Propriete_Associee("SetAdresse1"), Attribut_Index(1, 4)> Private m_Adresse_1 As String
    <Attribut_Propriete_Associee("SetAdresse2"), Attribut_Index(1, 5)> Private m_Adresse_2 As String
    <Attribut_Propriete_Associee("SetAdresse3"), Attribut_Index(1, 6)> Private m_Adresse_3 As String
    <Attribut_Propriete_Associee("SetCodePostal"), Attribut_Index(1, 7)> Private m_Code_Postal As String
    <Attribut_Propriete_Associee("SetVille"), Attribut_Index(1, 8)> Private m_Ville As String
    <Attribut_Propriete_Associee("SetCivilite"), Attribut_Index(1, 9)> Private m_Civilite As String
    <Attribut_Propriete_Associee("SetNomContact"), Attribut_Index(1, 10)> Private m_Nom_Contact As String
    <Attribut_Propriete_Associee("SetMarge"), Attribut_Index(1, 11)> Private m_Marge As Double
    <Attribut_Propriete_Associee("SetCodeRepre"), Attribut_Index(1, 12)> Private m_Code_Representant As String
    <Attribut_Propriete_Associee("SetNomRepre"), Attribut_Index(1, 13)> Private m_Nom_Representant As String
    <Attribut_Propriete_Associee("SetTelephone"), Attribut_Index(1, 14)> Private m_Telephone As String
    <Attribut_Propriete_Associee("SetTelecopie"), Attribut_Index(1, 15)> Private m_Telecopie As String
    <Attribut_Propriete_Associee("SetPortable"), Attribut_Index(1, 16)> Private m_Portable As String
    <Attribut_Propriete_Associee("SetCodeProduit"), Attribut_Index(1, 17)> Private m_Code_Produit As String
    <Attribut_Propriete_Associee("SetLibProduit"), Attribut_Index(1, 18)> Private m_Libelle_Produit As String
    <Attribut_Propriete_Associee("SetLibelleDevis1"), Attribut_Index(1, 19)> Private m_Libelle_Devis_1 As String
    <Attribut_Propriete_Associee("SetLibelleDevis2"), Attribut_Index(1, 20)> Private m_Libelle_Devis_2 As String
    <Attribut_Propriete_Associee("SetLibelleDevis3"), Attribut_Index(1, 21)> Private m_Libelle_Devis_3 As String
    <Attribut_Propriete_Associee("SetDateLivr"), Attribut_Index(1, 22)> Private m_Date_Livraison As Date
    <Attribut_Propriete_Associee("SetModeSerig"), Attribut_Index(1, 23)> Private m_Mode_Serigraphie As String
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 24)> Private m_Vide As Byte
    <Attribut_Propriete_Associee("SetVide"), Attribut_Index(1, 25)> Private m_Vide2 As Byte
    <Attribut_Propriete_Associee("SetCodeDeviseur"), Attribut_Index(1, 26)> Private m_Code_Deviseur As String
    <Attribut_Propriete_Associee("SetEmail"), Attribut_Index(1, 27)> Private m_Email As String
    ''' <summary>
    ''' Labels 4 to 6 come after the email at indices 28 to 30, so label numbering does not follow
    ''' index order beyond index 21.
    ''' </summary>
    <Attribut_Propriete_Associee("SetLibelleDevis4"), Attribut_Index(1, 28)> Private m_Libelle_Devis_4 As String
    <Attribut_Propriete_Associee("SetLibelleDevis5"), Attribut_Index(1, 29)> Private m_Libelle_Devis_5 As String
    <Attribut_Propriete_Associee("SetLibelleDevis6"), Attribut_Index(1, 30)> Private m_Libelle_Devis_6 As String

#End Region 'Déclarations

#Region "Sub New"
    Public Sub New()

    End Sub
#End Region 'Sub New

#Region "Propraitiés Publiques"
    ''' <summary>
    ''' Read-only: the value is whatever the last SetDateDevis call produced, or Date.MinValue on a
    ''' new object or after Reset.
    ''' </summary>
    Public ReadOnly Property Date_Devis() As Date
        Get
            Return m_Date_Devis
        End Get
    End Property

    ''' <summary>
    ''' Properties run from label 6 down to label 1; their order here has no effect, because the
    ''' indices sit on the fields.
    ''' </summary>
    Public ReadOnly Property Libelle_6() As String
        Get
            Return m_Libelle_Devis_6
        End Get
    End Property

    Public ReadOnly Property Libelle_5() As String
        Get
            Return m_Libelle_Devis_5
        End Get
    End Property

    Public ReadOnly Property Libelle_4() As String
        Get
            Return m_Libelle_Devis_4
        End Get
    End Property

    Public ReadOnly Property Libelle_3() As String
        Get
            Return m_Libelle_Devis_3
        End Get
    End Property

    Public ReadOnly Property Libelle_2() As String
        Get
            Return m_Libelle_Devis_2
        End Get
    End Property

    Public ReadOnly Property Libelle_1() As String
        Get
            Return m_Libelle_Devis_1
        End Get
    End Property

    Public ReadOnly Property Email() As String
        Get
            Return m_Email
        End Get
    End Property

    Public ReadOnly Property Code_Deviseur() As String
        Get
            Return m_Code_Deviseur
        End Get
    End Property

    Public ReadOnly Property Mode_Serigraphie() As String
        Get
            Return m_Mode_Serigraphie
        End Get
    End Property

    Public ReadOnly Property Date_Livraison() As Date
        Get
            Return m_Date_Livraison
        End Get
    End Property

    Public ReadOnly Property Libelle_Produit() As String
        Get
            Return m_Libelle_Produit
        End Get
    End Property

    Public ReadOnly Property Code_Produit() As String
        Get
            Return m_Code_Produit
        End Get
    End Property

    Public ReadOnly Property Code_Client() As String
        Get
            Return m_Code_Client
        End Get
    End Property

    Public ReadOnly Property Raison_Sociale() As String
        Get
            Return m_Raison_Sociale
        End Get
    End Property

    Public ReadOnly Property Adresse_1() As String
        Get
            Return m_Adresse_1
        End Get
    End Property

    Public ReadOnly Property Adresse_2() As String
        Get
            Return m_Adresse_2
        End Get
    End Property

    Public ReadOnly Property Adresse_3() As String
        Get
            Return m_Adresse_3
        End Get
    End Property

    Public ReadOnly Property Code_Postal() As String
        Get
            Return m_Code_Postal
        End Get
    End Property

    Public ReadOnly Property Ville() As String
        Get
            Return m_Ville
        End Get
    End Property

    Public ReadOnly Property Civilite() As String
        Get
            Return m_Civilite
        End Get
    End Property

    Public ReadOnly Property Nom_Contact() As String
        Get
            Return m_Nom_Contact
        End Get
    End Property

    ''' <summary>
    ''' The margin comes from Double.TryParse, so it reads 0 whenever its text failed to parse.
    ''' </summary>
    Public ReadOnly Property Marge() As Double
        Get
            Return m_Marge
        End Get
    End Property

    Public ReadOnly Property Code_Representant() As String
        Get
            Return m_Code_Representant
        End Get
    End Property

    Public ReadOnly Property Nom_Representant() As String
        Get
            Return m_Nom_Representant
        End Get
    End Property

    Public ReadOnly Property Telephone() As String
        Get
            Return m_Telephone
        End Get
    End Property

    Public ReadOnly Property Telecopie() As String
        Get
            Return m_Telecopie
        End Get
    End Property

    Public ReadOnly Property Portable() As String
        Get
            Return m_Portable
        End Get
    End Property
#End Region 'Propraitiés Publiques

#Region "Méthodes Publiques"
    ''' <summary>
    ''' After the base reset, strings become "", both dates become Nothing, which for Date means
    ''' Date.MinValue and not the fallback date a failed parse stores, and the margin becomes 0.
    ''' </summary>
    Public Overrides Sub Reset()
        MyBase.Reset()
        m_Adresse_1 = ""
        m_Adresse_2 = ""
        m_Adresse_3 = ""
        m_Civilite = ""
        m_Code_Client = ""
        m_Code_Deviseur = ""
        m_Code_Postal = ""
        m_Code_Produit = ""
        m_Code_Representant = ""
        m_Date_Devis = Nothing
        m_Date_Livraison = Nothing
        m_Email = ""
        m_Libelle_Devis_1 = ""
        m_Libelle_Devis_2 = ""
        m_Libelle_Devis_3 = ""
        m_Libelle_Devis_4 = ""
        m_Libelle_Devis_5 = ""
        m_Libelle_Devis_6 = ""
        m_Libelle_Produit = ""
        m_Marge = 0
        m_Mode_Serigraphie = ""
        m_Nom_Contact = ""
        m_Nom_Representant = ""
        m_Portable = ""
        m_Raison_Sociale = ""
        m_Telecopie = ""
        m_Telephone = ""
        m_Ville = ""
    End Sub
#End Region 'Méthodes Publiques

#Region "Méthodes Privées"

#Region "Setter"
    ''' <summary>
    ''' Date.TryParse uses the current culture. On failure it leaves MinValue in the field, and the
    ''' fallback parsed from a fixed string then replaces it. A blank or malformed date therefore
    ''' ends up as that fallback, while a reset one is MinValue, so a test for "no date" must allow
    ''' for both values.
    ''' </summary>
    Private Sub SetDateDevis(ByVal value As String)
        If Not Date.TryParse(value, m_Date_Devis) Then m_Date_Devis = Date.Parse("1900/01/01")
    End Sub

    ''' <summary>
    ''' Unlike the cost and summary blocks, the string setters here keep the text exactly as passed,
    ''' with no ParseString step, so padding or Nothing goes straight into the field.
    ''' </summary>
    Private Sub SetCodeClient(ByVal value As String)
        m_Code_Client = value
    End Sub

    Private Sub SetRaisonSoc(ByVal value As String)
        m_Raison_Sociale = value
    End Sub

    Private Sub SetAdresse1(ByVal value As String)
        m_Adresse_1 = value
    End Sub

    Private Sub SetAdresse2(ByVal value As String)
        m_Adresse_2 = value
    End Sub

    Private Sub SetAdresse3(ByVal value As String)
        m_Adresse_3 = value
    End Sub

    Private Sub SetCodePostal(ByVal value As String)
        m_Code_Postal = value
    End Sub

    Private Sub SetVille(ByVal value As String)
        m_Ville = value
    End Sub

    Private Sub SetCivilite(ByVal value As String)
        m_Civilite = value
    End Sub

    Private Sub SetNomContact(ByVal value As String)
        m_Nom_Contact = value
    End Sub

    ''' <summary>
    ''' A failed parse stores 0 in m_Marge; the Boolean result of TryParse is discarded.
    ''' </summary>
    Private Sub SetMarge(ByVal value As String)
        Double.TryParse(value, m_Marge)
    End Sub

    Private Sub SetCodeRepre(ByVal value As String)
        m_Code_Representant = value
    End Sub

    Private Sub SetNomRepre(ByVal value As String)
        m_Nom_Representant = value
    End Sub

    Private Sub SetTelephone(ByVal value As String)
        m_Telephone = value
    End Sub

    Private Sub SetTelecopie(ByVal value As String)
        m_Telecopie = value
    End Sub

    Private Sub SetPortable(ByVal value As String)
        m_Portable = value
    End Sub

    Private Sub SetCodeProduit(ByVal value As String)
        m_Code_Produit = value
    End Sub

    Private Sub SetLibProduit(ByVal value As String)
        m_Libelle_Produit = value
    End Sub

    Private Sub SetLibelleDevis1(ByVal value As String)
        m_Libelle_Devis_1 = value
    End Sub

    Private Sub SetLibelleDevis2(ByVal value As String)
        m_Libelle_Devis_2 = value
    End Sub

    Private Sub SetLibelleDevis3(ByVal value As String)
        m_Libelle_Devis_3 = value
    End Sub

    ''' <summary>
    ''' Follows the same rule as SetDateDevis: parse in the current culture, otherwise store the
    ''' fixed fallback date.
    ''' </summary>
    Private Sub SetDateLivr(ByVal value As String)
        If Not Date.TryParse(value, m_Date_Livraison) Then m_Date_Livraison = Date.Parse("1900/01/01")
    End Sub

    Private Sub SetModeSerig(ByVal value As String)
        m_Mode_Serigraphie = value
    End Sub

    ''' <summary>
    ''' CByte converts numeric text in the range 0 to 255, so "7" gives 7. Text that is empty, not
    ''' numeric or out of range raises an exception instead of storing zero the way the TryParse
    ''' setters do.
    ''' </summary>
    Private Sub SetVide(ByVal value As String)
        m_Vide = CByte(value)
    End Sub

    Private Sub SetCodeDeviseur(ByVal value As String)
        m_Code_Deviseur = value
    End Sub

    Private Sub SetEmail(ByVal value As String)
        m_Email = value
    End Sub

    Private Sub SetLibelleDevis4(ByVal value As String)
        m_Libelle_Devis_4 = value
    End Sub

    Private Sub SetLibelleDevis5(ByVal value As String)
        m_Libelle_Devis_5 = value
    End Sub

    Private Sub SetLibelleDevis6(ByVal value As String)
        m_Libelle_Devis_6 = value
    End Sub
#End Region 'Setter

#End Region 'Méthodes Privées


End Class 'Memo_Devis_Donnees_Diverses
