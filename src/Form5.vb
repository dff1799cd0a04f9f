''' <summary>
''' Connection menu: its two buttons show the access request form and the forgotten-password form.
''' </summary>
Public Class Form5
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form4.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MOTPASSOUBLI.Show()
    End Sub
End Class
