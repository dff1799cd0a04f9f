Public Class Déversoirs_en_régime_noyé
    ''' <summary>
    ''' A decimal comma is read as a dot; blank or non-numeric input becomes zero.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' calcul du débit en m3/s
        Q.Text = Val(µ.Text.Replace(",", ".")) * Val(L.Text.Replace(",", ".")) * Math.Sqrt(2 * Val(G.Text.Replace(",", "."))) * Val(H.Text.Replace(",", ".")) ^ (3 / 2)

    End Sub
End Class
