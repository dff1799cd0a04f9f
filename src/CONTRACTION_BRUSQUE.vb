''' <summary>
''' Computes K as one minus CC squared, then head loss as K·V²/(2G).
''' </summary>
Public Class CONTRACTION_BRUSQUE
    ''' <summary>
    ''' Commas become dots so Val reads decimals: CC "0,5" gives K = 0.75.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Calcul du "K"
        K.Text = 1 - (Val(CC.Text.Replace(",", "."))) ^ 2
        'Perte de charge singulliére 
        PS.Text = (1 - (Val(CC.Text.Replace(",", "."))) ^ 2) * ((Val(V.Text.Replace(",", "."))) ^ 2) / (2 * Val(G.Text.Replace(",", ".")))
    End Sub
End Class
