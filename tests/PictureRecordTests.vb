Imports System.IO
Imports Crime_File_System

''' <summary>
''' Covers the criminal (Form5) and post-mortem (Form6) forms, including their picture columns.
''' NewPicture writes a small PNG to a temp file. ChooseFile answers the file dialog that the photo
''' or image button opens with that path. After saving and searching, the picture cell must hold
''' exactly the file's bytes. A last test checks that the post-mortem search refuses text that is
''' not a number.
''' </summary>
Public Class PictureRecordTests

    Private Shared Function NewPicture() As String
        ' GetTempFileName creates an empty file, which the bitmap's Save then overwrites.
        Dim file = Path.GetTempFileName()
        Using picture As New Drawing.Bitmap(8, 8)
            ' One coloured pixel makes the picture's content something a lost or altered image
            ' would not match.
            picture.SetPixel(1, 2, Drawing.Color.Red)
            picture.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    <Fact>
    Public Sub AddedCriminalIsFoundWithTheSamePhoto()
        Dim id = NewId("K")
        Dim photo = NewPicture()
        Using form As New Form5()
            form.Show()
            form.AddButton.PerformClick()
            Type(form.criminal_tableDataGridView, "Case_ID", id, "District", "Pune", "Date_of_cr", New Date(2026, 12, 2), "Name_of_com", "Ramesh",
                 "add_of_com", "FC Road", "Des_of_cri", "Tall", "off_of_cri", "Robbery", "con_of_cri", "Jailed", "Action_cri", "Arrested")
            ' The photo button's click runs inside ChooseFile, so the dialog it opens gets the
            ' temp file's path.
            ChooseFile(form.OpenFileDialog1, photo, AddressOf form.PhotoButton.PerformClick)
            Assert.Null(MessageShownBy(AddressOf form.SaveButton.PerformClick))
            form.CaseIDTextBox.Text = id
            form.SearchButton.PerformClick()
            Assert.Equal(1, form.criminal_tableDataGridView.Rows.Count)
            ' Compares byte for byte, so any re-encoding of the image on save or load fails the
            ' test.
            Assert.Equal(File.ReadAllBytes(photo), form.criminal_tableDataGridView.Rows(0).Cells("cri_photo").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AddedPostMortemIsFoundByItsNumber()
        ' With an empty prefix NewId yields only digits, so CDec succeeds; milliseconds
        ' 17123456789 give 17123456789 Mod 100000000 = 23456789.
        Dim id = CDec(NewId(""))
        Dim image = NewPicture()
        Using form As New Form6()
            form.Show()
            form.AddButton.PerformClick()
            Type(form.Postmortem_tableDataGridView, "Post_mortem_ID", id, "Disti", "Pune", "Date_of_pm", New Date(2026, 12, 4), "Name_of_vic", "Anil",
                 "date_of_vic_pm", New Date(2026, 12, 3), "Add_of_vic", "Shivaji Nagar", "name_of_info", "Ravi", "Add_of_info", "Kothrud",
                 "pm_result", "Head injury", "Sucide_c", "No", "Morder_c", "Yes", "Name_of_cri", "Unknown", "Add_of_cri", "Unknown")
            ChooseFile(form.OpenFileDialog1, image, AddressOf form.ImageButton.PerformClick)
            Assert.Null(MessageShownBy(AddressOf form.SaveButton.PerformClick))
            form.PostmortemIDTextBox.Text = id.ToString()
            form.SearchButton.PerformClick()
            Assert.Equal(1, form.Postmortem_tableDataGridView.Rows.Count)
            Assert.Equal(File.ReadAllBytes(image), form.Postmortem_tableDataGridView.Rows(0).Cells("Post_image").Value)
        End Using
    End Sub

    <Fact>
    Public Sub PostMortemSearchTextThatIsNotANumberIsRefused()
        Using form As New Form6()
            form.Show()
            Dim listed = form.Postmortem_tableDataGridView.Rows.Count
            form.PostmortemIDTextBox.Text = "abc"
            ' The refusal has to show this exact text.
            Assert.Equal("The Post-mortem ID is a number.", MessageShownBy(AddressOf form.SearchButton.PerformClick))
            ' The refused search must leave the listed rows as they were.
            Assert.Equal(listed, form.Postmortem_tableDataGridView.Rows.Count)
        End Using
    End Sub

End Class
