''' <summary>Each calculator against its formula worked by hand for one input.</summary>
Public Class CalculatorTests
    <Fact>
    Public Sub LinearHeadLoss()
        ' The expected value is λ·L/D·V²/2g = 0.02 × 100/0.5 × 4/19.62 ≈ 0.8155.
        Dim f = Compute(DefaultForms.CS, "Button1", "Lam=0.02", "L=100", "D=0.5", "V=2", "G=9.81")
        Assert.Equal(0.815494393, Result(f, "TextBox6"), 6)
        ' A French decimal comma reads as the dot.
        Compute(f, "Button1", "Lam=0,02", "D=0,5", "G=9,81")
        ' Only Lam, D and G are retyped; L and V keep their earlier text, so the same head loss is
        ' expected.
        Assert.Equal(0.815494393, Result(f, "TextBox6"), 6)
    End Sub

    <Fact>
    Public Sub SuddenEnlargement()
        Dim f = Compute(DefaultForms.ELARGISSEMENT_BRUSQUE, "Button1", "A1=0.1", "A2=0.2", "V=2", "G=10")
        Assert.Equal(0.361111111, Result(f, "K"), 6)
        ' PS is K times the velocity head V²/2g = 4/20 = 0.2, here 0.361111 × 0.2; the other
        ' singular losses below use the same 0.2.
        Assert.Equal(0.072222222, Result(f, "PS"), 6)
    End Sub

    <Fact>
    Public Sub GradualEnlargement()
        Dim f = Compute(DefaultForms.ELARGISSEMENT_GRADUEL, "Button1", "A1=1", "A2=2", "TETTA=0.5", "V=2", "G=10")
        Assert.Equal(0.119856385, Result(f, "K"), 6)
        Assert.Equal(0.023971277, Result(f, "PS"), 6)
    End Sub

    <Fact>
    Public Sub ReservoirEntranceLosesTheWholeVelocityHead()
        Dim f = Compute(DefaultForms.ENTREE_D_UN_RESERVOIR, "Button1", "V=2", "G=10")
        ' With K fixed at 1, PS is the whole velocity head 2²/(2 × 10) = 0.2.
        Assert.Equal(1, Result(f, "K"), 6)
        Assert.Equal(0.2, Result(f, "PS"), 6)
    End Sub

    <Fact>
    Public Sub SuddenContraction()
        Dim f = Compute(DefaultForms.CONTRACTION_BRUSQUE, "Button1", "CC=0.624", "V=2", "G=10")
        Assert.Equal(0.610624, Result(f, "K"), 6)
        Assert.Equal(0.1221248, Result(f, "PS"), 6)
    End Sub

    <Fact>
    Public Sub ReservoirExit()
        Dim f = Compute(DefaultForms.SORTIE_D_UN_RESERVOIR, "Button1", "TETTA=1", "V=2", "G=10")
        Assert.Equal(0.720476008, Result(f, "K"), 6)
        Assert.Equal(0.144095202, Result(f, "PS"), 6)
    End Sub

    <Fact>
    Public Sub ChangeOfDirection()
        Dim f = Compute(DefaultForms.CHANGEMENT_DE_DIRECTION, "Button1", "R=1", "D=0.5", "TETTA=90", "V=2", "G=10")
        Assert.Equal(0.145429688, Result(f, "K"), 6)
        Assert.Equal(0.029085938, Result(f, "PS"), 6)
    End Sub

    <Fact>
    Public Sub PumpHeadSubtractsTheSuctionHeightOnlyBelowTheReservoir()
        Dim f = Compute(DefaultForms.Form2, "Button1", "ComboBox1=Sous le Réservoir", "HR=10", "HA=3", "PR=2", "PRR=5")
        ' Below the reservoir the head is 10 − 3 + 2 + 5 = 14; above it the suction height is
        ' added instead, 10 + 3 + 2 + 5 = 20, with the other boxes kept.
        Assert.Equal(14, Result(f, "HMT"))
        Compute(f, "Button1", "ComboBox1=Sur le Réservoir")
        Assert.Equal(20, Result(f, "HMT"))
    End Sub

    <Fact>
    Public Sub SubmergedWeir()
        Dim f = Compute(DefaultForms.Déversoirs_en_régime_noyé, "Button1", "µ=0.4", "G=9.81", "L=2", "H=0.5")
        ' Q = µ·L·H·√(2gH) = 0.4 × 2 × 0.5 × √9.81 ≈ 1.2528.
        Assert.Equal(1.252836781, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub Bazin()
        Dim f = Compute(DefaultForms.BAZIN, "Button1", "H=1", "G=9.81", "P=1")
        ' The expected µ equals (0.405 + 0.003/H)(1 + 0.55(H/(H+P))²) = 0.408 × 1.1375 = 0.4641.
        Assert.Equal(0.4641, Result(f, "µ"), 6)
        ' Q = µ·H·√(2gH) = 0.4641 × 4.4294 ≈ 2.0557, with no width typed.
        Assert.Equal(2.055706315, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub BazinOutsideItsRangeShowsTheMessageAndNoResult()
        Dim f = DefaultForms.BAZIN
        ' Each case sits on or beyond a bound: H equal to 0.8, P equal to 0.2 and P equal to 2 are
        ' all refused, and Q is emptied first so a blank Q proves nothing was written.
        For Each outside In {"H=0.8|P=1|Q=", "H=1|P=0.2|Q=", "H=1|P=2|Q="}
            Dim message = Dialog(Sub() Compute(f, "Button1", outside.Split("|"c)))
            Assert.Equal("Il faut que 0.8m<H et 0.2m<P<2m ", message)
            Assert.Equal("", f.Controls("Q").Text)
        Next
    End Sub

    <Fact>
    Public Sub Rehbock()
        Dim f = Compute(DefaultForms.REHBOCK, "Button1", "L=2", "H=0.5")
        Assert.Equal(1.44087572, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub RehbockAtOrBelowFiveCentimetresShowsTheMessageAndNoResult()
        Dim f = DefaultForms.REHBOCK
        ' H equal to 0.05 is refused, so the bound is strict.
        Dim message = Dialog(Sub() Compute(f, "Button1", "L=2", "H=0.05", "Q="))
        Assert.Equal("Il faut que H>0.05 m ", message)
        Assert.Equal("", f.Controls("Q").Text)
    End Sub

    <Fact>
    Public Sub Francis()
        Dim f = Compute(DefaultForms.FRANCIS, "Button1", "L=2", "H=0.5")
        Assert.Equal(1.229305139, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub GourleyAndCrimpTriangular()
        Dim f = Compute(DefaultForms.GOURLEYETCRIMP, "Button1", "ALPHA=90", "H=0.5")
        ' The expected Q equals 1.32 × tan(45°) × 0.5^2.47 ≈ 1.32 × 0.1805.
        Assert.Equal(0.238248317, Result(f, "Q"), 6)
        ' Only H is retyped, with a decimal comma; ALPHA stays 90.
        Compute(f, "Button1", "H=0,5")
        Assert.Equal(0.238248317, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub GourleyAndCrimpTrapezoidal()
        Dim f = Compute(DefaultForms.GOURLEYEYCRIMP2, "Button1", "ALPHA=90", "L=1", "H=0.5")
        Assert.Equal(0.848308402, Result(f, "Q"), 6)
        Compute(f, "Button1", "H=0,5")
        Assert.Equal(0.848308402, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub BroadCrestedWeir()
        Dim f = Compute(DefaultForms.Déversoirs_à_seuils_épais, "Button1", "B=2", "µ=0.4", "H=0.5", "G=9.81", "L=2")
        Assert.Equal(0.745, Result(f, "K"), 6)
        ' The expected Q equals K·µ·L·H·√(2gH) = 0.745 × 1.2528 ≈ 0.9334.
        Assert.Equal(0.933363402, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub FreeFlowGate()
        Dim f = Compute(DefaultForms.Vanne_dénoyée, "Button1", "A=0.5", "B=2", "G=9.81", "Y1=2", "Y2=0.3")
        Assert.Equal(0.6, Result(f, "CC"), 6)
        ' The expected CD equals 0.6/√1.15, and Q = CD·A·B·√(2g·Y1) = 0.5595 × 0.5 × 2 × 6.264 ≈
        ' 3.505.
        Assert.Equal(0.559502885, Result(f, "CD"), 6)
        Assert.Equal(3.504828967, Result(f, "Q"), 6)
        ' Retyping A and Y2 with decimal commas must give the same coefficient and flow.
        Compute(f, "Button1", "A=0,5", "Y2=0,3")
        Assert.Equal(0.559502885, Result(f, "CD"), 6)
        Assert.Equal(3.504828967, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub SubmergedGate()
        Dim f = Compute(DefaultForms.Vanne_noyée, "Button1", "A=0.5", "B=2", "G=9.81", "Y1=3", "Y2=0.3")
        Assert.Equal(0.6, Result(f, "CC"), 6)
        Assert.Equal(0.603022689, Result(f, "CD"), 6)
        ' Q = CD·A·B·√(2g(Y1 − Y2)) = 0.6030 × 1 × √(19.62 × 2.7) ≈ 4.389.
        Assert.Equal(4.388994501, Result(f, "Q"), 6)
    End Sub

    <Fact>
    Public Sub NewtonSolvesTheCubic()
        Dim f = Compute(DefaultForms.Newton, "SolveButton", "TextBoxX0=1", "TextBoxEpsilon=0.000001")
        Dim text = f.Controls("ResultLabel").Text
        Assert.StartsWith("La solution est : ", text)
        ' Substring(18) drops the 18-character prefix checked above, and the root is compared to
        ' five decimals.
        Assert.Equal(0.682328, CDbl(text.Substring(18)), 5)
        ' An empty start value is reported, not thrown out of the click.
        Assert.False(String.IsNullOrEmpty(Dialog(Sub() Compute(f, "SolveButton", "TextBoxX0="))))
    End Sub
End Class
