Public Class LoginForm1
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click

        ' And binds tighter than Or, so each line is one user and password pair, and a match on
        ' any single pair opens the main window.
        If Nomdutilisateur.Text = "Admin1" And Motdepasse.Text = "<ADMIN1_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin2" And Motdepasse.Text = "<ADMIN2_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin3" And Motdepasse.Text = "<ADMIN3_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin4" And Motdepasse.Text = "<ADMIN4_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin5" And Motdepasse.Text = "<ADMIN5_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin6" And Motdepasse.Text = "<ADMIN6_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin7" And Motdepasse.Text = "<ADMIN7_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin8" And Motdepasse.Text = "<ADMIN8_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin9" And Motdepasse.Text = "<ADMIN9_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin10" And Motdepasse.Text = "<ADMIN10_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin11" And Motdepasse.Text = "<ADMIN11_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin12" And Motdepasse.Text = "<ADMIN12_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin13" And Motdepasse.Text = "<ADMIN13_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin14" And Motdepasse.Text = "<ADMIN14_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin15" And Motdepasse.Text = "<ADMIN15_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin16" And Motdepasse.Text = "<ADMIN16_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin17" And Motdepasse.Text = "<ADMIN17_PASSWORD>" Or
            Nomdutilisateur.Text = "Admin18" And Motdepasse.Text = "<ADMIN18_PASSWORD>" Then

            ' Hiding rather than closing keeps this form alive, and Form1 is its default instance,
            ' so a later Show brings back the same window.
            Me.Hide()
            Form1.Show()

        Else

            MessageBox.Show("Mot de passe ou nom d'utilisateur est incorect!", "information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click

        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Non-modal, so the sign-in form stays usable while this window is open.
        Form5.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AboutBox1.Show()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim result As MsgBoxResult

        result = MsgBox("Vous pouvez nous contacter via l'email suivant: support@mail.example")
    End Sub
End Class
