' Wraps CR_Receipt_DS for the ICachedReport contract. CreateReport builds a fresh report on each
' call and gives it this component's Site, while the three cache settings are plain stored values
' with fixed defaults.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' The toolbox icon comes from the report.bmp resource in the assembly and namespace of
''' ExportOptions.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCR_Receipt_DS
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' The request is ignored, so the result is Nothing for every request.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        Return key
    End Function


    Private m_IsCacheable As Boolean = True

    <Browsable(False)> _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return m_IsCacheable
        End Get
        Set(ByVal Value As Boolean)
            m_IsCacheable = Value
        End Set
    End Property


    Private m_shareDBLogonInfo As Boolean = False

    <Browsable(False)> _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return m_shareDBLogonInfo
        End Get
        Set(ByVal Value As Boolean)
            m_shareDBLogonInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' The starting value is read from CachedReportConstants.DEFAULT_TIMEOUT, and the setter
    ''' accepts any TimeSpan without checks.
    ''' </summary>
    Private m_CacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT

    <Browsable(False)> _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return m_CacheTimeOut
        End Get
        Set(ByVal Value As TimeSpan)
            m_CacheTimeOut = Value
        End Set
    End Property


    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport

        Dim rpt As New CR_Receipt_DS()

        ' An unsited component has a Site of Nothing, which leaves the report unsited too.
        rpt.Site = Site

        Return rpt
    End Function
End Class
