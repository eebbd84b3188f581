' Stand-in for the mail server "Mailer" that the SI number screen sends through: a small SMTP
' server on 127.0.0.1:587 with STARTTLS and AUTH LOGIN/PLAIN that accepts any credentials and
' writes each message it receives to a file in the mail folder.
' Usage: mono SmtpStub.exe <certificate.pfx> <password> <mail folder>
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

''' <summary>
''' Serves each connection on a background thread, answering each line by its upper-cased first
''' word; STARTTLS swaps the reader and writer onto the TLS stream, MAIL clears the RCPT recipients,
''' and DATA saves them as an X-Recipients line above the message.
''' </summary>
Module SmtpStub
    Private certificate As X509Certificate2
    Private mailFolder As String

    Sub Main(ByVal args() As String)
        certificate = New X509Certificate2(args(0), args(1))
        mailFolder = args(2)
        Directory.CreateDirectory(mailFolder)
        Dim listener As New TcpListener(IPAddress.Loopback, 587)
        listener.Start()
        Console.WriteLine("SMTP stand-in on 127.0.0.1:587, mail to " & mailFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using client
                Dim stream As Stream = client.GetStream()
                Dim reader As New StreamReader(stream)
                Dim writer As New StreamWriter(stream) With {.NewLine = vbCrLf, .AutoFlush = True}
                Dim secure As Boolean = False
                Dim recipients As New List(Of String)
                writer.WriteLine("220 Mailer SMTP stand-in")
                Do
                    Dim line As String = reader.ReadLine()
                    If line Is Nothing Then Exit Do
                    Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                    Select Case verb
                        Case "EHLO", "HELO"
                            writer.WriteLine("250-Mailer")
                            If Not secure Then writer.WriteLine("250-STARTTLS")
                            writer.WriteLine("250 AUTH LOGIN PLAIN")
                        Case "STARTTLS"
                            writer.WriteLine("220 Ready to start TLS")
                            Dim ssl As New SslStream(client.GetStream(), False)
                            ssl.AuthenticateAsServer(certificate, False, SslProtocols.Tls Or SslProtocols.Tls12, False)
                            reader = New StreamReader(ssl)
                            writer = New StreamWriter(ssl) With {.NewLine = vbCrLf, .AutoFlush = True}
                            secure = True
                        Case "AUTH"
                            Dim parts() As String = line.Split(" "c)
                            If parts(1).ToUpperInvariant() = "LOGIN" Then
                                writer.WriteLine("334 VXNlcm5hbWU6")
                                reader.ReadLine()
                                writer.WriteLine("334 UGFzc3dvcmQ6")
                                reader.ReadLine()
                            ElseIf parts.Length < 3 Then
                                writer.WriteLine("334 ")
                                reader.ReadLine()
                            End If
                            writer.WriteLine("235 Authentication successful")
                        Case "MAIL"
                            recipients.Clear()
                            writer.WriteLine("250 OK")
                        Case "RCPT"
                            recipients.Add(line.Substring(line.IndexOf(":"c) + 1).Trim())
                            writer.WriteLine("250 OK")
                        ' Unlike a standard SMTP server, which refuses DATA until MAIL and RCPT
                        ' succeed, this stub accepts DATA at any time and then writes an empty
                        ' X-Recipients line.
                        Case "DATA"
                            writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                            Dim message As New Text.StringBuilder()
                            Do
                                Dim dataLine As String = reader.ReadLine()
                                If dataLine Is Nothing OrElse dataLine = "." Then Exit Do
                                If dataLine.StartsWith("..") Then dataLine = dataLine.Substring(1)
                                message.AppendLine(dataLine)
                            Loop
                            Dim name As String = DateTime.Now.ToString("yyyyMMddHHmmssfff") & "-" & Guid.NewGuid().ToString("N") & ".eml"
                            File.WriteAllText(Path.Combine(mailFolder, name), "X-Recipients: " & String.Join(", ", recipients) & vbCrLf & message.ToString())
                            writer.WriteLine("250 OK queued")
                        Case "QUIT"
                            writer.WriteLine("221 Bye")
                            Exit Do
                        Case "RSET", "NOOP"
                            writer.WriteLine("250 OK")
                        Case Else
                            writer.WriteLine("502 Command not implemented")
                    End Select
                Loop
            End Using
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub
End Module
