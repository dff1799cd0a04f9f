Imports System.Net.Mail

Public Class MOTPASSOUBLI

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            'The message to send
            Dim Message As New MailMessage

            'SMTP Declaration
            Using SMTP As New Net.Mail.SmtpClient

                ' Setting this to False also clears Credentials, so it must come before the
                ' credentials are assigned.
                SMTP.UseDefaultCredentials = False

                SMTP.Credentials = New Net.NetworkCredential("support@mail.example", ConfigurationManager.AppSettings("SupportMailPassword"))
                ' SmtpClient only speaks STARTTLS, so 587 works with EnableSsl but 465 would not.
                SMTP.Port = 587 'TLS = 587 'SSL = 465
                SMTP.EnableSsl = True

                Message.From = New MailAddress("support@mail.example")
                Message.To.Add("support@mail.example")
                Message.Subject = "Demande de mot de passe" 'this text goes in Subject

                ' The typed address is not checked, so an empty box still sends a request.
                Message.Body = "Hello " & TextBox1.Text & vbNewLine & " a envoyé un message pour demander son mot de passe et son nom d'utilisateur " 'BODY

                'Sends the message
                SMTP.Send(Message)
                MsgBox(" Merci de verifier votre boite email nous avons déjà vous envoyé votre mot de passse et votre nom d'utilisateur   pour accéder à votre compte facilement")

                ' Hidden, not closed, so the typed address is still there if the form is shown again.
                Me.Hide()    'Hides the form
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

    End Sub

End Class
