''' <summary>
''' On Button1, computes CC = Y2/A, CD = CC/√(1−(Y2/Y1)²) and Q = CD·A·B·√(2·G·(Y1−Y2)) from the
''' text boxes, and writes each result back as text.
''' </summary>
Public Class Vanne_noyée
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Commas become dots because Val reads only a dot as the decimal separator, and text that
        ' Val cannot read gives 0.
        CC.Text = Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", "."))
        CD.Text = Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", ".")) / Math.Sqrt(1 - (Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", ".")) * Val(A.Text.Replace(",", ".")) / Val(Y1.Text.Replace(",", "."))) ^ 2)
        Q.Text = (Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", ".")) / Math.Sqrt(1 - (Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", ".")) * Val(A.Text.Replace(",", ".")) / Val(Y1.Text.Replace(",", "."))) ^ 2)) * Val(A.Text.Replace(",", ".")) * Val(B.Text.Replace(",", ".")) * Math.Sqrt(2 * Val(G.Text.Replace(",", ".")) * (Val(Y1.Text.Replace(",", ".")) - Val(Y2.Text.Replace(",", "."))))
    End Sub

End Class
