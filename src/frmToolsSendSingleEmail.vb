Imports System.Net.Mail

Public Class frmToolsSendSingleEmail

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmail.Click
        ' Nothing is built or sent unless the mail settings pass the check.
        If CheckEmailSettings() = False Then Exit Sub

        Try
            Dim EmailAddress As String = GetStringSetting("SettingsMain", "EmailAddress")
            Dim EmailPassword As String = GetStringSetting("SettingsMain", "EmailPassword")
            Dim SMTPHost As String = GetStringSetting("SettingsMain", "SMTPHost")


            Dim mm As New MailMessage
            Dim smtp As New SmtpClient(SMTPHost)

            Dim nc As New System.Net.NetworkCredential(EmailAddress, EmailPassword)

            ' This must come before Credentials: setting UseDefaultCredentials replaces
            ' Credentials, so doing it afterwards would drop the login.
            smtp.UseDefaultCredentials = False
            smtp.Credentials = nc

            ' A blank or malformed address throws here, and the Catch below shows it, so nothing
            ' is sent.
            mm.To.Add(New MailAddress(txtEmailAddress.Text)) 'Add the recipient.
            mm.From = New MailAddress(EmailAddress) 'Specify the sender. 

            'Set the rest of the mail message values - subject and 
            'textbody
            mm.Subject = txtSubject.Text
            mm.Body = txtMessage.Text

            mm.IsBodyHtml = False

            'Send the mail message through the smtp server.
            smtp.Host = SMTPHost

            smtp.Send(mm)
            smtp.Dispose()
            mm.Dispose()

        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub frmToolsSendSingleEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadData()
    End Sub

    Private Sub ReadData()

        ' The recipient is read from frmCustomersMod's default instance as it stands when this
        ' window loads.
        txtEmailAddress.Text = frmCustomersMod.txtEmail.Text

    End Sub

End Class
