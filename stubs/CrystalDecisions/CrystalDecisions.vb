' Plain stand-in for the Crystal Reports runtime, a report renderer that is not rebuilt here: it
' holds just the types that Alaserrpt.vb calls, so that the typed report wrapper compiles and its
' components can be created. It renders nothing and loads no .rpt design.
Imports System.ComponentModel

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Public Overridable Property ResourceName As String
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New List(Of CrystalDecisions.Shared.IParameterField)
    End Class

    Public Class Section
    End Class
End Namespace

Namespace CrystalDecisions.[Shared]

    Public Interface IParameterField
    End Interface

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class
End Namespace
