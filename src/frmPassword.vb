''' <summary>
''' Gates the message program behind a password: the typed text is hashed and compared with a stored
''' hash, and only on a match is the main message form shown and this one hidden.
''' </summary>
Public Class frmPassword

    ' Only a salted PBKDF2 hash of the password is kept, so the password can't be read from the program.
    Private Const PasswordSalt As String = "Y+KSAIn5t2yfHJ/GDKSJKD=="
    Private Const PasswordHash As String = "03+qlpqp1cNpDiL4u8ws+OkLSoq2Bl+EXdaGH359fAx="

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' Reuses the main form's About handler.
        frmMessageProgram.mnuAbout.PerformClick()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        End
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        ' Derives 32 bytes with PBKDF2-SHA256 over 100000 iterations, then compares the base64
        ' result with the stored hash; a mismatch does nothing.
        If Convert.ToBase64String(New System.Security.Cryptography.Rfc2898DeriveBytes(txtPassword.Text, Convert.FromBase64String(PasswordSalt), 100000, System.Security.Cryptography.HashAlgorithmName.SHA256).GetBytes(32)) = PasswordHash Then
            frmMessageProgram.Visible = True
            Me.Visible = False
        End If
    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        ' Enter submits the password like Continue.
        If e.KeyCode = Keys.Enter Then
            btnContinue.PerformClick()
        End If
    End Sub

End Class
