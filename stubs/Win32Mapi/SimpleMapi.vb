' Stand-in for SimpleMapi.NET's Win32Mapi.SimpleMapi (Simple MAPI through the desktop mail client):
' Send writes the message as an .eml file into the outbox folder (see Outbox.vb).
Namespace Win32Mapi
    Public Class SimpleMapi
        Private pTo As New List(Of String)
        Private pCC As New List(Of String)
        Private pFiles As New List(Of String)

        Public Sub AddRecipient(ByVal name As String, ByVal addr As String, ByVal cc As Boolean)
            Dim a As String = New System.Net.Mail.MailAddress(addr, name).ToString()
            If cc Then pCC.Add(a) Else pTo.Add(a)
        End Sub

        Public Sub Attach(ByVal filepath As String)
            pFiles.Add(filepath)
        End Sub

        ''' <summary>
        ''' Returns 0 on success, as Simple MAPI does. The dialog option is accepted but no dialog
        ''' is shown.
        ''' </summary>
        Public Function Send(ByVal subject As String, ByVal noteText As String, Optional ByVal showDialog As Boolean = False) As Integer
            Outbox.Write(pTo, pCC, subject, noteText, pFiles)
            pTo.Clear()
            pCC.Clear()
            pFiles.Clear()
            Return 0
        End Function
    End Class
End Namespace
