''' <summary>
''' Computes head loss as Lam·L·V²/(2·G·D) into TextBox6 on click.
''' </summary>
Public Class CS

    ''' <summary>
    ''' Commas become dots so Val reads decimals; text Val cannot read gives zero.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        'Calcul de la Perte de charge
        TextBox6.Text = Val(Lam.Text.Replace(",", ".")) * Val(L.Text.Replace(",", ".")) * (Val(V.Text.Replace(",", "."))) ^ 2 / (2 * Val(G.Text.Replace(",", ".")) * Val(D.Text.Replace(",", ".")))

    End Sub
End Class
