Public Class Déversoirs_en_régime_noyé
    ''' <summary>
    ''' Val reads only dot decimals; blank or non-numeric input becomes zero.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' calcul du débit en m3/s
        Q.Text = Val(µ.Text) * Val(L.Text) * Math.Sqrt(2 * Val(G.Text)) * Val(H.Text) ^ (2 / 3)

    End Sub
End Class
