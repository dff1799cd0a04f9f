''' <summary>
''' Computes Q = 2.031·L·(H + 0.0011)^1.5 from the L and H boxes, refusing H at or below 0.05.
''' </summary>
Public Class REHBOCK
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Commas become dots because Val only reads a dot as the decimal separator.
        If (Val(H.Text.Replace(",", ".")) > 0.05) Then
            Q.Text = 2.031 * Val(L.Text.Replace(",", ".")) * Math.Pow(Val(H.Text.Replace(",", ".")) + 0.0011, 1.5)
        Else
            MsgBox("Il faut que H>0.05 m ")
        End If
    End Sub
End Class
