Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel

''' <summary>
''' Component that lets a Crystal report viewer cache CrSellos. Each CreateReport call builds a new
''' report and gives it this component's Site, so a design-time container can reach it.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCrSellos
    Inherits Component
    Implements ICachedReport


#Region " Instance methods "

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As New CrSellos
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        'The default key is generated based on user identity such as user name, nt domain name. 
        'And also the export format information, if the report has been exported. If you want to modify the default behavior. You can add your own logic
        'here.
        Return key
    End Function

#End Region

#Region " Instance fields "

    ''' <summary>
    ''' All three property setters below ignore assignments. Caching is always on, logon info is
    ''' never shared between cached copies, and the timeout is always the engine default.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)

        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)

        End Set
    End Property

#End Region

End Class
