''' <summary>
''' Wraps an embedded Crystal report layout with thirteen sections as a typed ReportClass and pairs
''' it with an ICachedReport component that produces copies. The report's resource names and
''' NewGenerator are constants with setters that ignore input. Each section property reads
''' ReportDefinition.Sections at a fixed index from 0 to 12.
''' CachedProductionStyleDescriptionReport's CreateReport builds a new report carrying the
''' component's Site, and every cache setting it reports is constant.
''' </summary>
Public Class ProductionStyleDescriptionReport
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Overrides Property ResourceName() As String
		Get
			' Stays "ProductionStyleDescriptionReport.rpt" whatever is assigned.
			Return "ProductionStyleDescriptionReport.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property NewGenerator() As Boolean
		Get
			' Fixed at True; the empty setter drops any assignment.
			Return true
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	Public Overrides Property FullResourceName() As String
		Get
			' "EVRADEX." plus the value ResourceName returns; renaming the file or namespace means
			' updating both strings.
			Return "EVRADEX.ProductionStyleDescriptionReport.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Section properties index ReportDefinition.Sections by position, so inserting, removing or
	''' moving a section in the layout shifts every property after it. The attributes hide these
	''' properties from designer serialization and the property grid.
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
	Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 2 follows Section2 at 1, and PageHeaderSection2 comes next at 3.
			Return Me.ReportDefinition.Sections(2)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property PageHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(3)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property GroupHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 5, right after GroupHeaderSection1 at 4.
			Return Me.ReportDefinition.Sections(5)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(6)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 7 puts DetailSection2 before DetailSection1 at 8, so the digit in a name gives
			' no order.
			Return Me.ReportDefinition.Sections(7)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(8)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' The footers run opposite to the headers: GroupFooterSection2 at 9 sits before
			' GroupFooterSection1 at 10, while the headers numbered 1 and 2 sit at 4 and 5.
			Return Me.ReportDefinition.Sections(9)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(10)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(11)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 12 is the highest read, so all thirteen properties resolve only when the
			' layout has at least thirteen sections.
			Return Me.ReportDefinition.Sections(12)
		End Get
	End Property
End Class
	
''' <summary>
''' The toolbox icon comes from the "report.bmp" image resource next to the ExportOptions type.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedProductionStyleDescriptionReport
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' True on every read; assignments to this and the two settings below are ignored.
	''' </summary>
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
			' The library's default timeout constant is used as is.
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			
		End Set
	End Property
	
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		' A new report is built on each call and is not stored, so closing and disposing it falls
		' to the caller.
		Dim result As ProductionStyleDescriptionReport = New ProductionStyleDescriptionReport
		' Hands over this component's Site, which is Nothing if the component is not sited.
		result.Site = Me.Site
		Return result
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' Returns Nothing for every request; the argument is never read.
		Dim key As String = Nothing
		Return key
	End Function
End Class
