''' <summary>
''' On a button click, sets Q to 1.32·tan(ALPHA/2)·H^2.47, with ALPHA entered in degrees.
''' </summary>
Public Class GOURLEYETCRIMP
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Q.Text = 1.32 * Math.Tan(Val(ALPHA.Text.Replace(",", ".")) * Math.PI / 180 / 2) * (Val(H.Text.Replace(",", "."))) ^ 2.47
    End Sub
End Class
