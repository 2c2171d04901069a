' Previews the percent-change report for one customer or one style through the shared ReportViewer
' form. On load, the form fills its customer and style tables with active rows. The Print handler
' first checks the percent text. It then picks a report class and a fill query from three check or
' option controls. It fills a StyleListing table with the percent and the selected ID, binds that
' table to the report, and writes the company header from MDI into the report. Finally it shows
' the viewer as an MDI child. Cancel disposes the form.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class CustomerPriceChangeTrialScreen
    ''' <summary>
    ''' Dispose tears down the window and its controls, so the tables filled at load are released
    ''' with it.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each path repeats the same steps in the same order: new dataset, adapter and report; fill;
    ''' set the data source; stamp the header; show the viewer. Only the report class and the fill
    ''' method change between paths.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' IsNumeric is checked first so that the CDbl calls below never get text they cannot
        ' convert, such as "abc". That text shows the numeric message instead.
        If IsNumeric(Me.txtPercent.Text) Then
            ' Only exactly zero is rejected, so "0.00" gets the zero message. Negative values such
            ' as "-2.5" pass and go to the fill query unchanged.
            If CDbl(Me.txtPercent.Text) <> 0 Then
                Me.Cursor = Cursors.WaitCursor
                ' The report already shown in the viewer is closed and disposed before a new one
                ' takes its place.
                ReportViewer.CloseReport()
                ' Ticking Detailed always gives StyleQuoteDetailReport, whatever chkFiberFoam
                ' says. Otherwise chkFiberFoam picks StyleQuoteWithFiberReport over
                ' StyleQuoteReport. For example, Detailed off, the style option chosen and fiber
                ' on gives StyleQuoteWithFiberReport, filled by style ID.
                If chkDetailed.Checked = False Then
                    ' When optCustomer is not checked, the code falls to the style filter and
                    ' reads cmbStyle, without testing any other option control.
                    If Me.optCustomer.Checked = True Then
                        If Me.chkFiberFoam.Checked = False Then
                            Dim ds As New StyleListingReportDataSet
                            Dim da As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter
                            Dim rpt As New StyleQuoteReport
                            Dim txt As TextObject
                            ' The percent is passed as a Double and the combo's SelectedValue is
                            ' converted with CLng, so the customer combo's value must convert to a
                            ' whole number.
                            da.FillByCustomerIDNewRate(ds.StyleListing, CDbl(Me.txtPercent.Text), CLng(cmbCustomer.SelectedValue))
                            ' The data source is set only after the fill, so the report binds to
                            ' rows that are already loaded.
                            rpt.SetDataSource(ds)
                            ' The report definition must hold text objects named Company1 to
                            ' Company4, because each lookup result is used directly as a
                            ' TextObject.
                            txt = rpt.ReportDefinition.ReportObjects("Company1")
                            txt.Text = MDI.COMPANYNAME1
                            txt = rpt.ReportDefinition.ReportObjects("Company2")
                            txt.Text = MDI.COMPANYADDRESS1
                            txt = rpt.ReportDefinition.ReportObjects("Company3")
                            ' The third header line is built as city, comma, state, space, zip.
                            ' For example, Springfield, IL and 62701 give "Springfield, IL 62701".
                            txt.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                            txt = rpt.ReportDefinition.ReportObjects("Company4")
                            txt.Text = MDI.COMPANYPHONE
                            ' The report source and MDI parent are set before Show, so the viewer
                            ' opens already inside the MDI window and showing the new report.
                            ReportViewer.CrystalReportViewer1.ReportSource = rpt
                            ReportViewer.MdiParent = MDI
                            ReportViewer.Show()
                        Else
                            Dim ds As New StyleListingReportDataSet
                            Dim da As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter
                            ' The fiber-and-foam layout goes through the same customer fill query
                            ' and the same header objects as the plain quote.
                            Dim rpt As New StyleQuoteWithFiberReport
                            Dim txt As TextObject
                            da.FillByCustomerIDNewRate(ds.StyleListing, CDbl(Me.txtPercent.Text), CLng(cmbCustomer.SelectedValue))
                            rpt.SetDataSource(ds)
                            txt = rpt.ReportDefinition.ReportObjects("Company1")
                            txt.Text = MDI.COMPANYNAME1
                            txt = rpt.ReportDefinition.ReportObjects("Company2")
                            txt.Text = MDI.COMPANYADDRESS1
                            txt = rpt.ReportDefinition.ReportObjects("Company3")
                            txt.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                            txt = rpt.ReportDefinition.ReportObjects("Company4")
                            txt.Text = MDI.COMPANYPHONE
                            ReportViewer.CrystalReportViewer1.ReportSource = rpt
                            ReportViewer.MdiParent = MDI
                            ReportViewer.Show()
                        End If
                    Else
                        If Me.chkFiberFoam.Checked = False Then
                            Dim ds As New StyleListingReportDataSet
                            Dim da As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter
                            Dim rpt As New StyleQuoteReport
                            Dim txt As TextObject
                            ' The style paths call FillByStyleIDNewRate with the cmbStyle value in
                            ' place of the customer ID. The percent argument is the same.
                            da.FillByStyleIDNewRate(ds.StyleListing, CDbl(Me.txtPercent.Text), CLng(Me.cmbStyle.SelectedValue))
                            rpt.SetDataSource(ds)
                            txt = rpt.ReportDefinition.ReportObjects("Company1")
                            txt.Text = MDI.COMPANYNAME1
                            txt = rpt.ReportDefinition.ReportObjects("Company2")
                            txt.Text = MDI.COMPANYADDRESS1
                            txt = rpt.ReportDefinition.ReportObjects("Company3")
                            txt.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                            txt = rpt.ReportDefinition.ReportObjects("Company4")
                            txt.Text = MDI.COMPANYPHONE
                            ReportViewer.CrystalReportViewer1.ReportSource = rpt
                            ReportViewer.MdiParent = MDI
                            ReportViewer.Show()
                        Else
                            Dim ds As New StyleListingReportDataSet
                            Dim da As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter
                            Dim rpt As New StyleQuoteWithFiberReport
                            Dim txt As TextObject
                            da.FillByStyleIDNewRate(ds.StyleListing, CDbl(Me.txtPercent.Text), CLng(Me.cmbStyle.SelectedValue))
                            rpt.SetDataSource(ds)
                            txt = rpt.ReportDefinition.ReportObjects("Company1")
                            txt.Text = MDI.COMPANYNAME1
                            txt = rpt.ReportDefinition.ReportObjects("Company2")
                            txt.Text = MDI.COMPANYADDRESS1
                            txt = rpt.ReportDefinition.ReportObjects("Company3")
                            txt.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                            txt = rpt.ReportDefinition.ReportObjects("Company4")
                            txt.Text = MDI.COMPANYPHONE
                            ReportViewer.CrystalReportViewer1.ReportSource = rpt
                            ReportViewer.MdiParent = MDI
                            ReportViewer.Show()
                        End If
                    End If
                Else
                    ' On the detailed paths chkFiberFoam is never read. Only the customer or style
                    ' choice changes the fill query.
                    If Me.optCustomer.Checked = True Then
                        Dim ds As New StyleListingReportDataSet
                        Dim da As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter
                        Dim rpt As New StyleQuoteDetailReport
                        Dim txt As TextObject
                        da.FillByCustomerIDNewRate(ds.StyleListing, CDbl(Me.txtPercent.Text), CLng(cmbCustomer.SelectedValue))
                        rpt.SetDataSource(ds)
                        txt = rpt.ReportDefinition.ReportObjects("Company1")
                        txt.Text = MDI.COMPANYNAME1
                        txt = rpt.ReportDefinition.ReportObjects("Company2")
                        txt.Text = MDI.COMPANYADDRESS1
                        txt = rpt.ReportDefinition.ReportObjects("Company3")
                        txt.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                        txt = rpt.ReportDefinition.ReportObjects("Company4")
                        txt.Text = MDI.COMPANYPHONE
                        ReportViewer.CrystalReportViewer1.ReportSource = rpt
                        ReportViewer.MdiParent = MDI
                        ReportViewer.Show()
                    Else
                        Dim ds As New StyleListingReportDataSet
                        Dim da As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter
                        Dim rpt As New StyleQuoteDetailReport
                        Dim txt As TextObject
                        da.FillByStyleIDNewRate(ds.StyleListing, CDbl(Me.txtPercent.Text), CLng(Me.cmbStyle.SelectedValue))
                        rpt.SetDataSource(ds)
                        txt = rpt.ReportDefinition.ReportObjects("Company1")
                        txt.Text = MDI.COMPANYNAME1
                        txt = rpt.ReportDefinition.ReportObjects("Company2")
                        txt.Text = MDI.COMPANYADDRESS1
                        txt = rpt.ReportDefinition.ReportObjects("Company3")
                        txt.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                        txt = rpt.ReportDefinition.ReportObjects("Company4")
                        txt.Text = MDI.COMPANYPHONE
                        ReportViewer.CrystalReportViewer1.ReportSource = rpt
                        ReportViewer.MdiParent = MDI
                        ReportViewer.Show()
                    End If
                End If
                ' The cursor goes back to normal only after the viewer has been shown. The two
                ' message paths never set the wait cursor.
                Me.Cursor = Cursors.Default
            Else
                ' Reached when the text is numeric but equals zero. No report is built and the
                ' viewer keeps whatever it showed before.
                MessageBox.Show("Percent field cannot be 0.", "Invalid Percent", MessageBoxButtons.OK)
            End If
        Else
            ' Reached when the text is not numeric. The form stays open so the value can be
            ' corrected.
            MessageBox.Show("Percent field must be numeric.", "Invalid Percent", MessageBoxButtons.OK)
        End If
    End Sub

    ''' <summary>
    ''' Both tables are filled once, when the form loads, and hold only active rows. Customers or
    ''' styles added later appear only after the form is opened again.
    ''' </summary>
    Private Sub CustomerPriceChangeTrialScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerTableAdapter.FillByActive(Me.CustomerDataSet.Customer)
        Me.StyleTableAdapter.FillByActiveOnly(Me.StyleEntryDataSet.Style)
    End Sub
End Class
