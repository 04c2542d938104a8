' Wraps creation of the CR_Supplier_Statement report in the cached-report contract. A host uses
' the fixed cache settings here to decide storage and calls CreateReport for each new instance it
' needs. All setters are empty, so reads always return the hard-coded values.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Web
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCR_Supplier_Statement
    Inherits Component
    Implements ICachedReport
    Public Sub New()
    End Sub
#Region "IReportSource Members"
    Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' The timeout comes from the shared CachedReportConstants value, so changing that
            ' constant affects every class here that returns it.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property

    Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim cachedReport As ReportDocument = New CR_Supplier_Statement()
        ' Without copying Site, the new report would not be attached to this component's
        ' container.
        cachedReport.Site = Me.Site
        Return cachedReport
    End Function

    Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function
#End Region
End Class
