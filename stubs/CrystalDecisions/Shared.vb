' Stand-in for SAP Crystal Reports runtime (renderer not rebuilt): CrystalDecisions.Shared, the export option types the code sets.
Namespace CrystalDecisions.Shared

    Public Enum ExportDestinationType
        DiskFile = 1
    End Enum

    Public Enum ExportFormatType
        WordForWindows = 3
        PortableDocFormat = 5
    End Enum

    Public Interface IDestinationOptions
    End Interface

    Public Interface IExportFormatOptions
    End Interface

    Public Class DiskFileDestinationOptions
        Implements IDestinationOptions
        Public Property DiskFileName As String
    End Class

    Public Class PdfRtfWordFormatOptions
        Implements IExportFormatOptions
    End Class

    Public Class ExportOptions
        Public Property ExportDestinationType As ExportDestinationType
        Public Property ExportFormatType As ExportFormatType
        Public Property DestinationOptions As IDestinationOptions
        Public Property FormatOptions As IExportFormatOptions
    End Class

    ' Passed to ICachedReport.GetCustomizedCacheKey; the code only names the type.
    Public Class RequestContext
    End Class

End Namespace
