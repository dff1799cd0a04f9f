Public Class Form3
    ' The page holds the lines of Form2's "Note de calcul", read from Form2's default instance
    ' each time the preview or the printer asks for it.
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Note As String = String.Join(ControlChars.NewLine + ControlChars.NewLine, Form2.NoteDeCalcul())
        e.Graphics.DrawString(Note, Me.Font, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Under Mono the preview leaves its own controller on the document once it has drawn the
        ' page, so the printer's is set again before printing.
        PrintDocument1.PrintController = New Printing.StandardPrintController()
        PrintDocument1.Print()
    End Sub
End Class
