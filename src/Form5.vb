''' <summary>
''' Binds criminal_table to the form, with a grid and a photo column. Rows are loaded, searched by
''' case ID through FillBy, added blank and saved through Update. The photo button puts a chosen
''' file's bytes into the current row, and the grid shows null cells empty.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.criminal_tableTableAdapter.Fill(Me.Criminal_recordDataSet.criminal_table)
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        Me.criminal_tableTableAdapter.FillBy(Me.Criminal_recordDataSet.criminal_table, CaseIDTextBox.Text)
    End Sub

    Private Sub ShowAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllButton.Click
        Me.criminal_tableTableAdapter.Fill(Me.Criminal_recordDataSet.criminal_table)
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Me.Criminal_recordDataSet.criminal_table.Addcriminal_tableRow(Me.Criminal_recordDataSet.criminal_table.Newcriminal_tableRow())
        Me.criminal_tableBindingSource.MoveLast()
    End Sub

    Private Sub PhotoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotoButton.Click
        ' AndAlso stops the file dialog from opening when there is no current row; a cancelled
        ' dialog changes nothing.
        If Me.criminal_tableBindingSource.Current IsNot Nothing AndAlso Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The whole file goes as bytes into cri_photo of the row the binding source is on; it
            ' reaches the database only when Save runs Update.
            CType(CType(Me.criminal_tableBindingSource.Current, DataRowView).Row, Criminal_recordDataSet.criminal_tableRow).cri_photo = IO.File.ReadAllBytes(Me.OpenFileDialog1.FileName)
        End If
    End Sub

    ' Mono's image cell can't format a row that has no picture yet: it is shown empty.
    Private Sub criminal_tableDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles criminal_tableDataGridView.CellFormatting
        ' This swaps null for Nothing in every column, not just the photo. FormattingApplied makes
        ' the grid use the value as given and skip its own conversion.
        If e.Value Is DBNull.Value Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' Validate and EndEdit commit the value still being typed and the current row before
            ' Update writes the table.
            Me.Validate()
            Me.criminal_tableBindingSource.EndEdit()
            Me.criminal_tableTableAdapter.Update(Me.Criminal_recordDataSet.criminal_table)
            Me.criminal_tableBindingSource.ResetBindings(False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Criminal Record")
        End Try
    End Sub

End Class
