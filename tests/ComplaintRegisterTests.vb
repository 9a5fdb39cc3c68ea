Imports Crime_File_System

Public Class ComplaintRegisterTests

    <Fact>
    Public Sub AddedComplaintIsFoundByItsCaseIdAndStaysAsSaved()
        Dim id = NewId("C")
        Using form As New Form4()
            ' Show raises Load, which fills complain_table before the new row is added.
            form.Show()
            form.AddButton.PerformClick()
            Type(form.complain_tableDataGridView, "Case_ID", id, "Distrit", "Pune", "Date_of_cr", New Date(2026, 12, 6), "name_of_com", "Mohan",
                 "Add_of_com", "Deccan", "Place_of_incid", "Bus stand", "case_dit", "Lost wallet", "Name_of_cir", "Unknown",
                 "Add_of_cri", "-", "Name_of_wit", "Geeta", "Add_of_wit", "Deccan")
            ' No message is expected, since Form4's SaveButton_Click shows one only when the save
            ' throws.
            Assert.Null(MessageShownBy(AddressOf form.SaveButton.PerformClick))
            form.CaseIDTextBox.Text = id
            form.SearchButton.PerformClick()
            Dim grid = form.complain_tableDataGridView
            ' After the search, the grid should hold just the row saved under this ID.
            Assert.Equal(1, grid.Rows.Count)
            Assert.Equal("Lost wallet", grid.Rows(0).Cells("case_dit").Value)
            grid.CurrentCell = grid.Rows(0).Cells("case_dit")
            ' Once the row is saved and fetched again it is Unchanged, not Added, so Form4's
            ' CellBeginEdit handler cancels the edit and BeginEdit returns False.
            Assert.False(grid.BeginEdit(False))
        End Using
    End Sub

End Class
