''' <summary>
''' Queries Table_1 for rows that match both typed fields. Any match sets DialogResult to OK, which
''' ends the modal ShowDialog that Form2 opens at load; a miss keeps the dialog open and shows a
''' message.
''' </summary>
Public Class Form1

    ' Lets in the account of Table_1 whose Username and Password are the ones typed.
    Private Sub LoginButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginButton.Click
        Using adapter As New System.Data.SqlClient.SqlDataAdapter("SELECT Username, Password FROM Table_1 WHERE (Username = @Username) AND (Password = @Password)", My.Settings.loginConnectionString)
            adapter.SelectCommand.Parameters.AddWithValue("@Username", UsernameTextBox.Text)
            adapter.SelectCommand.Parameters.AddWithValue("@Password", PasswordTextBox.Text)
            ' Fill adds to the rows already held, so rows left from an earlier fill would make
            ' Count positive for any pair; clearing first means only this query's rows are
            ' counted.
            Me.LoginDataSet.Table_1.Clear()
            adapter.Fill(Me.LoginDataSet.Table_1)
        End Using
        If Me.LoginDataSet.Table_1.Count > 0 Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show("Invalid username or password", "Login")
        End If
    End Sub

End Class
