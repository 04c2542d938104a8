Imports System.Configuration
Imports System.Net
Imports System.Net.Mail

''' <summary>
''' Sends the program's e-mails (reports, invoices, receipts and statements as PDF attachments) through
''' the SMTP server named in the settings "SMTP Server", "SMTP Port", "SMTP User", "SMTP Password" and
''' "Email From".
''' </summary>
Public Module C_Send_Email
    ''' <summary>
    ''' Sends one message to toAddress, with the file at attachmentPath attached when a path is given.
    ''' Failures (bad address, missing attachment, server refused or unreachable) are thrown to the
    ''' caller, whose send loop shows it and goes on. Credentials are sent only when "SMTP User" is set.
    ''' </summary>
    Public Sub Fn_Send_Email(ByVal subject As String, ByVal body As String, ByVal attachmentPath As String, ByVal toAddress As String)
        Using message As New MailMessage(ConfigurationManager.AppSettings.Get("Email From"), toAddress.Trim)
            message.Subject = subject
            message.Body = body
            If Not String.IsNullOrEmpty(attachmentPath) Then
                message.Attachments.Add(New Attachment(attachmentPath))
            End If

            Using client As New SmtpClient(ConfigurationManager.AppSettings.Get("SMTP Server"), CInt(ConfigurationManager.AppSettings.Get("SMTP Port")))
                Dim user As String = ConfigurationManager.AppSettings.Get("SMTP User")
                If Not String.IsNullOrEmpty(user) Then
                    client.Credentials = New NetworkCredential(user, ConfigurationManager.AppSettings.Get("SMTP Password"))
                End If
                client.Send(message)
            End Using
        End Using
    End Sub
End Module
