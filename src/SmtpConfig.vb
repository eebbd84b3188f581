Imports System.Net.Mail

Public Class SmtpConfig
    Dim strUserName As String
    Dim strPassword As String
    Dim strSMTP As String
    Dim strFromAddress As String = String.Empty
    Dim intPort As Integer
    Dim blnEnableSSL As Boolean = True

    ''' <summary>
    ''' Without the optional arguments this uses port 587 with SSL on. strFromAddress is never set
    ''' here and stays empty.
    ''' </summary>
    Sub New(ByVal UserName As String, ByVal Password As String, Optional ByVal SMTP As String = "smtp.gmail.com", Optional ByVal Port As Integer = 587, Optional ByVal EnableSSL As Boolean = True)
        strUserName = UserName
        strPassword = Password
        strSMTP = SMTP
        intPort = Port
        blnEnableSSL = EnableSSL
    End Sub

End Class
