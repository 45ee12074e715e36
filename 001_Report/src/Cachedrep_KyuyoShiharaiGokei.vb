' Provides rep_KyuyoShiharaiGokei to the Crystal Reports cache as an ICachedReport, with fixed
' settings: cacheable, logon not shared, the common default timeout and no custom cache key.
Option Strict On
Option Explicit On

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class Cachedrep_KyuyoShiharaiGokei
    Inherits System.ComponentModel.Component
    Implements ICachedReport

#Region " Constructors "
    Public Sub New()
        MyBase.New()
    End Sub
#End Region

    ''' <summary>
    ''' Creates a distinct report instance per call and gives it this component's Site, placing both
    ''' in the same container.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument _
        Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport

        Dim rpt As New rep_KyuyoShiharaiGokei
        rpt.Site = Me.Site
        Return (rpt)
    End Function

    ''' <summary>
    ''' Nothing is returned no matter what the request contains, so no key based on the request is
    ''' offered.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String _
        Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        Dim key As String = Nothing
        Return (key)
    End Function

    ''' <summary>
    ''' Always True; the empty setter throws away assigned values.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean _
        Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable

        Get
            Return (True)
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Always False, so logon details are not shared; setting it does nothing.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean _
        Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo

        Get
            Return (False)
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Reads CachedReportConstants.DEFAULT_TIMEOUT, the value all these wrappers use; writes are
    ''' ignored.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan _
        Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut

        Get
            Return (CachedReportConstants.DEFAULT_TIMEOUT)
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property
End Class
