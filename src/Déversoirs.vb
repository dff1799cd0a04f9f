''' <summary>
''' Menu form: Button1 shows the Déversoirs_en_régime_noyé form and Button2 the
''' Déversoirs_en_régime_dénoyé form.
''' </summary>
Public Class Déversoirs
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Déversoirs_en_régime_noyé.Show()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Déversoirs_en_régime_dénoyé.Show()
    End Sub
End Class
