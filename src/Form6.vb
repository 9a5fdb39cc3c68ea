''' <summary>
''' Binds Postmortem_table to the form, with a grid and an image column. Rows are loaded, searched
''' by a numeric post-mortem ID through FillBy, added blank and saved through Update. The image
''' button puts a chosen file's bytes into the current row, and the grid shows null cells empty.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Postmortem_tableTableAdapter.Fill(Me.Post_mortemDataSet.Postmortem_table)
    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        Dim id As Decimal
        ' FillBy takes a Decimal here, so the text is parsed in the current culture first. For
        ' example, "42" searches for 42, while "abc" or an empty box only shows the message and
        ' leaves the shown rows as they were.
        If Decimal.TryParse(PostmortemIDTextBox.Text, id) Then
            Me.Postmortem_tableTableAdapter.FillBy(Me.Post_mortemDataSet.Postmortem_table, id)
        Else
            MessageBox.Show("The Post-mortem ID is a number.", "Post Mortem")
        End If
    End Sub

    Private Sub ShowAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllButton.Click
        Me.Postmortem_tableTableAdapter.Fill(Me.Post_mortemDataSet.Postmortem_table)
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Me.Post_mortemDataSet.Postmortem_table.AddPostmortem_tableRow(Me.Post_mortemDataSet.Postmortem_table.NewPostmortem_tableRow())
        Me.Postmortem_tableBindingSource.MoveLast()
    End Sub

    Private Sub ImageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageButton.Click
        ' The file dialog opens only when a row is current; cancelling it changes nothing.
        If Me.Postmortem_tableBindingSource.Current IsNot Nothing AndAlso Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The file's bytes go into Post_image of the current row and are written only when
            ' Save runs Update.
            CType(CType(Me.Postmortem_tableBindingSource.Current, DataRowView).Row, Post_mortemDataSet.Postmortem_tableRow).Post_image = IO.File.ReadAllBytes(Me.OpenFileDialog1.FileName)
        End If
    End Sub

    ' Mono's image cell can't format a row that has no picture yet: it is shown empty.
    Private Sub Postmortem_tableDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Postmortem_tableDataGridView.CellFormatting
        ' This applies to null in any column, not only the image. FormattingApplied tells the grid
        ' to take Nothing as the formatted value.
        If e.Value Is DBNull.Value Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            Me.Validate()
            Me.Postmortem_tableBindingSource.EndEdit()
            ' Update runs after Validate and EndEdit so the last typed value is part of the row it
            ' writes; if it throws, only the message is shown.
            Me.Postmortem_tableTableAdapter.Update(Me.Post_mortemDataSet.Postmortem_table)
            Me.Postmortem_tableBindingSource.ResetBindings(False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Post Mortem")
        End Try
    End Sub

End Class
