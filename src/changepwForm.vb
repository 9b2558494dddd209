''' <summary>
''' Lets the user replace the stored password: Enter in the old-password box moves focus onward,
''' Enter in the new-password box submits, and the submit handler checks the typed old password
''' against My.Settings.password with PasswordMatches, then asks Yes/No/Cancel before storing the
''' hashed new password and hiding the form.
''' </summary>
Public Class changepwForm
    Dim LoginPassword As String
    Dim tempPw As String
    Dim oldpw As String
    Private Sub newpw_textbox_KeyDown(sender As Object, e As KeyEventArgs) Handles newpw_textbox.KeyDown
        If e.keycode = Keys.Enter Then
            ' Marking the key press suppressed keeps the Enter keystroke from reaching the textbox
            ' itself.
            e.suppresskeypress = True
            cpw_submit_button.PerformClick()
        End If
    End Sub
    Private Sub cpw_submit_button_Click(sender As Object, e As EventArgs) Handles cpw_submit_button.Click
        oldpw = My.Settings.password
        If PasswordMatches(oldpwTextbox.Text, oldpw) Then
            tempPw = newpw_textbox.Text
            Dim ConfirmChange As DialogResult = MessageBox.Show("Change your password to: " & tempPw & "?", "Confirm?", MessageBoxButtons.YesNoCancel)
            ' Cancel deliberately does nothing, leaving the form open with both entries intact.
            If ConfirmChange = Windows.Forms.DialogResult.Cancel Then
            ElseIf ConfirmChange = Windows.Forms.DialogResult.No Then
                MessageBox.Show("Password Not Changed")
            ElseIf ConfirmChange = Windows.Forms.DialogResult.Yes Then
                tempPw = newpw_textbox.Text
                ' Only HashPassword's result is saved, never the plain text.
                My.Settings.password = HashPassword(tempPw)
                MessageBox.Show("Password changed to: " & tempPw & "")
                Me.Hide()
            End If
        Else
            MessageBox.Show("Old Password Incorrect!")
        End If
    End Sub

    Private Sub oldpwTextbox_KeyDown(sender As Object, e As KeyEventArgs) Handles oldpwTextbox.KeyDown
        If e.keycode = Keys.Enter Then
            e.suppresskeypress = True
            ' Enter behaves like Tab, moving focus to the next control in tab order.
            SendKeys.Send("{TAB}")
        End If
    End Sub
End Class
