' Stand-in for Microsoft.VisualBasic.Compatibility.VB6 (the VB6 compatibility library, not to be
' had here): Format and CopyArray as Main.vb, Divers.vb and Lecture_Détail_Dossier.vb call them,
' handing on to Microsoft.VisualBasic.

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        ''' <summary>
        ''' Formats as VB6 did: a text that reads as a number or a date is formatted as one, and in a
        ''' date style "m" is the month (the minute after "h") and "n" the minute.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If TypeOf Expression Is String Then
                If IsNumeric(Expression) Then
                    Expression = CDbl(Expression)
                ElseIf IsDate(Expression) Then
                    Expression = CDate(Expression)
                End If
            End If
            If TypeOf Expression Is Date Then Style = StyleDate(Style)
            Return Strings.Format(Expression, Style)
        End Function

        Private Function StyleDate(ByVal Style As String) As String
            Dim s As New System.Text.StringBuilder
            Dim apresHeure As Boolean = False
            For Each c As Char In Style
                Select Case c
                    Case "m"c
                        s.Append(IIf(apresHeure, "m", "M"))
                    Case "n"c
                        s.Append("m"c)
                    Case "h"c, "H"c
                        s.Append("H"c) : apresHeure = True
                    Case "d"c, "y"c
                        s.Append(c) : apresHeure = False
                    Case Else
                        s.Append(c)
                End Select
            Next
            Return s.ToString
        End Function

        ''' <summary>A copy of the array (its elements are shared, as in VB6).</summary>
        Public Function CopyArray(ByVal Source As System.Array) As System.Array
            If Source Is Nothing Then Return Nothing
            Return CType(Source.Clone(), System.Array)
        End Function

    End Module

End Namespace
