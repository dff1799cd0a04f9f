''' <summary>
''' Checks the typed user name and password against a fixed list of eighteen accounts and, on a
''' match, hides this window and shows Form1; otherwise it reports a failed login. Passwords are
''' never compared as typed: Empreinte turns the typed password and each account's salt into a hash
''' string, and that string is compared with the stored one. The remaining buttons close this
''' window, open Form5 or AboutBox1, or show a contact message.
''' </summary>
Public Class LoginForm1
    ''' <summary>
    ''' VB's And and Or do not short-circuit, so all eighteen pairs are hashed on every click. Each
    ''' click therefore costs eighteen 10000-round derivations, whatever name is typed.
    ''' </summary>
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click

        ' And binds tighter than Or, so each line is one user and password pair, and a match on
        ' any single pair opens the main window. Only a salted hash of each password is kept.
        If Nomdutilisateur.Text = "Admin1" And Empreinte(Motdepasse.Text, "D+74f3pVIDu3Dm0cFZ9fgA==") = "S5b3fRXhW13EOsSFpacZC7UWvaea5/f8O+kto0B0uGA=" Or
            Nomdutilisateur.Text = "Admin2" And Empreinte(Motdepasse.Text, "UB2n1cQ9Lf6ksbYI+dK1IQ==") = "7GSzlgR5LMm0aPs+yXV3zXLET/1+3p5DgfpmqJl3fqg=" Or
            Nomdutilisateur.Text = "Admin3" And Empreinte(Motdepasse.Text, "ItwwGa0Tc8Myx7cn5yzrkg==") = "2RWDjlLBThCJR+WUgMbLsQn+ydgCS8CYdVFn+dbGtQM=" Or
            Nomdutilisateur.Text = "Admin4" And Empreinte(Motdepasse.Text, "DDUxBFUHPdBTNpPokXNmYw==") = "hZoBc0GN2E/MjDiUya2MkR4P05pFajXvC5V0fVkF+QI=" Or
            Nomdutilisateur.Text = "Admin5" And Empreinte(Motdepasse.Text, "Umwbs2EGndoXwztKXzF7Fg==") = "LY+v5qaKygaabp+ONjzXgqXSleyicX12m4Y+3M3lzkg=" Or
            Nomdutilisateur.Text = "Admin6" And Empreinte(Motdepasse.Text, "7ghtSHD0SBz6tM07m030uA==") = "K34tSyd5HowwAxd8OKj4U8v+3zohPV15sj1moSUmdb4=" Or
            Nomdutilisateur.Text = "Admin7" And Empreinte(Motdepasse.Text, "EmT6N+qrWzlddPksnwbOYA==") = "Po2r/bBDjRApe1xwEBOkXar4vBxeVphgf8tZQ/KhkrU=" Or
            Nomdutilisateur.Text = "Admin8" And Empreinte(Motdepasse.Text, "QUYpT9U1lkpiTxmCf2mtsg==") = "MvkGb1tSOpqtLu6/NVAaAkcxye/hE/1+FzsVLEs29zA=" Or
            Nomdutilisateur.Text = "Admin9" And Empreinte(Motdepasse.Text, "YsAObN/QexKoW/kiEN3e4A==") = "wLKB+Z8g9/ueIvSxQD74gt93m4vq4QKcf3T3yCFOPoM=" Or
            Nomdutilisateur.Text = "Admin10" And Empreinte(Motdepasse.Text, "L6kLyPCPf7mvJ+kE14rDXQ==") = "3POiA/AGdxeWKUNlyX7ncr24grZ82LVK3I//I4EmcUQ=" Or
            Nomdutilisateur.Text = "Admin11" And Empreinte(Motdepasse.Text, "RS8JdyyC34YW5AXt3bjYVw==") = "nLG0oKUr7MRcKp38uauUQpd+HjxK9Sy9x3LiWnAYuWg=" Or
            Nomdutilisateur.Text = "Admin12" And Empreinte(Motdepasse.Text, "5xr5M3E0+cpQ+ybKOm5DKA==") = "5UCz2f4f4/SQ6oia61zOzHg++KLyj+/nGP+osRetnVU=" Or
            Nomdutilisateur.Text = "Admin13" And Empreinte(Motdepasse.Text, "cg3xRzruEPJKxvzsANy57Q==") = "UxFWtAeTokwlhWXfSXotgcOB74/5kTI3wBV0LwtjJ0M=" Or
            Nomdutilisateur.Text = "Admin14" And Empreinte(Motdepasse.Text, "xPuAmTuJjMaYrJAinCzQGg==") = "YPSbYKTmy3yfyEz877S8yFGbZK68jr+M02++ghufECw=" Or
            Nomdutilisateur.Text = "Admin15" And Empreinte(Motdepasse.Text, "Nu03S41ZzK3MTrQfklRgcQ==") = "X3+LC4G/kUadpGXxBJwRsv79n0+5ifO6d5f/IeBJ3D4=" Or
            Nomdutilisateur.Text = "Admin16" And Empreinte(Motdepasse.Text, "NKp7Uqwn8tWCu4nAogQzRg==") = "7py85dk7H5r3HtaZ7BkUecozS4w5SGMsvZNVKDQBlTA=" Or
            Nomdutilisateur.Text = "Admin17" And Empreinte(Motdepasse.Text, "FK4cpBMRpZfEWdGgNLt6ug==") = "1VZtr5eF4MpUrqPdJyjt6hSForE58t1taqLwohUXtQs=" Or
            Nomdutilisateur.Text = "Admin18" And Empreinte(Motdepasse.Text, "fdj7g5FWsosTKeO3EaW0Eg==") = "4rnZQ/YnlZbVqn40TXL42XPPGSzfLb2328lXtyQ+tRg=" Then

            ' Hide keeps this form's instance, so it can be shown again later without being
            ' recreated.
            Me.Hide()
            ' Form1 is reached through its VB default instance, so every successful login shows
            ' the same window object.
            Form1.Show()

        Else

            ' Reached when no pair matched, including when either box is empty. The message does
            ' not say which field was wrong.
            MessageBox.Show("Mot de passe ou nom d'utilisateur est incorect!", "information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ' The password's PBKDF2 (HMAC-SHA256, 10000 rounds) hash with the Base64 salt, in Base64.
    Private Shared Function Empreinte(motDePasse As String, sel As String) As String
        ' The salt is turned back into bytes before derivation. The same password with another
        ' salt gives a different hash, so a stored hash only matches when paired with its own
        ' salt.
        Using derivation As New Security.Cryptography.Rfc2898DeriveBytes(motDePasse, Convert.FromBase64String(sel), 10000, Security.Cryptography.HashAlgorithmName.SHA256)
            ' 32 bytes is one SHA-256 block. Base64 turns those 32 bytes into 11 groups, or 44
            ' characters ending in one '=', the same shape as the stored strings.
            Return Convert.ToBase64String(derivation.GetBytes(32))
        End Using
    End Function

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click

        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Form5 opens without blocking, and a second click reuses its default instance.
        Form5.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AboutBox1.Show()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' MsgBox is modal, so the login form waits until the message is dismissed.
        MsgBox("Vous pouvez nous contacter via l'email suivant: support@mail.example")
    End Sub
End Class
