Public Class CHANGEMENT_DE_DIRECTION
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A decimal comma is read as a dot, and Val gives 0 for empty text, so an empty or zero
        ' R yields Infinity.
        K.Text = (0.131 + 1.847 * (Val(D.Text.Replace(",", ".")) / (2 * Val(R.Text.Replace(",", ".")))) ^ 3.5) * Val(TETTA.Text.Replace(",", ".")) / 90
        PS.Text = (0.131 + 1.847 * (Val(D.Text.Replace(",", ".")) / (2 * Val(R.Text.Replace(",", ".")))) ^ 3.5) * Val(TETTA.Text.Replace(",", ".")) / 90 * Val(V.Text.Replace(",", ".")) ^ 2 / (2 * Val(G.Text.Replace(",", ".")))

    End Sub
    Private Sub G_TextChanged(sender As Object, e As EventArgs) Handles G.TextChanged

    End Sub
End Class
