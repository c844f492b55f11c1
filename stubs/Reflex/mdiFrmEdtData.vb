' Stand-in for the Reflex host program's input form base (Reflex.mdiFrmEdtData), which the host
' loads Frm_edtTransfert into. A plain stand-in, not a rebuild: it raises the form's events when
' the host (or an example or a test) calls the public methods below.
Imports System.ComponentModel

Namespace Reflex

    Public Class SelectionEventArgs
        Inherits EventArgs
    End Class

    Public Class mdiFrmEdtData
        Inherits Form

        Public Event OuvertureFiche(ByVal sender As Object, ByVal e As EventArgs)
        Public Event AvantSelectionVariable(ByVal sender As Object, ByVal e As SelectionEventArgs)
        Public Event RemiseEnSaisie(ByVal sender As Object, ByVal e As SelectionEventArgs)
        Public Event AvantValidationFiche(ByVal sender As Object, ByVal e As CancelEventArgs)
        Public Event ValidationFiche(ByVal sender As Object, ByVal e As EventArgs)
        Public Event AvantTraitement(ByVal sender As Object, ByVal e As CancelEventArgs)

        ''' <summary>
        ''' The host hands out a form's controls by name as Object, so that a form reads a control's
        ''' own members late-bound (Me.Controls("ongletprinc").SelectedTab).
        ''' </summary>
        Public Class CollectionControles
            Inherits Control.ControlCollection

            Public Sub New(ByVal owner As Control)
                MyBase.New(owner)
            End Sub

            Default Public Overloads ReadOnly Property Item(ByVal key As String) As Object
                Get
                    Return MyBase.Item(key)
                End Get
            End Property
        End Class

        Protected Overrides Function CreateControlsInstance() As Control.ControlCollection
            Return New CollectionControles(Me)
        End Function

        Public Shadows ReadOnly Property Controls() As CollectionControles
            Get
                Return CType(MyBase.Controls, CollectionControles)
            End Get
        End Property

        ''' <summary>True for Nothing, DBNull or a blank text.</summary>
        Public Function ESTVIDE(ByVal valeur As Object) As Boolean
            Return valeur Is Nothing OrElse IsDBNull(valeur) OrElse Trim(CStr(valeur)) = ""
        End Function

        ''' <summary>The fiche opens with the form.</summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            OuvrirFiche()
        End Sub

        Public Sub OuvrirFiche()
            RaiseEvent OuvertureFiche(Me, EventArgs.Empty)
        End Sub

        Public Sub SelectionnerVariable()
            RaiseEvent AvantSelectionVariable(Me, New SelectionEventArgs)
        End Sub

        Public Sub RemettreEnSaisie()
            RaiseEvent RemiseEnSaisie(Me, New SelectionEventArgs)
        End Sub

        ''' <summary>AvantValidationFiche, then ValidationFiche unless cancelled; False when cancelled.</summary>
        Public Function ValiderFiche() As Boolean
            Dim e As New CancelEventArgs
            RaiseEvent AvantValidationFiche(Me, e)
            If e.Cancel Then Return False
            RaiseEvent ValidationFiche(Me, EventArgs.Empty)
            Return True
        End Function

        ''' <summary>AvantTraitement; False when the form cancels the processing.</summary>
        Public Function Traiter() As Boolean
            Dim e As New CancelEventArgs
            RaiseEvent AvantTraitement(Me, e)
            Return Not e.Cancel
        End Function

    End Class

End Namespace
