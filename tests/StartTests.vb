Imports Crime_File_System

''' <summary>
''' Checks how the program starts and how its login dialog (Form1) behaves. StartProbe lets a test
''' build the application's main form without running the application. Started shows that form while
''' a timer answers the login dialog. The tests then check which form ends up visible after a good
''' login or a cancel, and that a wrong password keeps the dialog open.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' OnCreateMainForm is protected, so a subclass is needed to call it and read the MainForm it
    ''' sets.
    ''' </summary>
    Private Class StartProbe
        Inherits Global.Crime_File_System.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ' Shows the program's main form while the login dialog it opens is answered.
    Private Shared Function Started(ByVal answer As Action(Of Form1)) As Form
        Dim main = New StartProbe().CreateMainForm()
        ' Show is the action so the timer runs while the login dialog is open, and it answers only
        ' a visible Form1.
        WhileOpen(AddressOf main.Show, Sub(form)
                                           If TypeOf form Is Form1 AndAlso form.Visible Then answer(CType(form, Form1))
                                       End Sub)
        Return main
    End Function

    <Fact>
    Public Sub StartOpensForm2AfterTheStartingAccountLogsIn()
        Dim form = Started(Sub(login)
                               login.UsernameTextBox.Text = "admin"
                               login.PasswordTextBox.Text = "admin"
                               login.LoginButton.PerformClick()
                           End Sub)
        ' The main form Started returns must be a Form2, not the login form.
        Assert.IsType(Of Form2)(form)
        Assert.True(form.Visible)
        Assert.Equal("Crime File System", form.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub CancelledLoginEndsTheProgram()
        Dim form = Started(Sub(login) login.Cancel_Button.PerformClick())
        ' After a cancel, the main form must not be left showing.
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndTheDialogStays()
        Using login As New Form1()
            login.Show()
            login.UsernameTextBox.Text = "admin"
            login.PasswordTextBox.Text = "wrong"
            Assert.Equal("Invalid username or password", MessageShownBy(AddressOf login.LoginButton.PerformClick))
            ' DialogResult must stay None so the dialog does not close after the refusal.
            Assert.Equal(DialogResult.None, login.DialogResult)
            Assert.True(login.Visible)
        End Using
    End Sub

End Class
