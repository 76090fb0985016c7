' Sends one message to a list of recipients, with a subject, a body and optional attachment file
' paths, by one of three routes chosen by varGPMain.data.MailType: 0 goes through
' Win32Mapi.SimpleMapi, 2 drives Outlook through late-bound COM, and 1 sends over SMTP with
' System.Net.Mail. The constructor can send at once, or SendMail can be called later. Settings in
' varGPMain.data control whether the message is sent directly or shown for editing, and whether a
' success message is shown.
Imports System
Imports System.Runtime.InteropServices
Imports System.Security
Imports System.Windows
Imports Win32Mapi
Imports System.Net.Mail


Public Class clMAPIFileMailer

    ''' <summary>
    ''' SendMail compares MailType only with Outlook_Express by name and tests 1 and 2 as plain
    ''' literals.
    ''' </summary>
    Enum EMail_Programme
        Outlook_Express = 0
        Outlook = 1
    End Enum


    ''' <summary>
    ''' With Recipients left as Nothing, the object is only constructed and nothing is sent.
    ''' </summary>
    Public Sub New(Optional ByRef Recipients() As String = Nothing, _
                   Optional ByVal Subject As String = "", _
                   Optional ByVal Body As String = "", _
                   Optional ByVal Attachments() As String = Nothing)

        If Not Recipients Is Nothing Then
            SendMail(Recipients, Subject, Body, Attachments)
        End If

    End Sub

    Sub SendMail(ByRef Recipients() As String, _
                 ByVal Subject As String, _
                 ByVal Body As String, _
                 ByVal Attachments() As String)

        'Liest die MailAdressen und die Reports in die Arrays zum versenden
        Dim i As Integer

        If varGPMain.data.MailType = EMail_Programme.Outlook_Express Then
            Dim objSMTPMail As New Win32Mapi.SimpleMapi
            ' Recipients must not be Nothing here, or reading Length raises a
            ' NullReferenceException; an empty array adds no recipients.
            For i = 0 To Recipients.Length - 1
                ' The same string is passed as both the display name and the address.
                objSMTPMail.AddRecipient(Recipients(i), Recipients(i), False)
            Next

            If Not Attachments Is Nothing Then
                For i = 0 To Attachments.Length - 1
                    ' Blank or whitespace-only attachment entries are skipped on this route only;
                    ' the other routes pass every entry.
                    If Trim(Attachments(i)) <> "" Then
                        objSMTPMail.Attach(Attachments(i))
                    End If
                Next
            End If
            Dim ret As Integer
            If varGPMain.data.SendMailDirect Then
                ret = objSMTPMail.Send(Subject, Body)
            Else
                ret = objSMTPMail.Send(Subject, Body, True)
            End If
            ' Comparing the Integer result with False treats a return of 0 as success.
            If ret = False And varGPMain.data.ShowMailSuccess Then
                varGPMain.ShowMessage(clGPCommonMain.MessageTypes.MailSuccess)
            End If

        ElseIf varGPMain.data.MailType = 2 Then
            Dim otApp As Object
            Try
                ' Reuses a running Outlook instance; when none exists, GetActiveObject throws and
                ' a new instance is created.
                otApp = Marshal.GetActiveObject("Outlook.Application")
            Catch ex As Exception
                otApp = CreateObject("Outlook.Application")
            End Try
            Dim otNs As Object = otApp.GetNamespace("MAPI")
            Try
                ' Tries a logon that opens a new session first, then falls back to the existing
                ' session.
                otNs.Logon(, , True, True)
            Catch ex As Exception
                otNs.Logon(, , True, False)
            End Try
            Dim outBoxFolder As Object = otNs.GetDefaultFolder(4) ' 4  for Outbox
            ' Item type 0 creates a mail item in the Outbox.
            Dim mailItem As Object = outBoxFolder.Items.Add(0)
            ' The sent copy is kept in the Outbox folder itself.
            mailItem.SaveSentMessageFolder = outBoxFolder

            For i = 0 To Recipients.Length - 1
                mailItem.Recipients.Add(Recipients(i))
            Next

            mailItem.Subject = Subject
            mailItem.Body = Body

            If Not Attachments Is Nothing Then
                For i = 0 To Attachments.Length - 1
                    mailItem.Attachments.Add(Attachments(i))
                Next
            End If

            If varGPMain.data.SendMailDirect Then
                If mailItem.Send Then
                    ' Success
                    If varGPMain.data.ShowMailSuccess Then
                        varGPMain.ShowMessage(clGPCommonMain.MessageTypes.MailSuccess)
                    End If
                Else
                    Throw New System.Exception("")
                End If
            Else
                ' Opens the item so the user can edit and send it.
                mailItem.Display()
            End If

        ElseIf varGPMain.data.MailType = 1 Then

            'create mail
            Using sndMail As New System.Net.Mail.MailMessage()

                'create smtp client
                Using smtp As New System.Net.Mail.SmtpClient(varGPMain.data.SMTPSettings.Host, _
                                                               varGPMain.data.SMTPSettings.Port)

                    smtp.UseDefaultCredentials = False
                    ' Sets explicit credentials from the stored SMTP settings, replacing the
                    ' default Windows credentials.
                    smtp.Credentials = New System.Net.NetworkCredential(varGPMain.data.SMTPSettings.UserName, _
                                                                        varGPMain.data.SMTPSettings.UserPW)
                    smtp.EnableSsl = varGPMain.data.SMTPSettings.UseSSL

                    For i = 0 To Recipients.Length - 1
                        ' Each address must parse, or Add throws before anything is sent.
                        sndMail.To.Add(Recipients(i))
                    Next

                    ' The configured sender address must be valid, or MailAddress throws a
                    ' FormatException.
                    sndMail.From = New System.Net.Mail.MailAddress(varGPMain.data.MyEMailAddr)
                    sndMail.Subject = Subject
                    sndMail.Body = Body

                    If Not Attachments Is Nothing Then
                        For i = 0 To Attachments.Length - 1
                            sndMail.Attachments.Add(New System.Net.Mail.Attachment(Attachments(i)))
                        Next
                    End If

                    ' CC is added only when the setting is not blank.
                    If Trim(varGPMain.data.SMTPSettings.CC) <> "" Then
                        sndMail.CC.Add(varGPMain.data.SMTPSettings.CC)
                    End If

                    Try
                        smtp.Send(sndMail)

                        'Always show dialog
                        varGPMain.ShowMessage(clGPCommonMain.MessageTypes.MailSuccess)

                    Catch ex As Exception
                        ' Rethrows with only the message, so the caller loses the original
                        ' exception type and stack trace.
                        Throw New System.Exception(ex.Message)
                    End Try

                End Using
            End Using

        End If

    End Sub

End Class
