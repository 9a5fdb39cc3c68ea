''' <summary>
''' Binds FIR_table of a typed dataset to the form. Load and Show All fill every row, Search loads
''' those FillBy returns for the typed ID, Add appends a blank row, and Save sends all pending
''' changes through Update.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FIR_tableTableAdapter.Fill(Me.FIR_registerDataSet.FIR_table)
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        Me.FIR_tableTableAdapter.FillBy(Me.FIR_registerDataSet.FIR_table, FIRIDTextBox.Text)
    End Sub

    Private Sub ShowAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllButton.Click
        Me.FIR_tableTableAdapter.Fill(Me.FIR_registerDataSet.FIR_table)
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' The table builds the new row so it has its columns and defaults; MoveLast then puts the
        ' binding source on it for typing.
        Me.FIR_registerDataSet.FIR_table.AddFIR_tableRow(Me.FIR_registerDataSet.FIR_table.NewFIR_tableRow())
        Me.FIR_tableBindingSource.MoveLast()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Validate pushes the focused control's value into its binding and EndEdit commits the
            ' current row, so Update also writes the last typed change.
            Me.Validate()
            Me.FIR_tableBindingSource.EndEdit()
            Me.FIR_tableTableAdapter.Update(Me.FIR_registerDataSet.FIR_table)
            Me.FIR_tableBindingSource.ResetBindings(False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "FIR Register")
        End Try
    End Sub

End Class
