Imports Crime_File_System

''' <summary>
''' Drives the FIR register form (Form3) the way a user would and checks what the database keeps.
''' Each test adds a grid row, fills its cells by column name and saves through the Save button. It
''' then searches by FIRID to see what was stored. Every test takes a fresh ID from NewId, so rows
''' left by earlier runs cannot collide with it. A Nothing result from MessageShownBy means the save
''' raised no message box, and the tests treat that as a successful save.
''' </summary>
Public Class FirRegisterTests

    ''' <summary>
    ''' Returns a shown, unsaved Form3 whose new last row has every column filled; the caller saves
    ''' it and disposes the form.
    ''' </summary>
    Private Shared Function OpenWithNewFir(ByVal id As String) As Form3
        Dim form As New Form3()
        form.Show()
        ' AddButton appends the new row, which Type then fills because Type always writes to the
        ' grid's last row.
        form.AddButton.PerformClick()
        Type(form.FIR_tableDataGridView, "FIRID", id, "Act", 302D, "District", "Pune", "date_of_fir", New Date(2026, 12, 1, 10, 30, 0),
             "Name_of_info", "Ram", "Add_of_info", "MG Road", "Place_of_incid", "Market", "fir_dit", "Theft of a bike",
             "Name_of_crim", "Shyam", "Add_of_crim", "Camp")
        Return form
    End Function

    <Fact>
    Public Sub AddedFirIsFoundByItsId()
        Dim id = NewId("F")
        Using form = OpenWithNewFir(id)
            Assert.Null(MessageShownBy(AddressOf form.SaveButton.PerformClick))
            form.FIRIDTextBox.Text = id
            form.SearchButton.PerformClick()
            ' The ID is unique to this run, so the search must narrow the grid to exactly this one
            ' row.
            Assert.Equal(1, form.FIR_tableDataGridView.Rows.Count)
            Assert.Equal("Pune", form.FIR_tableDataGridView.Rows(0).Cells("District").Value)
        End Using
    End Sub

    <Fact>
    Public Sub EditedFirIsSavedAndDeletedFirIsGone()
        Dim id = NewId("F")
        Using form = OpenWithNewFir(id)
            ' This first save inserts the row, so the save after the edit has to update an
            ' existing record rather than insert one.
            form.SaveButton.PerformClick()
            Type(form.FIR_tableDataGridView, "District", "Nashik")
            Assert.Null(MessageShownBy(AddressOf form.SaveButton.PerformClick))
            form.FIRIDTextBox.Text = id
            form.SearchButton.PerformClick()
            Assert.Equal("Nashik", form.FIR_tableDataGridView.Rows(0).Cells("District").Value)
            ' After the search the grid holds only this row, so the current row removed here is
            ' the saved FIR; the next save must carry the delete to the database.
            form.FIR_tableBindingSource.RemoveCurrent()
            Assert.Null(MessageShownBy(AddressOf form.SaveButton.PerformClick))
            ' FIRIDTextBox still holds the ID, so this repeats the same search and must now find
            ' nothing.
            form.SearchButton.PerformClick()
            Assert.Equal(0, form.FIR_tableDataGridView.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ActWithAFractionIsStoredRoundedAndTheFirStaysEditable()
        Dim id = NewId("F")
        Using form = OpenWithNewFir(id)
            Type(form.FIR_tableDataGridView, "Act", 302.5D)
            form.SaveButton.PerformClick()
            Dim grid = form.FIR_tableDataGridView
            ' No search happened, so the saved row is still the grid's last row; 302.5 typed must
            ' come back as 303.
            Assert.Equal(303D, grid.Rows(grid.Rows.Count - 1).Cells("Act").Value)
            Type(grid, "District", "Nashik")
            ' A second save after the rounding must still go through without a message.
            Assert.Null(MessageShownBy(AddressOf form.SaveButton.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub RefusedSavesShowTheReasonAndKeepTheRows()
        Dim id = NewId("F")
        Using form As New Form3()
            form.Show()
            form.AddButton.PerformClick()
            ' Only FIRID is set and the other columns stay empty, so the database must refuse the
            ' insert.
            Type(form.FIR_tableDataGridView, "FIRID", id)
            Dim shown = MessageShownBy(AddressOf form.SaveButton.PerformClick)
            Assert.Contains("Cannot insert the value NULL", shown)
            ' The refused row must stay in the grid with its ID, so the user keeps what was typed.
            Assert.Equal(id, form.FIR_tableDataGridView.Rows(form.FIR_tableDataGridView.Rows.Count - 1).Cells("FIRID").Value)
        End Using
        Using form = OpenWithNewFir(id)
            ' A complete row with the same ID is stored here, so the next form's insert hits an
            ' existing key.
            form.SaveButton.PerformClick()
        End Using
        Using form = OpenWithNewFir(id)
            Assert.Contains("Violation of PRIMARY KEY", MessageShownBy(AddressOf form.SaveButton.PerformClick))
            Assert.Equal(id, form.FIR_tableDataGridView.Rows(form.FIR_tableDataGridView.Rows.Count - 1).Cells("FIRID").Value)
        End Using
    End Sub

End Class
