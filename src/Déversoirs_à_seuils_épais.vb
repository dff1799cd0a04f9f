''' <summary>
''' Computes K and discharge Q from the text-box values only when Button1 is clicked. The
''' TextChanged and label handlers are empty, so editing an input leaves the shown results stale
''' until the next click.
''' </summary>
Public Class Déversoirs_à_seuils_épais
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click, Label2.Click

    End Sub

    Private Sub Q_TextChanged(sender As Object, e As EventArgs) Handles Q.TextChanged

    End Sub

    Private Sub G_TextChanged(sender As Object, e As EventArgs) Handles G.TextChanged, L.TextChanged

    End Sub

    Private Sub H_TextChanged(sender As Object, e As EventArgs) Handles H.TextChanged, µ.TextChanged

    End Sub

    Private Sub K_TextChanged(sender As Object, e As EventArgs) Handles K.TextChanged, B.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' K = 0.7 + 0.18·H/B, so H=0.5 and B=1 give 0.79. Commas become dots because Val only
        ' accepts a dot as the decimal separator.
        K.Text = 0.7 + 0.18 * Val(H.Text.Replace(",", ".")) / Val(B.Text.Replace(",", "."))
        ' Q = µ·K·L·H·√(2·G·H). K is recomputed inline here rather than read back from K.Text.
        Q.Text = Val(µ.Text.Replace(",", ".")) * (0.7 + 0.18 * Val(H.Text.Replace(",", ".")) / Val(B.Text.Replace(",", "."))) * Val(L.Text.Replace(",", ".")) * Val(H.Text.Replace(",", ".")) * Math.Sqrt(2 * Val(G.Text.Replace(",", ".")) * Val(H.Text.Replace(",", ".")))
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label7.Click, Label5.Click

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label1.Click, Label4.Click

    End Sub

    Private Sub Déversoirs_à_seuils_épais_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
