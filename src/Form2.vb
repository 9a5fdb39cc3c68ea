Public Class Form2

    Private Sub FIRRegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRRegisterButton.Click
        Form3.Show()
    End Sub

End Class
