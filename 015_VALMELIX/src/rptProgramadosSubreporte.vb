' Binds the embedded Crystal Reports layout rptProgramadosSubreporte.rpt to a typed report class.
' It also provides a component that hands out fresh instances of that report for caching.
' rptProgramadosSubreporte supplies the resource names under which its layout is found and exposes
' five report sections by position. CachedrptProgramadosSubreporte implements ICachedReport: each
' CreateReport call builds a new report, and every caching option returns a constant.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms


Public Class rptProgramadosSubreporte
    Inherits ReportClass
	
	Public sub New
		MyBase.New
	End Sub
	
	''' <summary>
	''' Fixed file name of the layout; the setter discards any assignment.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "rptProgramadosSubreporte.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property NewGenerator() As Boolean
		Get
			' Constant true; assignments are ignored.
			Return true
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property FullResourceName() As String
		Get
			' Qualified by the root namespace, this must match the embedded resource's name.
			' Renaming the .rpt file or the namespace without updating this string breaks loading.
			Return "VALMELIX.rptProgramadosSubreporte.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	<Browsable(false),  _ 
	 DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _ 
	Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Sections are read by index from the loaded definition. Section1 through Section5
			' therefore assume the layout has at least five sections in this order, and a missing
			' one makes the lookup fail.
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
Public Class CachedrptProgramadosSubreporte
    Inherits System.ComponentModel.Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New
    End Sub

    <Browsable(false), EditorBrowsable(EditorBrowsableState.Never)>  _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Always reports the report as cacheable; assignments are ignored.
            Return true
        End Get
		Set
			'Do nothing
		End Set
    End Property

    <Browsable(false), EditorBrowsable(EditorBrowsableState.Never)>  _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Each cached instance keeps its own database logon information rather than sharing
            ' it.
            Return false
        End Get
		Set
			'Do nothing
		End Set
    End Property

    <Browsable(false), EditorBrowsable(EditorBrowsableState.Never)>  _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Uses the library's default cache timeout; the setter ignores assignments.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
		Set
			'Do nothing
		End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As rptProgramadosSubreporte = New rptProgramadosSubreporte
        ' Gives the new report this component's site, so it joins the same container.
        report.Site = Me.Site
        return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Nothing means no customized cache key is supplied, whatever the request.
        Dim key As String = Nothing
        return key
    End Function
End Class
