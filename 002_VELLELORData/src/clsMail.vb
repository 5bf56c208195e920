Imports System.Data.SqlClient
Imports System.Web.Mail.SmtpMail


Public Class clsMail

    Dim obj As System.Web.Mail.SmtpMail
    Dim Attachment As System.Web.Mail.MailAttachment
    Dim Mailmsg As System.Web.Mail.MailMessage


    Public Sub New()
        ' Only the message is created here; the SmtpMail and attachment fields stay Nothing after
        ' construction.
        Mailmsg = New System.Web.Mail.MailMessage()
    End Sub

End Class
