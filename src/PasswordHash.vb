' The login password is kept in My.Settings.password as a salted PBKDF2 hash: "PBKDF2:salt:hash" in Base64.
Module PasswordHash
    Function HashPassword(password As String, Optional salt As Byte() = Nothing) As String
        If salt Is Nothing Then
            salt = New Byte(15) {}
            Security.Cryptography.RandomNumberGenerator.Create().GetBytes(salt)
        End If
        Using kdf As New Security.Cryptography.Rfc2898DeriveBytes(password, salt, 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return "PBKDF2:" & Convert.ToBase64String(salt) & ":" & Convert.ToBase64String(kdf.GetBytes(32))
        End Using
    End Function

    Function PasswordMatches(password As String, stored As String) As Boolean
        ' The default, and a password kept before it was hashed, stand as plain text.
        If Not stored.StartsWith("PBKDF2:") Then Return password = stored
        Return HashPassword(password, Convert.FromBase64String(stored.Split(":"c)(1))) = stored
    End Function
End Module
