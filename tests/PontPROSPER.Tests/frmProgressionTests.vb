Imports CalreVo.Kernel

''' <summary>
''' Règles d'affichage de la fenêtre de progression, sur la vraie fenêtre (sous Xvfb).
''' </summary>
Public Class frmProgressionTests

    ''' <summary>
    ''' Looks up a direct child of the form by its Name; a control inside a container, or a misspelt
    ''' name, yields Nothing, so the assertion that follows fails with a null reference.
    ''' </summary>
    Private Function Controle(ByVal frm As frmProgression, ByVal nom As String) As Control
        Return frm.Controls(nom)
    End Function

    <Fact()> _
    Public Sub Progression_MasqueAfficheEtRedimensionne()
        Using frm As New frmProgression
            ' The form is shown first because a child's Visible reads False while its parent is
            ' hidden, which would break the True assertions.
            frm.Show()
            frm.Titre = "Transfert"
            frm.EtatText = "Sociétés"
            ' The state text is shown with " :" appended.
            Assert.Equal("Sociétés :", Controle(frm, "lbl_Etat").Text)
            ' -1 masque la barre
            Assert.False(Controle(frm, "bar_Progression1").Visible)
            frm.ModifierProgression1(40, "lecture")
            Assert.True(Controle(frm, "bar_Progression1").Visible)
            Assert.Equal("40 %", Controle(frm, "txt_PourcentageProgression1").Text)
            ' With only the first bar shown the form is 117 high; the second bar adds 75, giving
            ' 192.
            Assert.Equal(117, frm.Height)
            ' la seconde barre affichée agrandit la fenêtre
            frm.ModifierProgression2(10, "ligne")
            Assert.True(Controle(frm, "bar_Progression2").Visible)
            Assert.Equal(192, frm.Height)
            ' avancer la première barre remet la seconde à zéro
            frm.ModifierProgression1(50)
            Assert.Equal("0 %", Controle(frm, "txt_PourcentageProgression2").Text)
            ' Hiding the second bar brings the height back to 117.
            frm.ModifierProgression2(-1, "")
            Assert.False(Controle(frm, "bar_Progression2").Visible)
            Assert.Equal(117, frm.Height)
        End Using
    End Sub

    <Fact()> _
    Public Sub ConfigurerMinimum_MasqueEtat()
        Using frm As New frmProgression
            frm.Show()
            frm.ModifierProgression1(20, "x")
            ' The first bar is set to 20 beforehand, so this checks that the minimal layout also
            ' clears percentage text that was already shown.
            frm.ConfigurerMinimum()
            Assert.False(Controle(frm, "lbl_Etat").Visible)
            Assert.False(Controle(frm, "bar_Progression2").Visible)
            Dim pct As Control = Controle(frm, "txt_PourcentageProgression1")
            Assert.Equal("", pct.Text)
            ' In the minimal layout the form ends 10 pixels below the first percentage box.
            Assert.Equal(pct.Bottom + 10, frm.Height)
        End Using
    End Sub

End Class
