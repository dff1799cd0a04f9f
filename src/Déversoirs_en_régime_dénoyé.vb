''' <summary>
''' Free-flow weir menu: each of its six buttons shows the default instance of one weir calculator
''' form, so clicking again while that window is open reuses the same instance rather than creating
''' a second copy.
''' </summary>
Public Class Déversoirs_en_régime_dénoyé
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        BAZIN.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        REHBOCK.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FRANCIS.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        GOURLEYETCRIMP.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        GOURLEYEYCRIMP2.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Déversoirs_à_seuils_épais.Show()
    End Sub
End Class
