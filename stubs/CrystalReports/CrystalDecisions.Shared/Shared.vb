' Stand-in for Crystal Reports (CrystalDecisions.Shared): not the vendor's product.
' Logon values keep what is set; the export format is the one the program asks for.

Namespace CrystalDecisions.Shared

    Public Class ConnectionInfo
        Public Property ServerName As String
        Public Property DatabaseName As String
        Public Property UserID As String
        Public Property Password As String
        Public Property AllowCustomConnection As Boolean
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo()
    End Class

    Public Enum ExportFormatType
        PortableDocFormat
    End Enum

    Public Enum ReportObjectKind
        SubreportObject
    End Enum

    ''' <summary>The request a cached report's key is asked for.</summary>
    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

End Namespace
