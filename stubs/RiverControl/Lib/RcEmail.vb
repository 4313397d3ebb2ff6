' Stand-in for RcEmail of the maker's RiverControl library (not served anywhere), written from its
' callers in src/: real SMTP through System.Net.Mail to the server the caller names, and the HTML
' frame the test mail is sent in.
Imports System.Net
Imports System.Net.Mail
Imports System.Text

Namespace RiverControl
    Public Module RcEmail

        ''' <summary>
        ''' Sends one HTML mail through the SMTP server given. Answers "" when the server took it,
        ''' else the error text.
        ''' </summary>
        Public Function fnSendMail(strServer As String, intPort As Integer, strUserId As String, strPassword As String,
                                   strTo As String, strFrom As String, strSubject As String, strBody As String,
                                   strAttachFile As String, strFromName As String, strToName As String, strBcc As String,
                                   Optional blnSslTF As Boolean = False) As String
            Try
                Using msg As New MailMessage()
                    msg.From = New MailAddress(strFrom, If(strFromName, ""), Encoding.UTF8)
                    msg.To.Add(New MailAddress(strTo, If(strToName, ""), Encoding.UTF8))
                    If Not String.IsNullOrEmpty(strBcc) Then msg.Bcc.Add(strBcc)
                    msg.Subject = If(strSubject, "")
                    msg.SubjectEncoding = Encoding.UTF8
                    msg.Body = If(strBody, "")
                    msg.BodyEncoding = Encoding.UTF8
                    msg.IsBodyHtml = True
                    If Not String.IsNullOrEmpty(strAttachFile) Then
                        For Each strFile As String In strAttachFile.Split({"|"c, ";"c}, StringSplitOptions.RemoveEmptyEntries)
                            msg.Attachments.Add(New Attachment(strFile.Trim))
                        Next
                    End If
                    Using smtp As New SmtpClient(strServer, intPort)
                        smtp.EnableSsl = blnSslTF
                        smtp.DeliveryMethod = SmtpDeliveryMethod.Network
                        smtp.Timeout = 30000
                        If Not String.IsNullOrEmpty(strUserId) Then smtp.Credentials = New NetworkCredential(strUserId, strPassword)
                        smtp.Send(msg)
                    End Using
                End Using
                Return ""
            Catch ex As Exception
                Return If(ex.InnerException IsNot Nothing, ex.Message & " " & ex.InnerException.Message, ex.Message)
            End Try
        End Function

        ''' <summary>The message in a plain HTML mail frame with its title as heading.</summary>
        Public Function fnGetZalsanixMailForm(strContents As String, strTitle As String, Optional intFormType As Integer = 1) As String
            Dim enc As Func(Of String, String) = Function(s) WebUtility.HtmlEncode(If(s, ""))
            Return "<html><head><meta charset=""utf-8""><title>" & enc(strTitle) & "</title></head>" &
                   "<body style=""font-family:sans-serif;line-height:160%"">" &
                   "<h3>" & enc(strTitle) & "</h3><p>" & enc(strContents).Replace(vbCrLf, "<br>").Replace(vbLf, "<br>") & "</p>" &
                   "</body></html>"
        End Function

    End Module
End Namespace
