''' <summary>
''' Binds complain_table to the form. It loads rows, searches them by the typed case ID through
''' FillBy, adds blank rows and saves pending changes through Update. In the grid, only rows added
''' since the last fill or save can be edited.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.complain_tableTableAdapter.Fill(Me.Complain_recordDataSet.complain_table)
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        Me.complain_tableTableAdapter.FillBy(Me.Complain_recordDataSet.complain_table, CaseIDTextBox.Text)
    End Sub

    Private Sub ShowAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllButton.Click
        Me.complain_tableTableAdapter.Fill(Me.Complain_recordDataSet.complain_table)
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Me.Complain_recordDataSet.complain_table.Addcomplain_tableRow(Me.Complain_recordDataSet.complain_table.Newcomplain_tableRow())
        Me.complain_tableBindingSource.MoveLast()
    End Sub

    Private Sub complain_tableDataGridView_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles complain_tableDataGridView.CellBeginEdit
        ' Editing is cancelled unless the row's RowState is Added. Fill and a successful Update
        ' leave rows Unchanged. For example, if you add a row, type into it and press Save, every
        ' later edit of that row in the grid is refused.
        e.Cancel = CType(Me.complain_tableDataGridView.Rows(e.RowIndex).DataBoundItem, DataRowView).Row.RowState <> DataRowState.Added
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            Me.Validate()
            Me.complain_tableBindingSource.EndEdit()
            ' If Update throws, the message is shown and the rows not yet written keep their
            ' changes, so Save can be pressed again.
            Me.complain_tableTableAdapter.Update(Me.Complain_recordDataSet.complain_table)
            Me.complain_tableBindingSource.ResetBindings(False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Complaint Register")
        End Try
    End Sub

End Class
