' Stand-in for CrystalDecisions.Shared (Crystal Reports): the option classes and enums that the
' report export and print code sets.
Namespace CrystalDecisions.[Shared]
    Public Enum ExportFormatType
        PortableDocFormat
        WordForWindows
        RichText
        Excel
        HTML32
        HTML40
    End Enum

    Public Enum ExportDestinationType
        DiskFile
    End Enum

    Public Enum PaperSize
        DefaultPaperSize
        PaperA4
    End Enum

    Public Class ExportOptions
        Public Property ExportFormatType As ExportFormatType
        Public Property ExportDestinationType As ExportDestinationType
        Public Property DestinationOptions As Object
        Public Property FormatOptions As Object
    End Class

    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String
    End Class

    Public Class HTMLFormatOptions
        Public Property HTMLFileName As String
        Public Property HTMLEnableSeparatedPages As Boolean
        Public Property HTMLHasPageNavigator As Boolean
    End Class

    ''' <summary>
    ''' Empty in this stub, while the library's PdfRtfWordFormatOptions holds the page-range
    ''' settings FirstPageNumber, LastPageNumber and UsePageRange.
    ''' </summary>
    Public Class PdfRtfWordFormatOptions
    End Class

    Public Class MicrosoftMailDestinationOptions
    End Class

    Public Class RequestContext
    End Class

    Public Class CachedReportConstants
        Public Shared ReadOnly Property DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

    Public Interface IParameterField
        ReadOnly Property Name As String
        ReadOnly Property Value As Object
    End Interface
End Namespace
