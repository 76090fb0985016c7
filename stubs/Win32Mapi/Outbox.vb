' Stand-in for the desktop mail client's sending: a message is written as an .eml file (with its
' attachments) into the folder named by GENEPRO_MAIL_OUTBOX, or else <temp>/outbox.
Imports System.IO
Imports System.Net.Mail

Friend Module Outbox
    Public Function Folder() As String
        Dim f As String = Environment.GetEnvironmentVariable("GENEPRO_MAIL_OUTBOX")
        If String.IsNullOrEmpty(f) Then f = Path.Combine(Path.GetTempPath(), "outbox")
        Directory.CreateDirectory(f)
        Return f
    End Function

    Public Sub Write(ByVal Recipients As List(Of String), ByVal CC As List(Of String), ByVal Subject As String, ByVal Body As String, ByVal Attachments As List(Of String))
        Using msg As New MailMessage()
            msg.From = New MailAddress(Environment.UserName & "@localhost")
            For Each r As String In Recipients
                msg.To.Add(r)
            Next
            For Each r As String In CC
                msg.CC.Add(r)
            Next
            msg.Subject = Subject
            msg.Body = Body
            For Each a As String In Attachments
                msg.Attachments.Add(New Attachment(a))
            Next
            Dim smtp As New SmtpClient()
            smtp.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory
            smtp.PickupDirectoryLocation = Folder()
            smtp.Send(msg)
        End Using
    End Sub
End Module
