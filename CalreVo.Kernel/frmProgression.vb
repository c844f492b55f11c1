''' <summary>
''' Shows a progress window with up to two progress bars, each with a status label and a percentage
''' text. A percentage of -1 hides a bar and blanks its texts, while any other value shows the bar
''' and fills its texts. Each call stores the value in the matching field, and the next call
''' compares that field with -1 to know whether the bar was hidden. Showing the second bar grows the
''' form from 117 to 192 pixels high. After each update the form repaints, comes to the front and
''' pumps messages, so it stays live while the caller's work runs on the same thread.
''' </summary>
Public Class frmProgression

#Region " Propriétés "

    Public Property EtatText() As String
        Get
            Return lbl_Etat.Text
        End Get
        Set(ByVal Value As String)
            If Value.Length > 0 Then
                ' The getter returns the suffix too, so setting "Lecture" reads back "Lecture :".
                lbl_Etat.Text = Value & " :"
            Else
                lbl_Etat.Text = ""
            End If
        End Set
    End Property

    Public Property Titre() As String
        Get
            Return lbl_Titre.Text
        End Get
        Set(ByVal Value As String)
            lbl_Titre.Text = Value
        End Set
    End Property

#End Region




    ''' <summary>
    ''' -1 means the bar is hidden.
    ''' </summary>
    Private _Pourcentage1 As Integer = -1
    Private _pourcentage2 As Integer = -1


#Region " Constructeur "

    Public Sub New()
        MyBase.New()
        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()
        Me.TopLevel = True
        lbl_Titre.Text = ""
        lbl_Etat.Text = ""
        'Init progression à vide
        Me.ModifierProgression1(-1)
        Me.ModifierProgression2(-1, "")

    End Sub
#End Region

    Public Sub ConfigurerMinimum()
        lbl_Etat.Visible = False
        lbl_TexteEtat1.Visible = False
        ' Places bar 1 20 pixels under the title, and the form is then cut to end 10 pixels below
        ' its percentage text.
        bar_Progression1.Top = lbl_Titre.Bottom + 20
        txt_PourcentageProgression1.Top = bar_Progression1.Bottom + 3
        bar_Progression1.Value = 0
        lbl_TexteEtat1.Text = ""
        txt_PourcentageProgression1.Text = ""
        bar_Progression2.Visible = False
        bar_Progression2.Value = 0
        lbl_TexteEtat2.Text = ""
        txt_PourcentageProgression2.Text = ""
        Me.Height = txt_PourcentageProgression1.Bottom + 10
    End Sub

    Public Sub ModifierProgression1( _
        ByVal p_Pourcentage As Short, _
        Optional ByVal p_Etat As String = "")

        If p_Pourcentage = -1 Then
            bar_Progression1.Visible = False
            bar_Progression1.Value = 0
            lbl_TexteEtat1.Text = ""
            txt_PourcentageProgression1.Text = ""
        Else
            If _Pourcentage1 = -1 Then
                bar_Progression1.Visible = True
            End If
            lbl_TexteEtat1.Text = p_Etat
            bar_Progression1.Value = p_Pourcentage
            ' For example, 45 shows as "45 %".
            txt_PourcentageProgression1.Text = CStr(CInt(p_Pourcentage)) & " %"
        End If
        _Pourcentage1 = p_Pourcentage
        ' While bar 2 is shown, it is reset to 0 with an empty status, and that call also does the
        ' repaint.
        If _pourcentage2 > -1 Then
            ModifierProgression2(0, "")
        Else
            Me.Refresh()
            Me.BringToFront()
            Application.DoEvents()
        End If
    End Sub

    Public Sub ModifierProgression2( _
        ByVal p_Pourcentage As Short, _
        ByVal p_Etat As String)
        If p_Pourcentage = -1 Then
            bar_Progression2.Visible = False
            bar_Progression2.Value = 0
            lbl_TexteEtat2.Text = ""
            txt_PourcentageProgression2.Text = ""
            Me.Height = 117
        Else
            If _pourcentage2 = -1 Then
                Me.Height = 192
                bar_Progression2.Visible = True
            End If
            lbl_TexteEtat2.Text = p_Etat
            bar_Progression2.Value = p_Pourcentage
            txt_PourcentageProgression2.Text = CStr(CInt(p_Pourcentage)) & " %"
        End If
        _pourcentage2 = p_Pourcentage
        Me.Refresh()
        Me.BringToFront()
        Application.DoEvents()
    End Sub

End Class
