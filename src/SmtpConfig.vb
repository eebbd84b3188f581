' Sends mail with username and password credentials through the SMTP host, port and SSL setting
' given to the constructor. SendMail builds a fresh message and client on each call and reports
' the outcome as a Boolean instead of throwing.
Imports System.Net.Mail

Public Class SmtpConfig
    Dim strUserName As String
    Dim strPassword As String
    Dim strSMTP As String
    Dim strFromAddress As String = String.Empty
    Dim intPort As Integer
    Dim blnEnableSSL As Boolean = True

    Sub New(ByVal UserName As String, ByVal Password As String, Optional ByVal SMTP As String = "smtp.gmail.com", Optional ByVal Port As Integer = 587, Optional ByVal EnableSSL As Boolean = True)
        strUserName = UserName
        strPassword = Password
        strSMTP = SMTP
        intPort = Port
        blnEnableSSL = EnableSSL
    End Sub

    ''' <summary>
    ''' Sends the message to every recipient; True when it was sent, False on any failure.
    ''' </summary>
    Public Function SendMail(ByVal recipients() As String, ByVal subject As String, ByVal body As String, ByVal attachments() As String) As Boolean
        Try
            ' Disposing the message also releases the attachments' open files once sending
            ' finishes or fails.
            Using message As New MailMessage()
                ' The user name doubles as the sender address, so it must parse as a mail address.
                ' If it does not, MailAddress throws and the call returns False.
                message.From = New MailAddress(strUserName)
                For Each recipient As String In recipients
                    message.To.Add(recipient)
                Next
                message.Subject = subject
                message.Body = body
                ' A Nothing attachments array means no attachments. A Nothing recipients array, by
                ' contrast, throws in the loop above and yields False.
                If attachments IsNot Nothing Then
                    For Each attachment As String In attachments
                        message.Attachments.Add(New Attachment(attachment))
                    Next
                End If
                Using client As New SmtpClient(strSMTP, intPort)
                    client.EnableSsl = blnEnableSSL
                    client.Credentials = New System.Net.NetworkCredential(strUserName, strPassword)
                    client.Send(message)
                End Using
            End Using
            Return True
        Catch ex As Exception
            ' Failures reach only the console, so the caller sees just False.
            Console.WriteLine(ex.Message)
            Return False
        End Try
    End Function

End Class
