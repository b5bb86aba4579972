' Binds the embedded Crystal Reports layout rptprogramados.rpt to a typed report class and offers
' a component that creates instances of it for caching. rptprogramados reports the resource names
' under which its layout is found and exposes five sections by index. Cachedrptprogramados
' implements ICachedReport: CreateReport returns a new rptprogramados each time, and its caching
' settings are fixed constants whose setters do nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms


Public Class rptprogramados
    Inherits ReportClass
	
	Public sub New
		MyBase.New
	End Sub
	
	Public Overrides Property ResourceName() As String
		Get
			' Fixed file name of the layout; the setter ignores any value given.
			Return "rptprogramados.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property NewGenerator() As Boolean
		Get
			' Constant true; writes are discarded.
			Return true
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property FullResourceName() As String
		Get
			' Root namespace plus file name; it must stay equal to the embedded resource's name,
			' or the layout cannot be loaded.
			Return "VALMELIX.rptprogramados.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	<Browsable(false),  _ 
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _ 
	Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Positional lookup: Section1 through Section5 map to indexes 0 through 4. They depend
			' on the layout keeping at least five sections in this order.
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property
	
	<Browsable(false),  _ 
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _ 
	Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property
	
	<Browsable(false),  _ 
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _ 
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property
	
	<Browsable(false),  _ 
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _ 
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property
	
	<Browsable(false),  _ 
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _ 
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
End Class

<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")>  _
Public Class Cachedrptprogramados
    Inherits System.ComponentModel.Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New
    End Sub

    <Browsable(false), EditorBrowsable(EditorBrowsableState.Never)>  _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Constant true, so the report may always be cached.
            Return true
        End Get
		Set
			'Do nothing
		End Set
    End Property

    <Browsable(false), EditorBrowsable(EditorBrowsableState.Never)>  _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Logon information is not shared between cached instances.
            Return false
        End Get
		Set
			'Do nothing
		End Set
    End Property

    <Browsable(false), EditorBrowsable(EditorBrowsableState.Never)>  _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Falls back to the library's default timeout; assigned values are dropped.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
		Set
			'Do nothing
		End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As rptprogramados = New rptprogramados
        ' The new report inherits this component's site and so its container.
        report.Site = Me.Site
        return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing supplies no custom key for any request.
        Dim key As String = Nothing
        return key
    End Function
End Class
