Imports System.Math
Public Class ELARGISSEMENT_GRADUEL


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Sin reads TETTA in radians; A1=1, A2=2, TETTA=0.5 gives K ≈ 0.12.
        K.Text = ((1 - Val(A1.Text) / Val(A2.Text)) ^ 2) * Sin(Val(TETTA.Text))
        ' Head loss is K times V²/(2g).
        PS.Text = ((1 - Val(A1.Text) / Val(A2.Text)) ^ 2) * Sin(Val(TETTA.Text)) * (Val(V.Text) ^ 2) / (2 * Val(G.Text))

    End Sub

    Private Sub V_TextChanged(sender As Object, e As EventArgs) Handles V.TextChanged

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub
End Class
