Public Class CHANGEMENT_DE_DIRECTION
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Val reads only a period as decimal point and gives 0 for empty text, so an empty or zero
        ' R yields Infinity.
        K.Text = (0.131 + 1.847 * Val(D.Text) ^ 3.5 / (2 * Val(R.Text))) * Val(TETTA.Text) / 90
        PS.Text = (0.131 + 1.847 * Val(D.Text) ^ 3.5 / (2 * Val(R.Text))) * Val(TETTA.Text) / 90 * Val(V.Text) ^ 2 / (2 * Val(G.Text))

    End Sub
    Private Sub G_TextChanged(sender As Object, e As EventArgs) Handles G.TextChanged

    End Sub
End Class
