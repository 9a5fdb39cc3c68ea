''' <summary>
''' Serves as the menu: at load it shows Form1 as a modal login and closes unless that returns OK.
''' Each button then shows one register form, Form3 to Form6, without blocking this one.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Me.Close()
    End Sub

    Private Sub FIRRegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRRegisterButton.Click
        ' Show acts on the default instance, so a second click reuses that same form rather than
        ' opening a copy.
        Form3.Show()
    End Sub

    Private Sub ComplaintRegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComplaintRegisterButton.Click
        Form4.Show()
    End Sub

    Private Sub CriminalRecordButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriminalRecordButton.Click
        Form5.Show()
    End Sub

    Private Sub PostMortemButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostMortemButton.Click
        Form6.Show()
    End Sub

End Class
