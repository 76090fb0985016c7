''' <summary>
''' The provider for a Devisa milk-recording database (Activator's DevisaMilk type, reached
''' through OleDb on SQL Server). No Devisa database can be reached here, so it refuses to start.
''' </summary>
Public Class clDevisaDataProvider

    Public Sub New(ByVal DBName As String, ByVal Password As String, ByVal DatabankID As String)
        Throw New NotSupportedException("Devisa databases are not supported: " & DBName)
    End Sub

End Class
