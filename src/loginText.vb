Public Class loginText
    Public right_false As Integer = 0
    Private Const HashedPrefix As String = "PBKDF2:"

    Public Sub passwordSubmit()
        If Matches(TextBox1.Text, My.Settings.password) Then
            If Not My.Settings.password.StartsWith(HashedPrefix) Then My.Settings.password = Hash(TextBox1.Text)
            right_false = 1
        Else
            TextBox1.Text = Nothing
            logIn.wrong()
            close_frm.wrong()
        End If
    End Sub

    ''' <summary>
    ''' The stored form of a password: "PBKDF2:", the salt, ":" and the PBKDF2-SHA256 hash, in Base64.
    ''' </summary>
    Public Shared Function Hash(password As String, Optional salt As Byte() = Nothing) As String
        If salt Is Nothing Then
            salt = New Byte(15) {}
            Security.Cryptography.RandomNumberGenerator.Create().GetBytes(salt)
        End If
        Using derive As New Security.Cryptography.Rfc2898DeriveBytes(password, salt, 10000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return HashedPrefix & Convert.ToBase64String(salt) & ":" & Convert.ToBase64String(derive.GetBytes(32))
        End Using
    End Function

    ''' <summary>
    ''' Whether text is the stored password. One saved before passwords were hashed is plain text,
    ''' and passwordSubmit stores it hashed once it matches.
    ''' </summary>
    Public Shared Function Matches(text As String, stored As String) As Boolean
        If Not stored.StartsWith(HashedPrefix) Then Return text = stored
        Return Hash(text, Convert.FromBase64String(stored.Split(":"c)(1))) = stored
    End Function

    Private Sub PictureBox1_Click() Handles PictureBox1.Click
        passwordSubmit()
    End Sub
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then passwordSubmit()
    End Sub

    Private Sub reveal_MouseDown(sender As Object, e As MouseEventArgs) Handles reveal.MouseDown
        TextBox1.PasswordChar = Nothing
    End Sub

    Private Sub reveal_MouseUp(sender As Object, e As MouseEventArgs) Handles reveal.MouseUp
        TextBox1.PasswordChar = "•"
    End Sub
End Class
