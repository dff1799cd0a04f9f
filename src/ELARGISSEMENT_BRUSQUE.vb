Public Class ELARGISSEMENT_BRUSQUE
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' A decimal comma is read as a dot; Val reads a leading number, else 0. Example: A1=0.1, A2=0.2
        ' gives K = 0.25 + 1/9 ≈ 0.361.
        K.Text = ((1 - Val(A1.Text.Replace(",", ".")) / Val(A2.Text.Replace(",", "."))) ^ 2) + 1 / 9
        ' Recomputes K here rather than parsing K.Text back.
        PS.Text = ((1 - Val(A1.Text.Replace(",", ".")) / Val(A2.Text.Replace(",", "."))) ^ 2 + (1 / 9)) * Val(V.Text.Replace(",", ".")) ^ 2 / (2 * Val(G.Text.Replace(",", ".")))
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub V_TextChanged(sender As Object, e As EventArgs) Handles V.TextChanged

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub G_TextChanged(sender As Object, e As EventArgs) Handles G.TextChanged

    End Sub
End Class
