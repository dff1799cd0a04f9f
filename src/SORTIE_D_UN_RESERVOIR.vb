''' <summary>
''' Computes a coefficient K from angle TETTA on button click, then PS as K times V squared over
''' twice G.
''' </summary>
Public Class SORTIE_D_UN_RESERVOIR
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Commas become dots because Val reads only a dot as decimal point; Math.Cos takes
        ' radians, so TETTA 0 gives K = 1.
        K.Text = 0.5 + 0.3 * Math.Cos(Val(TETTA.Text.Replace(",", "."))) + 0.2 * (Math.Cos(Val(TETTA.Text.Replace(",", "."))) ^ 2)
        ' K is recomputed here rather than read back from K.Text.
        PS.Text = (0.5 + 0.3 * Math.Cos(Val(TETTA.Text.Replace(",", "."))) + 0.2 * (Math.Cos(Val(TETTA.Text.Replace(",", "."))) ^ 2)) * ((Val(V.Text.Replace(",", "."))) ^ 2) / (2 * Val(G.Text.Replace(",", ".")))

    End Sub


End Class
