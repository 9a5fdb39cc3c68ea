Imports System.Reflection

' Drives the program's forms as a user would: answers the modal dialogs that an action opens, from a timer
' that ticks inside their message loops, and types into the grids.
Friend Module FormDriver

    ' An ID that no earlier test run has used, of at most 10 characters.
    Function NewId(ByVal prefix As String) As String
        Return prefix & (Date.Now.Ticks \ 10000 Mod 100000000).ToString()
    End Function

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

    ' Runs the action and answers the file dialog it opens with the file given.
    Sub ChooseFile(ByVal dialog As FileDialog, ByVal path As String, ByVal action As Action)
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
        WhileOpen(action, Sub(form)
                              Dim fileName = CType(field("fileNameComboBox"), ComboBox)
                              If fileName.FindForm() IsNot form OrElse Not form.Visible Then Return
                              fileName.Text = path
                              CType(field("openSaveButton"), Button).PerformClick()
                          End Sub)
    End Sub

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
