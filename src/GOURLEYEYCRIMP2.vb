''' <summary>
''' Adds a 1.69·L^1.02·H^1.47 term to the ALPHA/H expression and writes the sum to Q.
''' </summary>
Public Class GOURLEYEYCRIMP2

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Commas become dots because Val would read "2,5" as 2.
        Q.Text = 1.32 * Math.Tan(Val(ALPHA.Text.Replace(",", ".")) * Math.PI / 180 / 2) * (Val(H.Text.Replace(",", "."))) ^ 2.47 + 1.69 * Val(L.Text.Replace(",", ".")) ^ 1.02 * Val(H.Text.Replace(",", ".")) ^ 1.47
    End Sub
End Class
