' Stand-in for Crystal Reports' shared types (CrystalDecisions.Shared), which can't be had here:
' export options and the request type a cached report takes.

Namespace [Shared]

    Public Enum ExportFormatType
        ''' <summary>The main table's headings and rows, comma-separated.</summary>
        CharacterSeparatedValues
        ''' <summary>The whole report as text: its texts, then the rows of the report and each subreport.</summary>
        Text
    End Enum

    ''' <summary>What ReportDocument.Export writes, and where.</summary>
    Public Class ExportOptions
        Public Property ExportFormatType As ExportFormatType
        Public Property DiskFileName As String
    End Class

    ''' <summary>The request a cached report is made for.</summary>
    Public Class RequestContext
    End Class
End Namespace
