''' <summary>
''' Computes a pump's total manometric head (HMT) from four text-box values, subtracting or adding
''' the suction height according to the pump position picked in ComboBox1, and saves inputs and
''' result to a text file. Saving writes HMT.Text as it stands, so Button1 must run first for the
''' file to hold a current result.
''' </summary>
Public Class Form2
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox1.Text = "Sous le Réservoir" Then
            ' A decimal comma is read as a dot, and Val reads a leading number, so empty or
            ' text boxes count as 0. Below the reservoir suction is subtracted: 10 - 3 + 2 + 5 = 14 m.
            HMT.Text = Val(HR.Text.Replace(",", ".")) - Val(HA.Text.Replace(",", ".")) + Val(PR.Text.Replace(",", ".")) + Val(PRR.Text.Replace(",", "."))

        Else
            ' Above the reservoir all four terms add: 10 + 3 + 2 + 5 = 20 m; any other combo text
            ' leaves HMT unchanged.
            If ComboBox1.Text = "Sur le Réservoir" Then
                HMT.Text = Val(HR.Text.Replace(",", ".")) + Val(HA.Text.Replace(",", ".")) + Val(PR.Text.Replace(",", ".")) + Val(PRR.Text.Replace(",", "."))
            End If

        End If
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        SaveFileDialog1.Filter = "Textfiles|*.txt"
        SaveFileDialog1.FileName = ""
        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            ' An existing file is overwritten; Dispose flushes and closes it.
            Dim NoteCalcule As New System.IO.StreamWriter(SaveFileDialog1.FileName)
            ' WriteLine appends its own break after ControlChars.NewLine, so entries are separated
            ' by blank lines.
            NoteCalcule.WriteLine("La pompe se trouve " + ComboBox1.Text + ControlChars.NewLine)
            NoteCalcule.WriteLine("Hauteur de refoulement en m est : " + HR.Text + "m" + ControlChars.NewLine)
            NoteCalcule.WriteLine("Hauteur d'aspiration en m est : " + HA.Text + "m" + ControlChars.NewLine)
            NoteCalcule.WriteLine("Perte de charge en m est : " + PR.Text + "m" + ControlChars.NewLine)
            NoteCalcule.WriteLine("Pression de refoulement en m est : " + PRR.Text + "m" + ControlChars.NewLine)
            NoteCalcule.WriteLine("HMT de la pompe en m est : " + HMT.Text + "m" + ControlChars.NewLine)
            NoteCalcule.Dispose()
        End If
    End Sub

    Private Sub PRR_TextChanged(sender As Object, e As EventArgs) Handles PRR.TextChanged

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form3.Show()
    End Sub
End Class
