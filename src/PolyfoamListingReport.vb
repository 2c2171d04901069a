''' <summary>
''' Wraps an embedded Crystal report layout as a typed ReportClass and supplies it through an
''' ICachedReport component. The report's resource names and NewGenerator are constants whose
''' setters drop input, and its five sections are reached by fixed index. The component's
''' CreateReport returns a new PolyfoamListingReport tied to the component's Site.
''' </summary>
Public Class PolyfoamListingReport
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Overrides Property ResourceName() As String
		Get
			' Reads back "PolyfoamListingReport.rpt" even after a different value is assigned.
			Return "PolyfoamListingReport.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property NewGenerator() As Boolean
		Get
			' True on every read; the value assigned is discarded.
			Return true
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property FullResourceName() As String
		Get
			' The "EVRADEX." prefix followed by ResourceName's value; keep the two in step.
			Return "EVRADEX.PolyfoamListingReport.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Position-based: Sections(0) through Sections(4) map to the properties in order, so any
	''' reordering of the layout's sections changes what they return. The attributes keep these
	''' properties out of designer serialization and the property grid.
	''' </summary>
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(0)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' An index past the end fails on read, so the layout must keep five or more sections.
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
End Class
	
''' <summary>
''' The toolbox icon comes from the "report.bmp" resource beside the ExportOptions type.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedPolyfoamListingReport
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			Return true
		End Get
		Set
			
		End Set
	End Property
	
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			' False on every read, whatever is assigned.
			Return false
		End Get
		Set
			
		End Set
	End Property
	
	Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			
		End Set
	End Property
	
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		' A new instance is made on each call, and the caller owns its lifetime.
		Dim result As PolyfoamListingReport = New PolyfoamListingReport
		' Nothing is passed on when this component has no Site.
		result.Site = Me.Site
		Return result
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
End Class
