' Stands in for SAP Crystal Reports (CrystalDecisions.Shared): the export option types.

Namespace CrystalDecisions.Shared

    Public Enum ExportDestinationType
        NoDestination = 0
        DiskFile = 1
    End Enum

    Public Enum ExportFormatType
        NoFormat = 0
        PortableDocFormat = 5
    End Enum

    ''' <summary>
    ''' Unlike the library's enum, this stub lacks Excel, Word and other formats.
    ''' </summary>
    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String = ""
    End Class

    Public Class PdfRtfWordFormatOptions
        Public Property UsePageRange As Boolean
        Public Property FirstPageNumber As Integer
        Public Property LastPageNumber As Integer
    End Class

    Public Class ExportOptions
        Public Property ExportDestinationType As ExportDestinationType
        Public Property ExportFormatType As ExportFormatType
        Public Property DestinationOptions As Object
        Public Property FormatOptions As Object
    End Class

End Namespace
