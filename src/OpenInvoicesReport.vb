''' <summary>
''' Wraps one embedded Crystal report layout as a typed ReportClass and pairs it with a component
''' that hands out new copies of it. OpenInvoicesReport returns its resource names as constants,
''' with setters that drop any value. It reaches seven layout sections by fixed position in
''' ReportDefinition.Sections. CachedOpenInvoicesReport implements ICachedReport: CreateReport
''' builds a fresh OpenInvoicesReport carrying this component's Site, while the cache settings are
''' fixed constants. Neither class keeps state of its own, so no call order is needed.
''' </summary>
Public Class OpenInvoicesReport
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Overrides Property ResourceName() As String
		Get
			' Assignments are dropped, so after setting ResourceName to any other string it still
			' reads back "OpenInvoicesReport.rpt".
			Return "OpenInvoicesReport.rpt"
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
	
	''' <summary>
	''' Carries the EVRADEX namespace prefix. Renaming the namespace or the .rpt file changes the
	''' embedded name, and both resource name strings here must change with it.
	''' </summary>
	Public Overrides Property FullResourceName() As String
		Get
			' Built as "EVRADEX." followed by the exact value ResourceName returns.
			Return "EVRADEX.OpenInvoicesReport.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Sections are fetched by position, not by name. Adding, removing or reordering sections in
	''' the layout shifts what each property returns, and an index past the end fails on read. The
	''' attributes hide these properties from designer serialization and the property grid.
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
	Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 2, with GroupFooterSection1 at 4 on the other side of Section3 at 3; the
			' digits in the names do not follow position.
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
	Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 6 is the highest read, so every property here resolves only if the layout has
			' at least seven sections.
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property
End Class
	
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedOpenInvoicesReport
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
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			
		End Set
	End Property
	
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		' A new report is made on each call and this class does not keep it, so the caller owns
		' closing and disposing it.
		Dim result As OpenInvoicesReport = New OpenInvoicesReport
		' Copies this component's Site; an unsited component passes on Nothing.
		result.Site = Me.Site
		Return result
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' The request is not read, and Nothing is returned on every call, so no custom key is
		' supplied.
		Dim key As String = Nothing
		Return key
	End Function
End Class
