''' <summary>
''' Computes three values from the form's text fields when Button1 is clicked and writes them back
''' into text fields.
''' </summary>
Public Class Vanne_dénoyée

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Commas become dots before Val, which would stop at a comma; "1,5" thus reads as 1.5.
        CC.Text = Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", "."))
        ' (Y2/A)*A/Y1 reduces to Y2/Y1; Y2=1, A=2, Y1=3 gives 0.5/Sqrt(4/3) ≈ 0.433.
        CD.Text = Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", ".")) / Math.Sqrt(1 + Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", ".")) * Val(A.Text.Replace(",", ".")) / Val(Y1.Text.Replace(",", ".")))
        ' Recomputes the CD expression instead of reading CD.Text, then multiplies by A, B and
        ' Sqrt(2*G*Y1).
        Q.Text = Val(A.Text.Replace(",", ".")) * Val(B.Text.Replace(",", ".")) * (Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", ".")) / Math.Sqrt(1 + Val(Y2.Text.Replace(",", ".")) / Val(A.Text.Replace(",", ".")) * Val(A.Text.Replace(",", ".")) / Val(Y1.Text.Replace(",", ".")))) * Math.Sqrt(2 * Val(G.Text.Replace(",", ".")) * Val(Y1.Text.Replace(",", ".")))
    End Sub

End Class
