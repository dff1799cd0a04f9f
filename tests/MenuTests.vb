''' <summary>Each menu's buttons open their screens, with their resources.</summary>
Public Class MenuTests
    <Fact>
    Public Sub MainWindowOpensEachCalculator()
        ' Signing in shows the main window as a user would reach it before its buttons are
        ' clicked.
        SignIn("Admin1", "<ADMIN1_PASSWORD>")
        Dim main = DefaultForms.Form1
        ' Opens closes any earlier window of the expected type first, so the single visible one it
        ' returns is what this click opened.
        Assert.IsType(Of HydrEau.CS)(Opens(main, "Button1", GetType(HydrEau.CS)))
        Opens(main, "Button2", GetType(HydrEau.CL))
        Opens(main, "Button3", GetType(HydrEau.Form2))
        Opens(main, "Button4", GetType(HydrEau.Déversoirs))
        Opens(main, "Button5", GetType(HydrEau.Vanne))
        Opens(main, "Button6", GetType(HydrEau.Newton))
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgram()
        SignIn("Admin2", "<ADMIN2_PASSWORD>")
        Dim login = DefaultForms.LoginForm1
        ' Closing the main window closes the sign-in window through Form1's FormClosed handler,
        ' which disposes it.
        DefaultForms.Form1.Close()
        Assert.True(login.IsDisposed)
    End Sub

    <Fact>
    Public Sub SingularLossesMenuOpensItsSixCalculators()
        Dim menu = DefaultForms.CL
        ' Buttons one to six map to sudden enlargement, gradual enlargement, reservoir entrance,
        ' sudden contraction, change of direction and reservoir exit.
        Opens(menu, "Button1", GetType(HydrEau.ELARGISSEMENT_BRUSQUE))
        Opens(menu, "Button2", GetType(HydrEau.ELARGISSEMENT_GRADUEL))
        Opens(menu, "Button3", GetType(HydrEau.ENTREE_D_UN_RESERVOIR))
        Opens(menu, "Button4", GetType(HydrEau.CONTRACTION_BRUSQUE))
        Opens(menu, "Button5", GetType(HydrEau.CHANGEMENT_DE_DIRECTION))
        Opens(menu, "Button6", GetType(HydrEau.SORTIE_D_UN_RESERVOIR))
    End Sub

    <Fact>
    Public Sub WeirMenusOpenBothRegimesAndTheSixFreeFlowFormulas()
        Opens(DefaultForms.Déversoirs, "Button1", GetType(HydrEau.Déversoirs_en_régime_noyé))
        ' The free-flow menu returned here is the one whose six buttons are then checked in order.
        Dim freeFlow = Opens(DefaultForms.Déversoirs, "Button2", GetType(HydrEau.Déversoirs_en_régime_dénoyé))
        Opens(freeFlow, "Button1", GetType(HydrEau.BAZIN))
        Opens(freeFlow, "Button2", GetType(HydrEau.REHBOCK))
        Opens(freeFlow, "Button3", GetType(HydrEau.FRANCIS))
        Opens(freeFlow, "Button4", GetType(HydrEau.GOURLEYETCRIMP))
        Opens(freeFlow, "Button5", GetType(HydrEau.GOURLEYEYCRIMP2))
        Opens(freeFlow, "Button6", GetType(HydrEau.Déversoirs_à_seuils_épais))
    End Sub

    <Fact>
    Public Sub GateMenuOpensBothGates()
        Opens(DefaultForms.Vanne, "Button1", GetType(HydrEau.Vanne_dénoyée))
        Opens(DefaultForms.Vanne, "Button2", GetType(HydrEau.Vanne_noyée))
    End Sub

    <Fact>
    Public Sub ConnectionMenuOpensTheRequestForms()
        ' The connection menu is reached from the sign-in window's second button.
        Dim connection = Opens(DefaultForms.LoginForm1, "Button2", GetType(HydrEau.Form5))
        Opens(connection, "Button1", GetType(HydrEau.Form4))
        Opens(connection, "Button2", GetType(HydrEau.MOTPASSOUBLI))
    End Sub
End Class
