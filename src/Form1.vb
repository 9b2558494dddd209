''' <summary>
''' Checks the typed password against the stored setting through PasswordMatches, which accepts a
''' hashed or a plain stored value, and opens the database window on a match. Pressing Enter in the
''' box acts as a click.
''' </summary>
Public Class Form1
    Private Sub login_button_Click(sender As Object, e As EventArgs) Handles login_button.Click
        If PasswordMatches(pwTextbox.Text, My.Settings.password) Then
            ' DataBaseForm hides this window when it loads.
            DataBaseForm.Show()
        Else
            MessageBox.Show("Password Incorrect!")
        End If
    End Sub

    Private Sub pwTextbox_KeyDown(sender As Object, e As KeyEventArgs) Handles pwTextbox.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            login_button.PerformClick()
        End If
    End Sub
End Class
