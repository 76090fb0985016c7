''' <summary>
''' Holds a single printer name, set by the constructor and still writable afterwards through the
''' public field.
''' </summary>
Public Class crPrinter
    Public PrinterName As String

    Public Sub New(ByVal PName As String)
        PrinterName = PName
    End Sub

End Class
