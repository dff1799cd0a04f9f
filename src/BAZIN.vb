Public Class BAZIN

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Val reads only a leading dot-decimal number; empty or text gives 0 and fails this range
        ' check.
        If 0.2 < Val(P.Text) And Val(P.Text) < 2 And Val(H.Text) > 0.8 Then
            µ.Text = 2 * (0.06075 + 0.0045 / Val(H.Text)) * (1 + 0.55 * (Val(H.Text) / (Val(H.Text) + Val(P.Text))) ^ 2) / 3
            ' An empty g field reads as 0, so Q shows 0.
            Q.Text = 2 * (0.06075 + 0.0045 / Val(H.Text)) * (1 + 0.55 * (Val(H.Text) / (Val(H.Text) + Val(P.Text))) ^ 2) / 3 * Math.Sqrt(Val(G.Text) * 2) * Val(H.Text) ^ (2 / 3)
        Else
            MsgBox("Il faut que 0.8m<H et 0.2m<P<2m ")

        End If

    End Sub
End Class
