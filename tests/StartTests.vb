Public Class StartTests

    Private Class StartProbe
        Inherits Global.Crime_File_System.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensForm2AsMainForm()
        Dim form = New StartProbe().CreateMainForm()
        Assert.IsType(Of Global.Crime_File_System.Form2)(form)
        form.Show()
        Application.DoEvents()
        Assert.True(form.Visible)
        Assert.Equal("Crime File System", form.Text)
        form.Close()
    End Sub
End Class
