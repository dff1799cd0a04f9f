''' <summary>
''' Opens the Vanne_noyée form from Button2 and the Vanne_dénoyée form from Button1.
''' </summary>
Public Class Vanne
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Vanne_noyée.Show()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Vanne_dénoyée.Show()
    End Sub
End Class
