Public Class Form3
    ' The page holds the lines of Form2's "Note de calcul", read from Form2's default instance
    ' each time the preview or the printer asks for it.
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Note As String = "La pompe se trouve " + Form2.ComboBox1.Text + ControlChars.NewLine + ControlChars.NewLine +
            "Hauteur de refoulement en m est : " + Form2.HR.Text + "m" + ControlChars.NewLine + ControlChars.NewLine +
            "Hauteur d'aspiration en m est : " + Form2.HA.Text + "m" + ControlChars.NewLine + ControlChars.NewLine +
            "Perte de charge en m est : " + Form2.PR.Text + "m" + ControlChars.NewLine + ControlChars.NewLine +
            "Pression de refoulement en m est : " + Form2.PRR.Text + "m" + ControlChars.NewLine + ControlChars.NewLine +
            "HMT de la pompe en m est : " + Form2.HMT.Text + "m"
        e.Graphics.DrawString(Note, Me.Font, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Under Mono the preview leaves its own controller on the document once it has drawn the
        ' page, so the printer's is set again before printing.
        PrintDocument1.PrintController = New Printing.StandardPrintController()
        PrintDocument1.Print()
    End Sub
End Class
