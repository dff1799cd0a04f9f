' Collects a visitor's contact details in text boxes and either saves them or mails them. Button1
' writes one row to the INFO table with a parameterized insert, then closes the form. Button2 and
' Button3 each build the same message from every box and send it over authenticated SMTP to a
' fixed mailbox. They close the form only when the send succeeds and otherwise show the exception
' text. Saving sends nothing and mailing saves nothing.
Imports System.Net
Imports System.Net.Mail
Imports System.Data.SqlClient

Public Class Form4
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click, Label10.Click, Label12.Click
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The Using block disposes the connection even when Open or ExecuteNonQuery throws.
        ' Nothing is caught here, so a failure skips the close and the success message, and the
        ' form stays open.
        Using BDConnexion As SqlConnection = New SqlConnection("Data source=sqlserver.example\SQLEXPRESS;Database=SBA;Integrated Security=True")
            Dim Commande As SqlCommand = New SqlCommand()
            BDConnexion.Open()
            ' Values go in as named parameters, so quotes or SQL syntax typed into a box are
            ' stored as plain text and cannot change the statement.
            Commande.CommandText = "insert into INFO (NOM,PRENOM,EMAIL,TELEPHONE,PROFESSION,PAYS,VILLE,USERNAME,PASSWORD,MESSAGE)VALUES(@NOM,@PRENOM,@EMAIL,@TELEPHONE,@PROFESSION,@PAYS,@VILLE,@USERNAME,@PASSWORD,@MESSAGE)"
            ' Each value is the control's Text as typed, so an empty box stores an empty string
            ' rather than NULL.
            Commande.Parameters.AddWithValue("@NOM", NOM.Text)
            Commande.Parameters.AddWithValue("@PRENOM", PRENOM.Text)
            Commande.Parameters.AddWithValue("@EMAIL", EMAIL.Text)
            Commande.Parameters.AddWithValue("@TELEPHONE", TELEPHONE.Text)
            Commande.Parameters.AddWithValue("@PROFESSION", PROFESSION.Text)
            Commande.Parameters.AddWithValue("@PAYS", PAYS.Text)
            Commande.Parameters.AddWithValue("@VILLE", VILLE.Text)
            ' The USERNAME and PASSWORD columns take the "Société" and "Poste" boxes. OBJET is not
            ' stored.
            Commande.Parameters.AddWithValue("@USERNAME", SOCIETE.Text)
            Commande.Parameters.AddWithValue("@PASSWORD", POSTE.Text)
            Commande.Parameters.AddWithValue("@MESSAGE", MESSAGE.Text)
            Commande.Connection = BDConnexion
            Commande.ExecuteNonQuery()
            BDConnexion.Close()
        End Using
        ' The confirmation box is shown only after Close has been called on the form.
        Me.Close()
        MsgBox("Ajouté avec Succès")
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        Try
            ' Both the message and the client are disposed at End Using, including when Send
            ' throws into the Catch below.
            Using mail As New MailMessage(), Smtpserver As New SmtpClient()
                mail.From = New MailAddress("contact@support.example")
                mail.To.Add("contact@support.example")
                mail.Subject = "Demande d'accés à l'Application HydrEau"
                ' The body opens with the visitor's address, which appears again under "Email".
                mail.Body = EMAIL.Text & vbNewLine & "Send you the following informations " & vbNewLine & "Object: " & OBJET.Text & vbNewLine & "Téléphone " & TELEPHONE.Text & vbNewLine & "Email : " & EMAIL.Text & vbNewLine & "Profession" & PROFESSION.Text & vbNewLine & "Prénom" & PRENOM.Text & vbNewLine & "Nom :" & NOM.Text & vbNewLine & "Pays" & PAYS.Text & vbNewLine & "Ville" & VILLE.Text & vbNewLine & "Société" & SOCIETE.Text & vbNewLine & "Poste : " & POSTE.Text & vbNewLine & "Message :" & MESSAGE.Text
                ' SmtpClient with EnableSsl uses STARTTLS on port 587.
                Smtpserver.Port = 587
                ' AppSettings returns Nothing when the ContactMailPassword key is absent, which
                ' leaves the credential without a password.
                Smtpserver.Credentials = New System.Net.NetworkCredential("contact@support.example", ConfigurationManager.AppSettings("ContactMailPassword"))
                Smtpserver.EnableSsl = True
                Smtpserver.Send(mail)
                ' This line is reached only after Send returns without error.
                MsgBox("Votre message a été envoyé par succès on va vous répondre le plus top possible par notre adresse email contact@support.example  merci de verrifier votre boite email ou spam")
                Me.Close()
            End Using

        Catch ex As Exception
            ' Any failure, such as a connection or authentication error, is shown as its message
            ' and leaves the form open for another try.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This handler uses the same recipient, subject, body and SMTP settings as Button2's handler.
    ''' Only its success text differs, and that text leaves out the reply address.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Using mail As New MailMessage(), Smtpserver As New SmtpClient()
                mail.From = New MailAddress("contact@support.example")
                mail.To.Add("contact@support.example")
                mail.Subject = "Demande d'accés à l'Application HydrEau"
                mail.Body = EMAIL.Text & vbNewLine & "Send you the following informations " & vbNewLine & "Object: " & OBJET.Text & vbNewLine & "Téléphone " & TELEPHONE.Text & vbNewLine & "Email : " & EMAIL.Text & vbNewLine & "Profession" & PROFESSION.Text & vbNewLine & "Prénom" & PRENOM.Text & vbNewLine & "Nom :" & NOM.Text & vbNewLine & "Pays" & PAYS.Text & vbNewLine & "Ville" & VILLE.Text & vbNewLine & "Société" & SOCIETE.Text & vbNewLine & "Poste : " & POSTE.Text & vbNewLine & "Message :" & MESSAGE.Text
                Smtpserver.Port = 587
                Smtpserver.Credentials = New System.Net.NetworkCredential("contact@support.example", ConfigurationManager.AppSettings("ContactMailPassword"))
                Smtpserver.EnableSsl = True
                Smtpserver.Send(mail)
                MsgBox("Votre message a été envoyé par succès on va vous répondre le plus top possible merci de verrifié votre boite email")
                Me.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub POSTE_TextChanged(sender As Object, e As EventArgs) Handles POSTE.TextChanged

    End Sub
End Class
