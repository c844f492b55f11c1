' Stand-ins for the Reflex host program's controls that Frm_edtTransfert.Designer.vb declares:
' plain Windows Forms controls; SortieControle is raised when the focus leaves the control.

Namespace Reflex

    Public Class Libellé
        Inherits Label
    End Class

    Public Class Etiquette
        Inherits Label
    End Class

    Public Class ZoneDeTexte
        Inherits TextBox

        Public Event SortieControle(ByVal sender As Object, ByVal e As EventArgs)

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            RaiseEvent SortieControle(Me, e)
        End Sub
    End Class

    Public Class Tableau
        Inherits Panel

        Public Event SortieControle(ByVal sender As Object, ByVal e As EventArgs)

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            RaiseEvent SortieControle(Me, e)
        End Sub
    End Class

    Public Class Onglet
        Inherits TabControl
    End Class

    Public Class ListeDeroulante
        Inherits ComboBox
    End Class

    Public Class CaseACocher
        Inherits CheckBox
    End Class

    Public Class Groupe
        Inherits GroupBox
    End Class

    Public Class ETQ_Image
        Inherits PictureBox
    End Class

End Namespace
