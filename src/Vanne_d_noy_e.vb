Public Class Vanne_dénoyée

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Val reads blank fields as 0, so results become Infinity or NaN, not errors.
        CC.Text = Val(Y2.Text) / Val(A.Text)
        ' Cd = Cc/√(1 + Cc·a/y1); a 0.5, y2 0.3, y1 2 give about 0.56.
        CD.Text = Val(Y2.Text) / Val(A.Text) / Math.Sqrt(1 + Val(Y2.Text) / Val(A.Text) * Val(A.Text) / Val(Y1.Text))
        Q.Text = Val(A.Text) * Val(B.Text) * (Val(Y2.Text) / Val(A.Text) / Math.Sqrt(1 + Val(Y2.Text) / Val(A.Text) * Val(A.Text) / Val(Y1.Text))) * Math.Sqrt(2 * Val(G.Text) * Val(Y1.Text))
    End Sub

End Class
