''' <summary>
''' Tests the change-password window opened from the database window. A wrong old password is
''' refused. Yes stores the new password hashed, so only it logs in afterwards, while No or Cancel
''' keep the old one. Each test answers the message boxes through Answer and reads the password
''' setting, which FormsTest resets to its default.
''' </summary>
Public Class ChangePasswordTests
    Inherits FormsTest

    ' Opens File > Change Password from the database window and fills in the two boxes.
    Function ChangePassword(oldPassword As String, newPassword As String) As changepwForm
        NewDatabase()
        OpenDatabase().ChangePasswordToolStripMenuItem.PerformClick()
        ' Single fails the test if the menu item opened no window or more than one.
        Dim window = Application.OpenForms.OfType(Of changepwForm).Single()
        window.oldpwTextbox.Text = oldPassword
        window.newpw_textbox.Text = newPassword
        Return window
    End Function

    <Fact>
    Sub WrongOldPasswordIsRefused()
        Dim window = ChangePassword("guess", "secret")
        Assert.Equal({"Old Password Incorrect!"}, Answer(Sub() window.cpw_submit_button.PerformClick(), "OK"))
        Assert.Equal("password", TorvoZa.My.MySettings.Default.password)
    End Sub

    <Fact>
    Sub YesChangesTheLoginPassword()
        Dim window = ChangePassword("password", "secret")
        Assert.Equal({"Change your password to: secret?", "Password changed to: secret"}, Answer(Sub() Press(window.newpw_textbox, Keys.Enter), "Yes", "OK"))
        Assert.False(window.Visible)
        ' The setting is kept as a PBKDF2 hash, so the plain new password must not appear in it.
        Assert.DoesNotContain("secret", TorvoZa.My.MySettings.Default.password)
        ' Closing the first database window lets Single below find only the one this login opens.
        Application.OpenForms.OfType(Of DataBaseForm).Single().Dispose()
        Dim login = TorvoZa.My.MyProject.Forms.Form1
        login.Show()
        login.pwTextbox.Text = "password"
        Assert.Equal({"Password Incorrect!"}, Answer(Sub() login.login_button.PerformClick(), "OK"))
        login.pwTextbox.Text = "secret"
        login.login_button.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of DataBaseForm).Single().Visible)
    End Sub

    <Fact>
    Sub NoAndCancelLeaveThePassword()
        Dim window = ChangePassword("password", "secret")
        Assert.Equal({"Change your password to: secret?", "Password Not Changed"}, Answer(Sub() window.cpw_submit_button.PerformClick(), "No", "OK"))
        Assert.Equal({"Change your password to: secret?"}, Answer(Sub() window.cpw_submit_button.PerformClick(), "Cancel"))
        Assert.Equal("password", TorvoZa.My.MySettings.Default.password)
        Assert.True(window.Visible)
    End Sub
End Class
