Public Class BAZIN

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' A decimal comma is read as a dot; Val gives 0 for empty or text boxes, which fail this range
        ' check.
        If 0.2 < Val(P.Text.Replace(",", ".")) And Val(P.Text.Replace(",", ".")) < 2 And Val(H.Text.Replace(",", ".")) > 0.8 Then
            µ.Text = 2 * (0.6075 + 0.0045 / Val(H.Text.Replace(",", "."))) * (1 + 0.55 * (Val(H.Text.Replace(",", ".")) / (Val(H.Text.Replace(",", ".")) + Val(P.Text.Replace(",", ".")))) ^ 2) / 3
            ' An empty g field reads as 0, so Q shows 0.
            Q.Text = 2 * (0.6075 + 0.0045 / Val(H.Text.Replace(",", "."))) * (1 + 0.55 * (Val(H.Text.Replace(",", ".")) / (Val(H.Text.Replace(",", ".")) + Val(P.Text.Replace(",", ".")))) ^ 2) / 3 * Math.Sqrt(Val(G.Text.Replace(",", ".")) * 2) * Val(H.Text.Replace(",", ".")) ^ (3 / 2)
        Else
            MsgBox("Il faut que 0.8m<H et 0.2m<P<2m ")

        End If

    End Sub
End Class
