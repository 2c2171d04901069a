''' <summary>
''' Wraps an embedded Crystal report layout as a typed ReportClass with five sections reached by
''' fixed index, and pairs it with an ICachedReport component. The component's CreateReport returns
''' a new PartNumberListingByCustomerReport carrying the component's Site. Its other members and the
''' report's resource names return constants and discard assignments.
''' </summary>
Public Class PartNumberListingByCustomerReport
	Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Overrides Property ResourceName() As String
		Get
			' Setting this changes nothing; it always reads
			' "PartNumberListingByCustomerReport.rpt".
			Return "PartNumberListingByCustomerReport.rpt"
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
			' "EVRADEX." plus ResourceName's exact value; renaming the file means changing both
			' strings.
			Return "EVRADEX.PartNumberListingByCustomerReport.rpt"
		End Get
		Set
			'Do nothing
		End Set
	End Property
	
	''' <summary>
	''' Reads ReportDefinition.Sections by position, so a change in the layout's section order or
	''' count changes what these properties return, or makes them fail. The attributes hide these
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
	Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			Return Me.ReportDefinition.Sections(1)
		End Get
	End Property
	
	<System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
	 System.ComponentModel.Browsable(false)>  _
	Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
		Get
			' Index 2; there is no Section2 property, so names and indexes part ways here.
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
			' Index 4 is the highest, so the layout needs at least five sections.
			Return Me.ReportDefinition.Sections(4)
		End Get
	End Property
End Class
	
''' <summary>
''' The toolbox icon is taken from the "report.bmp" image resource beside the ExportOptions type.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedPartNumberListingByCustomerReport
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Always True; this and the other cache settings below ignore any value assigned.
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
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			
		End Set
	End Property
	
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		' A fresh report is made on each call, and nothing here keeps it, so the caller must close
		' and dispose it.
		Dim result As PartNumberListingByCustomerReport = New PartNumberListingByCustomerReport
		result.Site = Me.Site
		Return result
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' Always Nothing; request goes unread.
		Dim key As String = Nothing
		Return key
	End Function
End Class
