''' <summary>
''' Typed report StyleQuoteSummaryReport; its layout would come from the embedded StyleQuoteSummaryReport.rpt, which the Crystal
''' stand-in does not read (it renders text objects and data rows as plain text).
''' </summary>
Public Class StyleQuoteSummaryReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' A new instance has no data until SetDataSource is called, and Close clears that data again.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "StyleQuoteSummaryReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always reads True; the setter discards its argument, as do the setters of ResourceName and
    ''' FullResourceName.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The short resource name with a namespace prefix, written out as a literal rather than built
    ''' from ResourceName, so the two must be kept in step by hand.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EVRADEX.StyleQuoteSummaryReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <System.ComponentModel.Browsable(false),System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' With the engine in Engine.vb, reading index 0 from an empty list creates one section
            ' named Section1.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 2 despite the name: reading it creates the sections at indexes 0 to 2 if they
            ' are missing, so the engine in Engine.vb names this one Section3.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class
