' Sends one email over SMTP using the form's text boxes when Button1 is clicked. Button2 just
' closes the form.
Imports System.Net.Mail
Imports System.Net

Namespace AIS
Public Class Email_Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            ' The Using blocks dispose the client and the message even when sending fails.
            Using client As New SmtpClient
            Dim email As MailMessage

            client.Credentials = New NetworkCredential("sender@mail.example", "YOUR_SMTP_PASSWORD")

            client.Port = 587
            client.Host = "smtp.gmail.com"
            ' On port 587, EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
            client.EnableSsl = True

            email = New MailMessage
            Using email

            email.From = New MailAddress("sender@mail.example")

            'Here we have three types TO,CC,BCC

            email.To.Add(Text_To.Text)
            ' Blank CC or Bcc boxes are skipped, because adding an empty address throws. The To
            ' box is added unconditionally, so leaving it blank goes to the Catch.
            If Trim(Text_CC.Text) <> "" Then
                email.CC.Add(Text_CC.Text)
            End If
            If Trim(Text_Bcc.Text) <> "" Then
                email.Bcc.Add(Text_Bcc.Text)
            End If

            email.Subject = Text_Subject.Text
            email.Body = Text_Body.Text

            client.Send(email)
            MsgBox("mail send")
            End Using
            End Using

        Catch ex As Exception
            ' Any failure shows the full exception text and then closes the form, which discards
            ' what was typed.
            MsgBox(ex.ToString)
            Me.Close()
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
End Namespace
