''' <summary>
''' Acts as a menu: each of its six buttons opens a different form through that form's default
''' instance with Show, which is modeless, so this menu stays usable; note that Button5 opens
''' CHANGEMENT_DE_DIRECTION and Button6 opens SORTIE_D_UN_RESERVOIR.
''' </summary>
Public Class CL
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ELARGISSEMENT_BRUSQUE.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ELARGISSEMENT_GRADUEL.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ENTREE_D_UN_RESERVOIR.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        CONTRACTION_BRUSQUE.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        SORTIE_D_UN_RESERVOIR.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        CHANGEMENT_DE_DIRECTION.Show()
    End Sub
End Class
