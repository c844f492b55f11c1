Imports VSUtils.GestFichiers
Imports VSUtils.Mdp

Friend Module Chaînage

    Public ToutFermerEnCours As Boolean
    Public Rbase, Rfich, strCodeCommission As String
    Private sNull As String


    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Private Declare Function ShowWindow Lib "user32" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer


    Public Function ListeModulesOuverts(ByRef Sauf As String) As String
        ' Function : retourne la liste des modules de PROPSER actuellement ouverts
        '    Entrée
        '     Sauf=Titre du module dont il ne faut pas tenir compte du fait qu'il est ouvert
        ' Retour   la liste ou ""

        Dim TbTitres, Titre, S As Object
        Dim I As Short
        S = "" : Titre = ""

        ' GetAllSettings gives a two-dimensional array of key and value, or no array when the
        ' section is empty; the function then returns Nothing, not "".
        TbTitres = GetAllSettings("PROSPER9", "Modules ouverts")
        If Not IsArray(TbTitres) Then Exit Function

        For I = LBound(TbTitres) To UBound(TbTitres)
            Titre = TbTitres(I, 0)
            If Titre <> Sauf Then
                ' AppActivate fails when no window has this title; the error is checked, so
                ' stale entries are left out of the list.
                On Error Resume Next
                Err.Clear()
                AppActivate(Titre)
                If Err.Number = 0 Then S = S & "- " & Titre & vbLf
                On Error GoTo 0
                ' Focus goes back to this application after each title tried.
                AppActivate(My.Application.Info.Title)
            End If
fini:
        Next I
        If S > "" Then ListeModulesOuverts = S
    End Function

    Public Function ChaîneRetour(ByRef Titre As String)
        ' Fonction : retourne la chaîne de retour
        ' Repasser dans les crochets tous les caractères qui peuvent être
        ' interprétés comme des délimiteurs par la commande ActiverFenêtre
        If Trim(Titre) > "" Then
            ' " Stock " gives " /RETOUR=[Stock]", which ChaînageRetour reads back.
            ChaîneRetour = " /RETOUR=[" & Trim(Titre) & "]"
        Else
            ChaîneRetour = ""
        End If
    End Function

    Public Sub FermerTout(ByRef TitreFeuillePrincipale As String)
        'Paramètre : Titre de la feuille principale
        ' Fermer tour tout sauf la feuille principale

        ToutFermerEnCours = True
        ' Each pass scans again from index 0, because Close removes the form from OpenForms;
        ' ToutFermerEnCours is not reset here.
        While Application.OpenForms.Count > 1
            Dim I As Short = 0
            Do While Application.OpenForms(I).Text = TitreFeuillePrincipale
                I += 1
            Loop
            Application.OpenForms(I).Close()
        End While
    End Sub

    Public Function LireRépertoires() As Boolean
        'Lire les paramètres généraux
        'Retour : Faux si les infos globales ne sont pas dipsonibles
        Rbase = GetSetting("PROSPER9", "Répertoire de base", "Nom", "")
        Rfich = GetSetting("PROSPER9", "Société active", "Répertoire", "")

        Dim Res As Boolean = False
        If Rfich = "" Then
            MsgBox("Aucune société n'est actuellement active." _
                & vbCrLf _
                & "Veuillez relancer PROSPER.", MsgBoxStyle.Critical)

        ElseIf DbProvider() = 0 And Dir(Rbase & "\" & Rfich & "\prosper.mdb") = "" Then
            MsgBox("Impossible d'accèder à " & Rbase & "\" & Rfich & "\prosper.mdb" _
                & vbCrLf _
                & "Veuillez relancer PROSPER.", MsgBoxStyle.Critical)

        ElseIf DbProvider() = 2 And OuvrirConnexion(Rbase & "\" & Rfich & "\prosper.mdb", 2, "", True) Is Nothing Then
            MsgBox("Impossible d'accèder à la base SQL Server " & UCase(Rfich) _
                & vbCrLf _
                & "Veuillez relancer PROSPER.", MsgBoxStyle.Critical)

        Else
            Res = True
        End If
        Return Res
    End Function

    Public Sub TesterSiDéjàOuvert(ByRef F As System.Windows.Forms.Form)
        'A mettre dans le OnLoad de toutes les feuilles
        SaveSetting("PROSPER9", "Modules ouverts", F.Text, "")
    End Sub


    Public Sub ActiverFenêtre(ByRef Titre As String)
        EtatFenêtre(HandleFenêtre(Titre), 1)
    End Sub


    Public Sub ChaînageRetour(Optional ByRef F As System.Windows.Forms.Form = Nothing)
        Dim TT, s, t As String
        Dim I, J As Short
        s = ""
        ' Every error below is ignored, including a missing F.
        On Error Resume Next
        DeleteSetting("PROSPER9", "Modules ouverts", F.Text)
        TT = "PROSPER pour Windows"

        ' 9 is the length of "/RETOUR=["; with "/RETOUR=[Ventes]", I=1, J=16 and Mid takes 6
        ' characters from position 10, giving "Ventes".
        I = InStr(UCase(Command), "/RETOUR=[")
        If I > 0 Then
            J = InStr(I, Command, "]")
            If J > 0 Then s = Trim(Mid(Command, I + 9, J - I - 9))
            ' When no window has the requested title, the main suite window is activated instead.
            If HandleFenêtre(s) > 0 Then TT = s
        End If

        F.Hide()
        ActiverFenêtre(TT)
        On Error GoTo 0
    End Sub

    Public Sub EtatFenêtre(ByRef hwnd As Integer, ByRef état As Integer)
        ' Changer le mode d'affichage d'une fenêtre, par exemple 
        ' S'il faudrait afficher une fenêtre à partir de l'icône :
        'Appeler EtatFenetre((hwnd, 1)
        ' Pour agrandir la fenêtre :
        'Appeler EtatFenetre((hwnd, 3)

        ' Entrées
        '   hwnd = Handle de la fenêtre à réactiver
        '   état = 1 - icône, 3 - agrandie, 9 agrandie
        ' Retour : rien
        If hwnd Then ShowWindow(hwnd, état)
    End Sub

    Public Function HandleFenêtre(ByRef Titre As String) As Integer
        ' Retourner le HANDLE d'un module Access ouvert
        HandleFenêtre = FindWindow(sNull, Titre)
    End Function

End Module
