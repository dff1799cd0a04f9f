Public Class Vanne_noyée
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Val turns blank text into 0, so Double division gives Infinity or NaN, never an error.
        CC.Text = Val(Y2.Text) / Val(A.Text)
        CD.Text = Val(Y2.Text) / Val(A.Text) / Math.Sqrt(1.0# - (Val(Y2.Text) / Val(A.Text) * Val(A.Text) / Val(Y1.Text)) ^ 2)
        ' Recomputes Cd rather than reading it back from CD.
        Q.Text = (Val(Y2.Text) / Val(A.Text) / Math.Sqrt(1.0# - (Val(Y2.Text) / Val(A.Text) * Val(A.Text) / Val(Y1.Text)) ^ 2)) * Val(A.Text) * Val(B.Text) * Math.Sqrt(2.0# * Val(G.Text) * (Val(Y1.Text) - Val(Y2.Text)))
    End Sub

End Class
