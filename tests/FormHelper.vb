Imports System.Reflection

''' <summary>
''' Runs the forms' own handlers in a test: a message box or dialog would wait for a click, so it
''' is read and closed at once (Mono's message box form keeps its text in msgbox_text).
''' </summary>
Public Module FormHelper

    Public Function MessageOf(ByVal p_action As Action) As String
        Dim l_text As String = Nothing
        Using l_timer As New Timer With {.Interval = 50}
            AddHandler l_timer.Tick,
                Sub()
                    For Each l_form As Form In New ArrayList(Application.OpenForms)
                        Dim l_field = l_form.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If l_field IsNot Nothing Then
                            l_text = CStr(l_field.GetValue(l_form))
                            l_form.Close()
                        End If
                    Next
                End Sub
            l_timer.Start()
            p_action()
        End Using
        Return l_text
    End Function

    ''' <summary>
    ''' Runs p_action, and p_handle on the dialog of type T that it opens, once it is shown.
    ''' </summary>
    Public Sub WithDialog(Of T As Form)(ByVal p_action As Action, ByVal p_handle As Action(Of T))
        Using l_timer As New Timer With {.Interval = 50}
            AddHandler l_timer.Tick,
                Sub()
                    Dim l_dialog = Application.OpenForms.OfType(Of T).FirstOrDefault
                    If l_dialog IsNot Nothing AndAlso l_dialog.Visible Then
                        l_timer.Stop()
                        p_handle(l_dialog)
                    End If
                End Sub
            l_timer.Start()
            p_action()
        End Using
    End Sub

End Module
