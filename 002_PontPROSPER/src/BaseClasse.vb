''' <summary>
''' Classe de base clonable des blocs mémo (Memo_Bloc), déplacée telle quelle de Main.vb pour que les
''' lecteurs de mémos se construisent sans Main.
''' </summary>
Public Class BaseClasse
    Implements ICloneable
    Public Function Clone() As Object Implements ICloneable.Clone
        ' The type needs a public parameterless constructor, or CreateInstance throws.
        Dim copie As Object = Activator.CreateInstance(Me.GetType)

        ' ***************************************************************************************
        ' Copie les champs
        ' ***************************************************************************************
        Dim clone_champs() As Reflection.FieldInfo = copie.GetType.GetFields(Reflection.BindingFlags.Instance Or _
                                                        Reflection.BindingFlags.NonPublic Or _
                                                        Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Public Or _
                                                        Reflection.BindingFlags.InvokeMethod)
        Dim champ_depart As Reflection.FieldInfo
        Dim i As Integer = 0
        ' DeclaredOnly limits the copy to fields declared on the concrete type. Inherited fields
        ' keep whatever the constructor gives them. Both field lists come from the same type, so
        ' index i pairs each source field with its target.
        For Each champ_depart In Me.GetType.GetFields(Reflection.BindingFlags.Instance Or _
                                                        Reflection.BindingFlags.NonPublic Or _
                                                        Reflection.BindingFlags.DeclaredOnly Or Reflection.BindingFlags.Public Or _
                                                        Reflection.BindingFlags.InvokeMethod)
            Dim clone_Interface As Type = champ_depart.FieldType.GetInterface("ICloneable", True)
            ' A field whose type implements ICloneable receives a clone of its value. When that
            ' value is Nothing, the copy keeps its constructor default. Other fields are assigned
            ' as they are, so reference types end up shared between original and copy.
            If clone_Interface IsNot Nothing Then
                Dim icln As ICloneable = champ_depart.GetValue(Me)
                If icln IsNot Nothing Then clone_champs(i).SetValue(copie, icln.Clone())
            Else
                clone_champs(i).SetValue(copie, champ_depart.GetValue(Me))
            End If
            ' Variables collection
            Dim enum_Interface As Type = champ_depart.FieldType.GetInterface("IEnumerable", True)
            If enum_Interface IsNot Nothing Then
                Dim icln As ICloneable
                Dim enms As IEnumerable = champ_depart.GetValue(Me)
                Dim list_Interface As Type = clone_champs(i).FieldType.GetInterface("IList", True)
                Dim dic_Interface As Type = clone_champs(i).FieldType.GetInterface("IDictionary", True)
                Dim j As Integer = 0
                If list_Interface IsNot Nothing Then
                    Dim v As IList = Activator.CreateInstance(clone_champs(i).FieldType)
                    For Each enm As Object In enms
                        clone_Interface = enm.GetType.GetInterface("ICloneable", True)
                        If clone_Interface IsNot Nothing Then
                            icln = enm
                            v.Insert(j, icln.Clone)
                        End If
                        j += 1
                    Next

                Else
                    If dic_Interface IsNot Nothing Then
                        Dim k As IDictionary = clone_champs(i).GetValue(copie)
                        j = 0
                        For Each enm As DictionaryEntry In enms
                            clone_Interface = enm.Value.GetType.GetInterface("ICloneable", True)
                            If clone_Interface IsNot Nothing Then
                                icln = enm.Value
                                k(enm.Key) = icln.Clone
                            End If
                            j += 1
                        Next
                    End If
                End If
            End If

            ' Variables collection
            ' ************************
            i += 1
        Next

        Return copie
    End Function
End Class
