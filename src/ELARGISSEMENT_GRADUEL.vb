' Computes a coefficient from the ratio A1/A2 and an angle, then multiplies it by V squared over
' twice G when Button1 is clicked.
Imports System.Math
Public Class ELARGISSEMENT_GRADUEL


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Val only reads dots as decimal separators, so commas are replaced first, and Sin takes
        ' TETTA in radians.
        K.Text = ((1 - Val(A1.Text.Replace(",", ".")) / Val(A2.Text.Replace(",", "."))) ^ 2) * Sin(Val(TETTA.Text.Replace(",", ".")))
        ' Recomputes the K expression rather than reading K.Text; for example, K=0.25, V=2 and
        ' G=10 give 0.25*4/20=0.05.
        PS.Text = ((1 - Val(A1.Text.Replace(",", ".")) / Val(A2.Text.Replace(",", "."))) ^ 2) * Sin(Val(TETTA.Text.Replace(",", "."))) * (Val(V.Text.Replace(",", ".")) ^ 2) / (2 * Val(G.Text.Replace(",", ".")))

    End Sub

    Private Sub V_TextChanged(sender As Object, e As EventArgs) Handles V.TextChanged

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub
End Class
