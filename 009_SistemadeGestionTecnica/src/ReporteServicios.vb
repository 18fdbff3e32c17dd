' ReporteServicios ties the embedded ReporteServicios.rpt to a typed ReportClass and exposes the
' report's six sections by position. CachedReporteServicios lets a Crystal viewer or cache build a
' new ReporteServicios for each request through ICachedReport. Every property returns a constant
' or an indexed section, and every setter throws its value away. To point at another report file,
' the strings in the getters must be edited. The section properties read ReportDefinition.Sections
' from 0 to 5, so they follow the order of the sections in the .rpt file. Adding or removing a
' section there shifts which property returns which section.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper for ReporteServicios.rpt. Its setters ignore the assigned value, so these names
''' are fixed.
''' </summary>
Public Class ReporteServicios
	Inherits ReportClass
	
	Public Overrides Property ResourceName() As String
		Get
			Return "ReporteServicios.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property
	
	Public Overrides Property NewGenerator() As Boolean
		Get
			Return true
		End Get
		Set
			' Do nothing
		End Set
	End Property

	Public Overrides Property FullResourceName() As String
		Get
			' Root namespace plus file name: the name under which the .rpt is embedded and loaded.
			Return "Sistema_de_Gestion_Tecnica.ReporteServicios.rpt"
		End Get
		Set
			' Do nothing
		End Set
	End Property
	
	<Browsable(false),  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> 
	Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property
		
	<Browsable(false),  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> 
	Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property
		
	<Browsable(false),  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> 
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property
		
	<Browsable(false),  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> 
	Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' The names do not follow the index: DetailSection1 is index 3, Section3 is index 2
			' and Section4 is index 4.
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property
		
	<Browsable(false),  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> 
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
		
	<Browsable(false),  DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> 
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property
		
End Class

''' <summary>
''' Cache wrapper that hands out new ReporteServicios instances through ICachedReport.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedReporteServicios
	Inherits Component
	Implements CrystalDecisions.ReportSource.ICachedReport
	
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt As ReporteServicios = New ReporteServicios
		' The new report takes this component's Site, so it sits in the same container as the
		' wrapper.
		rpt.Site = Me.Site
		Return rpt
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' Returning Nothing supplies no custom cache key for the request.
		Dim key As String = Nothing
		Return key
	End Function
	
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return true
		End Get
		Set
			' Do nothing
		End Set
	End Property
	
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			' False, so each created report keeps its own database logon instead of sharing one.
			Return false
		End Get
		Set
			' Do nothing
		End Set
	End Property
	
	Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			' Uses the library's default cache timeout constant.
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			' Do nothing
		End Set
	End Property

End Class
