''' <summary>
''' Checks the sign-in window: a good pair brings up no dialog, shows the main window and hides the
''' sign-in window, a wrong pair shows the error with no main window, and the about, contacts and
''' Cancel buttons each do their single job.
''' </summary>
Public Class SignInTests
    <Fact>
    Public Sub GoodPairShowsTheMainWindow()
        Assert.Null(SignIn("Admin7", "<ADMIN7_PASSWORD>"))
        Assert.True(DefaultForms.Form1.Visible)
        Assert.False(DefaultForms.LoginForm1.Visible)
    End Sub

    <Fact>
    Public Sub WrongPairShowsTheMessageAndNoMainWindow()
        ' Setting the default instance to Nothing disposes any main window left by earlier tests,
        ' so the check below sees only this attempt.
        DefaultForms.Form1 = Nothing
        Assert.Equal("Mot de passe ou nom d'utilisateur est incorect!", SignIn("Admin7", "<ADMIN1_PASSWORD>"))
        Assert.False(Application.OpenForms.OfType(Of HydrEau.Form1)().Any())
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheProgramName()
        Dim about = Opens(DefaultForms.LoginForm1, "Button1", GetType(HydrEau.AboutBox1))
        Assert.Equal("HydrEau", CType(about, HydrEau.AboutBox1).LabelProductName.Text)
    End Sub

    <Fact>
    Public Sub ContactsShowsTheSupportAddress()
        Dim login = DefaultForms.LoginForm1
        login.Show()
        Assert.Equal("Vous pouvez nous contacter via l'email suivant: support@mail.example",
                     Dialog(Sub() login.Button3.PerformClick()))
    End Sub

    <Fact>
    Public Sub CancelClosesTheSignInWindow()
        Dim login = DefaultForms.LoginForm1
        login.Show()
        login.Cancel.PerformClick()
        Assert.True(login.IsDisposed)
    End Sub
End Class
