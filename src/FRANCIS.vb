''' <summary>
''' On a button click, sets Q to 1.83·(L − 0.2·H)·H^1.5, using the L and H boxes.
''' </summary>
Public Class FRANCIS
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Q.Text = 1.83 * (Val(L.Text.Replace(",", ".")) - 0.2 * Val(H.Text.Replace(",", "."))) * (Val(H.Text.Replace(",", "."))) ^ 1.5
    End Sub
End Class
