' Stand-in for Outlook's COM object "Outlook.Application", reached late-bound through
' CreateObject("Outlook.Application"): only the members clMAPIFileMailer uses. Mono's
' CreateObject finds this class by its ProgId among the assemblies in the program's folder.
' A mail item is written as an .eml file into the outbox folder (see Outbox.vb).
Imports System.Runtime.InteropServices

Namespace Outlook
    <ProgId("Outlook.Application")>
    Public Class Application
        Public Function GetNamespace(ByVal Type As String) As [NameSpace]
            Return New [NameSpace]()
        End Function
    End Class

    Public Class [NameSpace]
        Public Sub Logon(Optional ByVal Profile As Object = Nothing, Optional ByVal Password As Object = Nothing, Optional ByVal ShowDialog As Object = Nothing, Optional ByVal NewSession As Object = Nothing)
        End Sub

        Public Function GetDefaultFolder(ByVal FolderType As Integer) As MAPIFolder
            Return New MAPIFolder()
        End Function
    End Class

    Public Class MAPIFolder
        Public ReadOnly Property Items As New FolderItems()
    End Class

    Public Class FolderItems
        Public Function Add(Optional ByVal Type As Object = Nothing) As MailItem
            Return New MailItem()
        End Function
    End Class

    Public Class MailItem
        Public Property SaveSentMessageFolder As Object
        Public Property Subject As String = ""
        Public Property Body As String = ""
        Public ReadOnly Property Recipients As New List(Of String)
        Public ReadOnly Property Attachments As New List(Of String)

        ''' <summary>
        ''' Writes the .eml file and returns True (the caller tests the result).
        ''' </summary>
        Public Function Send() As Boolean
            Outbox.Write(Recipients, New List(Of String), Subject, Body, Attachments)
            Return True
        End Function

        ''' <summary>
        ''' There is no mail window to show the item in, so it is written to the outbox as well.
        ''' </summary>
        Public Sub Display()
            Send()
        End Sub
    End Class
End Namespace
