''' <summary>
''' Typed report CustomerSalesByStyleSummaryReport; its layout would come from the embedded CustomerSalesByStyleSummaryReport.rpt, which the Crystal
''' stand-in does not read (it renders text objects and data rows as plain text).
''' </summary>
Public Class CustomerSalesByStyleSummaryReport
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CustomerSalesByStyleSummaryReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "EVRADEX.CustomerSalesByStyleSummaryReport.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
