Public Class ENTREE_D_UN_RESERVOIR
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Water entering a reservoir loses its whole velocity head, so K is 1.
        K.Text = 1
        PS.Text = 1 * ((Val(V.Text.Replace(",", "."))) ^ 2) / (2 * Val(G.Text.Replace(",", ".")))
    End Sub
End Class
