''' <summary>
''' Wraps an embedded Crystal report layout as a typed ReportClass and pairs it with a component
''' that creates copies on demand. OrderPreviewReport gives its resource names as constants and
''' reaches its six sections by fixed index. CachedOrderPreviewReport's CreateReport builds a new
''' OrderPreviewReport and hands it this component's Site. Its cache settings are constants whose
''' setters drop any value.
''' </summary>
Public Class OrderPreviewReport
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Overrides Property ResourceName() As String
		Get
			' Ignores assignments, so reading always yields "OrderPreviewReport.rpt".
			Return "OrderPreviewReport.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property NewGenerator() As Boolean
		Get
			Return true
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property FullResourceName() As String
		Get
			' ResourceName's value with the "EVRADEX." prefix, that is "EVRADEX." &
			' "OrderPreviewReport.rpt"; both strings must change together if the file or namespace
			' is renamed.
			Return "EVRADEX.OrderPreviewReport.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Each section property reads ReportDefinition.Sections by position, so editing the layout's
	''' section order silently changes what it returns. The attributes keep these properties out of
	''' designer serialization and the property grid.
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
	Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 1, which puts PageHeaderSection1 ahead of Section2 at index 2 despite the
			' numbering.
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 5 is the last read, so all six properties need a layout with six or more
			' sections.
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property
End Class
	
''' <summary>
''' The toolbox icon is the "report.bmp" image resource found beside the ExportOptions type.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedOrderPreviewReport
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
			Return false
		End Get
		Set
			
		End Set
	End Property
	
	Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			' Uses the library default rather than a timeout of its own; any value assigned is
			' discarded.
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			
		End Set
	End Property
	
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		' Each call makes a fresh instance that this class does not track, which leaves its
		' disposal to the caller.
		Dim result As OrderPreviewReport = New OrderPreviewReport
		result.Site = Me.Site
		Return result
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' Returns Nothing regardless of request.
		Dim key As String = Nothing
		Return key
	End Function
End Class
