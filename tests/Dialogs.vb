Imports System.Reflection

' Answers the modal dialogs that a test's action opens, from a timer that ticks inside their message loops.
Friend Module Dialogs

    ' Runs the action, closes the message box it shows and returns its text (Nothing when none was shown).
    Function MessageShownBy(ByVal action As Action) As String
        Dim shown As String = Nothing
        WhileOpen(action, Sub(form)
                              If form.GetType().Name <> "MessageBoxForm" Then Return
                              shown = CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
                              form.Close()
                          End Sub)
        Return shown
    End Function

    ' Runs the action while a timer hands every open form to answer.
    Sub WhileOpen(ByVal action As Action, ByVal answer As Action(Of Form))
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                           answer(form)
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ' Sets the cells of the grid's last row, where a new one is added, by column name.
    Sub Type(ByVal grid As DataGridView, ByVal ParamArray cells() As Object)
        For i = 0 To cells.Length - 1 Step 2
            grid.Rows(grid.Rows.Count - 1).Cells(CStr(cells(i))).Value = cells(i + 1)
        Next
    End Sub

End Module
