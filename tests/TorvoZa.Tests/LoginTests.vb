''' <summary>
''' Tests the login window. The right password, entered with Enter, opens the database window and
''' hides the login. A wrong password shows a message, opens nothing and leaves the login showing.
''' </summary>
Public Class LoginTests
    Inherits FormsTest

    <Fact>
    Sub RightPasswordOpensTheDatabaseWindowAndHidesTheLogin()
        NewDatabase("mail")
        Dim login = TorvoZa.My.MyProject.Forms.Form1
        login.Show()
        login.pwTextbox.Text = "password"
        ' Press raises KeyDown, which the login window turns into a click.
        Press(login.pwTextbox, Keys.Enter)
        Assert.True(Application.OpenForms.OfType(Of DataBaseForm).Single().Visible)
        Assert.False(login.Visible)
    End Sub

    <Fact>
    Sub WrongPasswordSaysSoAndOpensNothing()
        NewDatabase()
        Dim login = TorvoZa.My.MyProject.Forms.Form1
        login.Show()
        login.pwTextbox.Text = "guess"
        Assert.Equal({"Password Incorrect!"}, Answer(Sub() login.login_button.PerformClick(), "OK"))
        Assert.Empty(Application.OpenForms.OfType(Of DataBaseForm))
        Assert.True(login.Visible)
    End Sub
End Class
