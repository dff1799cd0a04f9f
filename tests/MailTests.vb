Imports System.Text.RegularExpressions

''' <summary>The access and password requests, sent to the SMTP stand-in that stubs/up starts.</summary>
Public Class MailTests
    ''' <summary>
    ''' Four levels up from the test output folder, the stubs folder holds the up script and the run
    ''' folder with the pid file and mail.
    ''' </summary>
    Private Shared ReadOnly Stubs As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
    Private Shared ReadOnly Fields As String() = {"NOM=Dupont", "PRENOM=Jeanne", "EMAIL=jeanne@bureau.example", "TELEPHONE=0102030405",
        "PROFESSION=Hydraulicienne", "PAYS=France", "VILLE=Lyon", "SOCIETE=Bureau Eau", "POSTE=Cheffe de projet", "OBJET=Accès", "MESSAGE=Bonjour"}

    ''' <summary>Runs the click and returns its message and the one mail that reached the stand-in.</summary>
    Private Shared Function Send(click As Action) As (Message As String, Mail As String)
        Dim folder = IO.Path.Combine(Stubs, "run/mail/new")
        ' Listing the folder before and after the click isolates the mail this click produced,
        ' even when earlier tests left files.
        Dim before = IO.Directory.GetFiles(folder)
        Dim message = Dialog(click)
        Dim received = IO.Directory.GetFiles(folder).Except(before).ToArray()
        ' Exactly one new file is required; the dialog text is included to tell why when sending
        ' failed.
        Assert.True(received.Length = 1, "Expected one mail, found " & received.Length & "; the form said: " & message)
        Dim file = received(0)
        Return (message, ReadMail(file))
    End Function

    ''' <summary>The subject and body of a stored mail, decoded from their MIME encodings.</summary>
    Private Shared Function ReadMail(file As String) As String
        ' Splitting at the first blank line, with a count of 2, keeps any blank lines inside the
        ' body.
        Dim parts = IO.File.ReadAllText(file).Split({vbCrLf & vbCrLf}, 2, StringSplitOptions.None)
        ' Folded header lines are joined first so a long encoded Subject is read whole.
        Dim head = Regex.Replace(parts(0), "\r\n[ \t]+", " ")
        Dim subject = Regex.Match(head, "^Subject: (.*)$", RegexOptions.Multiline).Groups(1).Value.Trim()
        ' Whitespace between adjacent encoded words is not part of the text, so it is removed
        ' before each word is decoded.
        subject = Regex.Replace(subject, "\?=\s+=\?", "?==?")
        ' B words are base64 and Q words quoted-printable with underscores standing for spaces;
        ' both hold UTF-8.
        subject = Regex.Replace(subject, "=\?utf-8\?([BQ])\?(.*?)\?=",
            Function(word) If(word.Groups(1).Value.ToUpper() = "B",
                Text.Encoding.UTF8.GetString(Convert.FromBase64String(word.Groups(2).Value)),
                QuotedPrintable(word.Groups(2).Value.Replace("_", " "))), RegexOptions.IgnoreCase)
        Dim body = parts(1)
        If head.Contains("Content-Transfer-Encoding: base64") Then body = Text.Encoding.UTF8.GetString(Convert.FromBase64String(body))
        ' Soft line breaks, an equals sign ending a line, are removed before the escapes are
        ' decoded.
        If head.Contains("Content-Transfer-Encoding: quoted-printable") Then body = QuotedPrintable(body.Replace("=" & vbCrLf, ""))
        ' The subject ends with a bare line feed, unlike the body's own CRLFs, so assertions can
        ' tell the two apart.
        Return subject & vbLf & body
    End Function

    Private Shared Function QuotedPrintable(encoded As String) As String
        Dim bytes As New List(Of Byte)
        Dim i = 0
        While i < encoded.Length
            If encoded(i) = "="c Then
                ' Each =XX escape is one byte in hex; bytes are gathered before decoding so a
                ' character split across escapes, such as =C3=A9 for é, comes out whole.
                bytes.Add(Convert.ToByte(encoded.Substring(i + 1, 2), 16))
                i += 3
            Else
                bytes.AddRange(Text.Encoding.UTF8.GetBytes(encoded(i)))
                i += 1
            End If
        End While
        Return Text.Encoding.UTF8.GetString(bytes.ToArray())
    End Function

    Private Shared Function OpenRequest() As HydrEau.Form4
        ' The request form is reached the way a user does: sign-in window, then the connection
        ' menu, then its first button.
        Dim connection = Opens(DefaultForms.LoginForm1, "Button2", GetType(HydrEau.Form5))
        Dim request = CType(Opens(connection, "Button1", GetType(HydrEau.Form4)), HydrEau.Form4)
        Fill(request, Fields)
        Return request
    End Function

    Private Shared Sub AssertAccessRequest(mail As String)
        Assert.StartsWith("Demande d'accés à l'Application HydrEau" & vbLf, mail)
        ' Fragments are matched exactly as the mail lays them out, including the label with no
        ' separator before its value.
        For Each expected In {"Nom :Dupont", "Email : jeanne@bureau.example", "Object: Accès", "Message :Bonjour", "PrénomJeanne", "Poste : Cheffe de projet"}
            Assert.Contains(expected, mail)
        Next
    End Sub

    <Fact>
    Public Sub MessageButtonSendsTheAccessRequest()
        Dim request = OpenRequest()
        Dim sent = Send(Sub() request.Button2.PerformClick())
        Assert.StartsWith("Votre message a été envoyé par succès", sent.Message)
        AssertAccessRequest(sent.Mail)
        ' A successful send also closes and disposes the request form.
        Assert.True(request.IsDisposed)
    End Sub

    <Fact>
    Public Sub RequestButtonSendsTheAccessRequest()
        Dim request = OpenRequest()
        Dim sent = Send(Sub() request.Button3.PerformClick())
        Assert.Equal("Votre message a été envoyé par succès on va vous répondre le plus top possible merci de verrifié votre boite email", sent.Message)
        AssertAccessRequest(sent.Mail)
    End Sub

    <Fact>
    Public Sub ForgottenPasswordSendsTheTypedAddress()
        Dim connection = Opens(DefaultForms.LoginForm1, "Button2", GetType(HydrEau.Form5))
        Dim forgotten = CType(Opens(connection, "Button2", GetType(HydrEau.MOTPASSOUBLI)), HydrEau.MOTPASSOUBLI)
        forgotten.TextBox1.Text = "jeanne@bureau.example"
        Dim sent = Send(Sub() forgotten.Button1.PerformClick())
        Assert.StartsWith(" Merci de verifier votre boite email", sent.Message)
        ' ReadMail's LF ends the subject, while the CRLF after the address belongs to the body
        ' itself.
        Assert.StartsWith("Demande de mot de passe" & vbLf & "Hello jeanne@bureau.example" & vbCrLf & " a envoyé un message", sent.Mail)
        Assert.False(forgotten.Visible)
    End Sub

    <Fact>
    Public Sub WithTheStandInDownTheErrorIsShownAndTheRequestStaysOpen()
        Dim pid = CInt(IO.File.ReadAllText(IO.Path.Combine(Stubs, "run/smtp.pid")))
        Dim standIn = Process.GetProcessById(pid)
        ' Waiting for exit makes sure the port no longer answers before the request is sent.
        standIn.Kill()
        standIn.WaitForExit()
        Try
            Dim request = OpenRequest()
            Dim message = Dialog(Sub() request.Button3.PerformClick())
            Assert.False(String.IsNullOrEmpty(message))
            Assert.DoesNotContain("succès", message)
            Assert.True(request.Visible)
            Assert.Equal("Dupont", request.NOM.Text)
        Finally
            Process.Start("bash", IO.Path.Combine(Stubs, "up")).WaitForExit()
        End Try
    End Sub
End Class
