Imports System.Reflection

''' <summary>Form2's calculation note, saved by "Note de calcul" and printed by Form3 on the PDF printer stand-in.</summary>
Public Class PrintTests
    Private Shared ReadOnly NoteLines As String() = {"La pompe se trouve Sous le Réservoir", "Hauteur de refoulement en m est : 10m",
        "Hauteur d'aspiration en m est : 3m", "Perte de charge en m est : 2m", "Pression de refoulement en m est : 5m", "HMT de la pompe en m est : 14m"}

    Private Shared Function ComputedPumpHead() As HydrEau.Form2
        Return CType(Compute(DefaultForms.Form2, "Button1", "ComboBox1=Sous le Réservoir", "HR=10", "HA=3", "PR=2", "PRR=5"), HydrEau.Form2)
    End Function

    <Fact>
    Public Sub PrintWritesTheNoteToThePrinter()
        Dim pump = ComputedPumpHead()
        Dim preview = CType(Opens(pump, "Button3", GetType(HydrEau.Form3)), HydrEau.Form3)
        Dim folder = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        IO.Directory.CreateDirectory(folder)
        ' The window draws its preview before the user clicks.
        For wait = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        Dim clicked = Date.UtcNow.AddSeconds(-1)
        preview.Button1.PerformClick()
        ' cups-pdf names the file after the job's title, so a later print of the same note replaces it.
        Dim printed As String = Nothing
        For attempt = 1 To 100
            printed = IO.Directory.GetFiles(folder, "*.pdf").FirstOrDefault(Function(pdf) IO.File.GetLastWriteTimeUtc(pdf) > clicked)
            If printed IsNot Nothing Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotNull(printed)
        Threading.Thread.Sleep(500)
        Dim pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & printed & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = pdftotext.StandardOutput.ReadToEnd()
        pdftotext.WaitForExit()
        For Each line In NoteLines
            Assert.Contains(line, text)
        Next
    End Sub

    <Fact>
    Public Sub NoteDeCalculWritesTheNoteToTheChosenFile()
        Dim pump = ComputedPumpHead()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "note-" & Guid.NewGuid().ToString("N") & ".txt")
        ' Mono draws its own save dialog: the path goes into its file name box, then its Save button.
        Dim saveAs =
            Sub(dialog As Form)
                Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(pump.SaveFileDialog1)
                CType(field("fileNameComboBox"), ComboBox).Text = file
                CType(field("openSaveButton"), Button).PerformClick()
            End Sub
        Dialog(Sub() pump.Button2.PerformClick(), saveAs)
        Assert.Equal(NoteLines, IO.File.ReadAllLines(file).Where(Function(line) line.Trim() <> ""))
        IO.File.Delete(file)
    End Sub
End Class
