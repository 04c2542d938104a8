' Exposes CR_Bulk_SMS_Report to Crystal Reports as a cached report source. CreateReport builds a
' new report document each time, and each document gets this component's Site. The three settings
' properties return fixed values and ignore assignments. GetCustomizedCacheKey supplies no
' request-specific key.
Imports CrystalDecisions
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.ComponentModel.Design
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Imports Microsoft.VisualBasic

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), ("report.bmp"))> _
Public Class CachedCR_Bulk_SMS_Report
Inherits System.ComponentModel.Component
Implements CrystalDecisions.ReportSource.ICachedReport
Public Sub New()
MyBase.New()
End Sub

#Region "ICachedReport Members"

    ''' <summary>
    ''' The getter always returns True, and the empty setter discards any assigned value.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property


    ''' <summary>
    ''' The getter returns False whatever is assigned.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property


    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' The timeout always comes from the shared default constant, and the setter ignores
            ' new values.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)

        End Set
    End Property


    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rptDoc As New CR_Bulk_SMS_Report
        ' Each new document gets the same Site as this component.
        rptDoc.Site = (Me.Site)
        Return rptDoc
    End Function


    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        '
        ' The default Caching code needs to be modified if this 
        ' report uses parameter fields, Table Logon information, 
        ' SelectionFormula, or Report Alerting.
        '
        Dim cacheKey As String = Nothing

        ' The key is always Nothing, because nothing assigns cacheKey.
        Return cacheKey
    End Function

#End Region

End Class
