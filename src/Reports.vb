' Builds each report for the program from a typed dataset that a table adapter fills from the
' database, then either shows it in the shared ReportViewer form or prints and exports it
' directly. The Sub routines fill the data, call SetDataSource, and overwrite named text objects,
' mostly the Company1 to Company4 letterhead from MDI's company fields. Some also suppress or show
' sections; they then call CloseReport on the viewer, assign the new ReportSource and show it as
' an MDI child. The Function routines instead print to a named printer and/or export a PDF under
' MDI.PDFLOCATION, return 1, 0 or -1, and close and dispose the report and dataset in Finally.
' Every text object or section looked up by name has to exist in that report's design, because no
' routine checks a lookup before setting Text or suppression on it.
Imports System.Data.SqlClient

Module Reports

    ''' <summary>
    ''' Shows one customer's sales, summarised by style, for a date range in the viewer. StartDate
    ''' and EndDate arrive as strings and are used twice without conversion, as the fill parameters
    ''' and inside the txtCustomer heading. Whatever text the caller passes is therefore both the
    ''' query bound and what the reader sees.
    ''' </summary>
    Public Sub CustomerSalesByStyleSummaryRpt(ByVal CustomerID As Long, ByVal CustomerName As String, ByVal StartDate As String, ByVal EndDate As String)

        Dim datset As New StyleListingReportDataSet
        Dim CustomerSalesByStyleSummaryTA As New StyleListingReportDataSetTableAdapters.CustomerStyleSummaryTableAdapter
        Dim T_report As New CustomerSalesByStyleSummaryReport

        ' The fill target is the CustomerStyleSummaryDataTable of a fresh
        ' StyleListingReportDataSet. The whole dataset is then bound to the report, so its other
        ' tables are present but hold no rows.
        CustomerSalesByStyleSummaryTA.FillByCustomerIDAndDate(datset.CustomerStyleSummaryDataTable, CustomerID, StartDate, EndDate)
        T_report.SetDataSource(datset)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject

        ' The four Company objects form the letterhead repeated throughout this module. Each is
        ' fetched by name, cast to TextObject and overwritten. The third line is built as city, a
        ' comma and space, state, a space, then zip. Text1 can be reused because each object's
        ' Text is set before the next lookup replaces the reference.
        Text1 = CType(T_report.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(T_report.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(T_report.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(T_report.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        Text1 = CType(T_report.ReportDefinition.ReportObjects("txtCustomer"), CrystalDecisions.CrystalReports.Engine.TextObject)
        ' The heading reads customer name, a space, the start text, " - ", then the end text, all
        ' exactly as passed in.
        Text1.Text = CustomerName & " " & StartDate & " - " & EndDate

        ' The report object is handed to the viewer and is not closed or disposed here, because
        ' the viewer still renders from it. Showing another report through this viewer closes and
        ' disposes this one.
        ReportViewer.CloseReport()
        ' ReportSource is assigned only after CloseReport, so the close call releases the report
        ' previously on screen, not this freshly built one.
        ReportViewer.CrystalReportViewer1.ReportSource = T_report
        ' Setting MdiParent before Show opens the viewer as a child window inside MDI rather than
        ' as a separate top-level form.
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub


    ''' <summary>
    ''' Shows the load sheet for one LoadSheetID in the viewer, optionally with a three-line address
    ''' block in Section2. Unlike the other viewer routines, it wraps the work in Try. A failure in
    ''' the fill, a name lookup or a viewer call therefore ends in a message box instead of
    ''' propagating, and the steps after the failing line are skipped.
    ''' </summary>
    Public Sub LoadSheetReportPrint(ByVal LoadSheetID As Long, ByVal PrintAddress As Boolean)
        ' LOADSHEET REPORT
        Dim ret As Short = 0

        Dim dsLoadSheetPrint As New LoadSheetPrintDataSet
        Dim adpLoadSheetPrint As New LoadSheetPrintDataSetTableAdapters.LoadSheetPrintTableAdapter

        Dim dst As New LoadSheetReport

        Try
            ' No row-count check follows, so a LoadSheetID with no rows still opens the viewer
            ' with an empty report.
            adpLoadSheetPrint.FillByLoadSheetID(dsLoadSheetPrint.LoadSheetPrintDataTable, LoadSheetID)

            dst.SetDataSource(dsLoadSheetPrint)

            ' PrintAddress decides both the text and the visibility of Text3, Text9 and Text11.
            ' When True, they get one of three fixed address blocks and are unsuppressed. When
            ' False, their text is left as designed and they are only suppressed, so the
            ' design-time text is not shown.
            If PrintAddress = True Then

                Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject

                ' MDI.COPYDB is compared with two literal values, and any other value takes the
                ' Else branch and its third address block. The objects therefore never become
                ' visible with design-time text in this routine.
                If MDI.COPYDB = "North Carolina" Then
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text3"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "Example Cushion Company"
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text9"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "100 Example Street"
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text11"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "Anytown, ST 00001"
                ElseIf MDI.COPYDB = "Cleveland" Then
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text3"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "Sample Supply Company"
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text9"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "200 Sample Avenue"
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text11"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "Othertown, ST 00002"
                Else
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text3"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "Sample Supply Company"
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text9"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "Drawer 100"
                    Text1 = CType(dst.ReportDefinition.ReportObjects("Text11"), CrystalDecisions.CrystalReports.Engine.TextObject)
                    Text1.Text = "Elsewhere, ST 00003"
                End If
                ' Text is set through ReportDefinition.ReportObjects but visibility through
                ' Section2.ReportObjects. These three objects must therefore sit in Section2 of
                ' LoadSheetReport for both lookups to find them.
                dst.Section2.ReportObjects("Text3").ObjectFormat.EnableSuppress = False
                dst.Section2.ReportObjects("Text9").ObjectFormat.EnableSuppress = False
                dst.Section2.ReportObjects("Text11").ObjectFormat.EnableSuppress = False
            Else
                dst.Section2.ReportObjects("Text3").ObjectFormat.EnableSuppress = True
                dst.Section2.ReportObjects("Text9").ObjectFormat.EnableSuppress = True
                dst.Section2.ReportObjects("Text11").ObjectFormat.EnableSuppress = True
            End If

            'viewer will handle printing only way to set number of copies to print
            ReportViewer.CloseReport()
            ReportViewer.CrystalReportViewer1.ReportSource = dst
            ReportViewer.MdiParent = MDI
            ReportViewer.Show()
        Catch ex As Exception
            ' ex.ToString includes the exception type, message and stack trace. The exception is
            ' not rethrown, so the caller cannot tell a failed load sheet from one that was shown.
            MsgBox(ex.ToString)
        Finally


        End Try

        'this code is used to hold code to be sure to be executed even through exceptions

    End Sub
    ''' <summary>
    ''' Shows the full coil inventory in the viewer. Fill takes no filter argument, so every row the
    ''' adapter's query returns is bound.
    ''' </summary>
    Public Sub CoilInventoryRpt()

        Dim datset As New CoilInventoryDataSet
        Dim CoilInventoryTA As New CoilInventoryDataSetTableAdapters.CoilInventoryTableAdapter
        Dim T_report As New CoilInventoryReport

        CoilInventoryTA.Fill(datset.CoilInventoryDataTable)
        T_report.SetDataSource(datset)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject

        Text1 = CType(T_report.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(T_report.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(T_report.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(T_report.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        Text1 = CType(T_report.ReportDefinition.ReportObjects("DateRange"), CrystalDecisions.CrystalReports.Engine.TextObject)
        ' Now is a Date assigned to a String property, so it is converted using the current
        ' culture's date and time format. The DateRange object thus shows when the report was
        ' generated rather than a range.
        Text1.Text = Now

        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = T_report
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub

    ''' <summary>
    ''' Shows the style history for one customer in the viewer with the standard letterhead. There
    ''' is no row-count check, so a CustomerID with no rows yields an empty report.
    ''' </summary>
    Public Sub CustomerStyleHistoryRpt(ByVal CustomerID As Long)

        Dim dsStyleList As New StyleListingReportDataSet
        Dim adpStyleList As New StyleListingReportDataSetTableAdapters.CustomerStyleHistoryTableAdapter

        Dim dst As New CustomerStyleHistoryReport

        ' The typed CustomerStyleHistory table is filled here, while the summary routine above
        ' fills CustomerStyleSummaryDataTable of the same dataset class. Each routine creates its
        ' own dataset instance, so they never share rows.
        adpStyleList.FillByCustomerID(dsStyleList.CustomerStyleHistory, CustomerID)

        dst.SetDataSource(dsStyleList)


        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub
    ''' <summary>
    ''' Shows the edit log for one style. It sets no text objects at all, so every text object in
    ''' StyleEditHistoryReport keeps its design-time content.
    ''' </summary>
    Public Sub EditHistoryReport(ByVal StyleID As Long)
        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleLogTableAdapter

        Dim dst As New StyleEditHistoryReport
        ' StyleLog rows for StyleID are bound through the whole StyleListingReportDataSet, and the
        ' viewer is shown straight afterwards with no further changes to the report.
        adpReports.FillByStyleID(dsReports.StyleLog, StyleID)


        dst.SetDataSource(dsReports)

        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()


        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject


    End Sub
    ''' <summary>
    ''' Shows a preview of one order in the viewer using the preview-specific fill. The functions
    ''' below, by contrast, print or export cut sheets, shipper forms, labels and invoices without a
    ''' viewer.
    ''' </summary>
    Public Sub PrintOrderPreview(ByVal OrderID As Long)


        Dim dsOrderPrint As New OrderPrintDataSet
        Dim adpOrderPrint As New OrderPrintDataSetTableAdapters.OrderPrintTableAdapter

        Dim dst As New OrderPreviewReport

        adpOrderPrint.FillByOrderIDForOrderPreview(dsOrderPrint.OrderPrint, OrderID)

        dst.SetDataSource(dsOrderPrint)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub
    ''' <summary>
    ''' Prints and/or exports the cut sheet for one order and reports the outcome as a Short. It
    ''' returns 1 when Export completed, and 0 when there were no rows or no PDFName was given,
    ''' although printing may still have happened. It returns -1 when any step threw. Nothing is
    ''' shown on screen, and the report, dataset and order adapter are released in Finally whatever
    ''' the outcome.
    ''' </summary>
    Public Function CutSheetsReportPrint(ByVal ReportType As String, ByVal OrderID As Long, ByVal Qty As Short, ByVal PrinterName As String, ByVal Print As Boolean, ByVal PDFName As String) As Short
        Dim ret As Short = 0

        Dim dsOrderPrint As New OrderPrintDataSet
        Dim adpOrderPrint As New OrderPrintDataSetTableAdapters.OrderPrintTableAdapter
        Dim adpFoamFiber As New OrderPrintDataSetTableAdapters.FoamFiberTotalTableAdapter

        Dim dst As New CutSheetReport

        Try
            ' ReportType picks the query. "ALL" fills the whole order plus the foam and fiber
            ' totals table. "CUSHIONS" and "PARTS" share the department query with department 1
            ' and 2, and "GLUE" and "FIBER" use their own queries. The comparison is exact, so
            ' "cushions" or any other string fills nothing, the row check below fails and the
            ' result is 0.
            If ReportType = "ALL" Then
                adpOrderPrint.FillByOrderID(dsOrderPrint.OrderPrint, OrderID)
                adpFoamFiber.FillByOrderID(dsOrderPrint.FoamFiberTotalDataTable, OrderID)
            ElseIf ReportType = "CUSHIONS" Then
                adpOrderPrint.FillByOrderIDAndDepartmentID(dsOrderPrint.OrderPrint, OrderID, 1)
            ElseIf ReportType = "GLUE" Then
                adpOrderPrint.FillByOrderIDAndGlueTrue(dsOrderPrint.OrderPrint, OrderID)
            ElseIf ReportType = "FIBER" Then
                adpOrderPrint.FillByOrderIDAndFiber(dsOrderPrint.OrderPrint, OrderID)
            ElseIf ReportType = "PARTS" Then
                adpOrderPrint.FillByOrderIDAndDepartmentID(dsOrderPrint.OrderPrint, OrderID, 2)
            End If

            ' Only OrderPrint rows decide whether a report is produced. An order with foam and
            ' fiber totals but no OrderPrint rows still returns 0.
            If dsOrderPrint.OrderPrint.Rows.Count > 0 Then

                dst.SetDataSource(dsOrderPrint)

                Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYNAME1
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYADDRESS1
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYPHONE
                Text1 = CType(dst.ReportDefinition.ReportObjects("ReportTitleField"), CrystalDecisions.CrystalReports.Engine.TextObject)
                ' The title carries ReportType as passed, so "GLUE" gives "CUT SHEET - GLUE".
                Text1.Text = "CUT SHEET - " & ReportType

                'set to common printer for all shop printers and set for 2 sided by shop manager in Control Panel
                If Print = True Then
                    ' The printer name is set on PrintOptions before PrintToPrinter so the job
                    ' goes to PrinterName. Qty is the copy count, True requests collated copies,
                    ' and the page bounds 0 and 0 select all pages.
                    dst.PrintOptions.PrinterName = PrinterName
                    dst.PrintToPrinter(Qty, True, 0, 0)
                End If


                ' Export does not depend on printing. With Print True and a PDFName, both happen,
                ' print first. With Print False and an empty PDFName, nothing is output and the
                ' result is 0, the same as for an order with no rows.
                If PDFName <> "" Then

                    ' The path is a plain concatenation with no separator inserted, so
                    ' MDI.PDFLOCATION must end in one or PDFName must begin with one. For example,
                    ' a location ending in a backslash plus "1234.pdf" puts that file directly
                    ' inside the folder.
                    Dim FileName As String = MDI.PDFLOCATION & PDFName
                    Dim diskfileoption As New CrystalDecisions.Shared.DiskFileDestinationOptions
                    diskfileoption.DiskFileName = FileName

                    With dst.ExportOptions
                        .DestinationOptions = diskfileoption
                        .ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
                        .ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat
                    End With

                    ' If Export throws, control jumps to Catch and the result is -1, even when the
                    ' print above already succeeded.
                    dst.Export()

                    ' ret becomes 1 only after Export returns without throwing, so a result of 1
                    ' means the export call completed.
                    ret = 1
                Else
                    ret = 0
                End If
                ' Text1 refers only to the last object fetched, ReportTitleField, so this disposes
                ' that one text object. The earlier references were overwritten without being
                ' disposed here.
                Text1.Dispose()
            Else
                ret = 0
            End If
        Catch ex As Exception
            ' The exception object is dropped, so the caller gets only -1 with no message or
            ' detail.
            ret = -1
        Finally
            ' Assigning to the function name sets its return value. Because there is no Return
            ' statement, whatever ret holds when Finally runs is what the caller receives on every
            ' path, including after an exception.
            CutSheetsReportPrint = ret

            ' These release calls sit in Finally, so they run on every path.
            dst.Close()
            dst.Dispose()
            dsOrderPrint.Dispose()
            adpOrderPrint.Dispose()

            ' GC.Collect forces a full collection, and WaitForPendingFinalizers blocks the calling
            ' thread until the finalizers it queued have run. The function does not return until
            ' that work finishes.
            GC.Collect() ' added these two lines to force release memory
            GC.WaitForPendingFinalizers() ' added these two lines to force release memory


        End Try
        'this code is used to hold code to be sure to be executed even through exceptions

    End Function

    ''' <summary>
    ''' Variant of the cut sheet output that always uses FillByOrderID2 and CutSheetReport2.
    ''' ReportType does not change the query here and only appears in the title, so any string
    ''' produces the same rows. Return codes and cleanup match CutSheetsReportPrint: 1 when Export
    ''' completed, 0 for no rows or no PDFName, and -1 on any exception.
    ''' </summary>
    Public Function CutSheetsReportPrint2(ByVal ReportType As String, ByVal OrderID As Long, ByVal Qty As Short, ByVal PrinterName As String, ByVal Print As Boolean, ByVal PDFName As String) As Short
        Dim ret As Short = 0

        Dim dsOrderPrint As New OrderPrintDataSet
        Dim adpOrderPrint As New OrderPrintDataSetTableAdapters.OrderPrintTableAdapter

        Dim dst As New CutSheetReport2

        Try
            adpOrderPrint.FillByOrderID2(dsOrderPrint.OrderPrint, OrderID)

            ' If OrderID has no rows, nothing is printed or exported and the result is 0, even
            ' when Print is True.
            If dsOrderPrint.OrderPrint.Rows.Count > 0 Then

                dst.SetDataSource(dsOrderPrint)

                Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYNAME1
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYADDRESS1
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYPHONE
                Text1 = CType(dst.ReportDefinition.ReportObjects("ReportTitleField"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = "CUT SHEET - " & ReportType

                'set to common printer for all shop printers and set for 2 sided by shop manager in Control Panel
                If Print = True Then
                    dst.PrintOptions.PrinterName = PrinterName
                    ' Same print call as the first cut sheet function: Qty collated copies of all
                    ' pages go to PrinterName.
                    dst.PrintToPrinter(Qty, True, 0, 0)
                End If


                If PDFName <> "" Then

                    Dim FileName As String = MDI.PDFLOCATION & PDFName
                    Dim diskfileoption As New CrystalDecisions.Shared.DiskFileDestinationOptions
                    diskfileoption.DiskFileName = FileName

                    With dst.ExportOptions
                        .DestinationOptions = diskfileoption
                        .ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
                        .ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat
                    End With

                    dst.Export()

                    ret = 1
                Else
                    ret = 0
                End If
                Text1.Dispose()
            Else
                ret = 0
            End If
        Catch ex As Exception
            ' As in the other functions, the exception is discarded and only -1 reaches the
            ' caller.
            ret = -1
        Finally
            CutSheetsReportPrint2 = ret

            dst.Close()
            dst.Dispose()
            dsOrderPrint.Dispose()
            adpOrderPrint.Dispose()

            GC.Collect() ' added these two lines to force release memory
            GC.WaitForPendingFinalizers() ' added these two lines to force release memory


        End Try
        'this code is used to hold code to be sure to be executed even through exceptions

    End Function
    ''' <summary>
    ''' Prints and/or exports the shipper form for one order, choosing rows by shipping report
    ''' number and optionally filling an address block. It returns the same 1, 0 and -1 results as
    ''' the cut sheet functions.
    ''' </summary>
    Public Function ShipperReportPrint(ByVal ReportType As String, ByVal OrderID As Long, ByVal Qty As Short, ByVal PrinterName As String, ByVal Print As Boolean, ByVal PDFName As String, ByVal PrintAddress As Boolean) As Short

        Dim ret As Short = 0

        Dim dsOrderPrint As New OrderPrintDataSet
        Dim adpOrderPrint As New OrderPrintDataSetTableAdapters.OrderPrintTableAdapter

        Dim dst As New ShipperReport

        Try
            ' "CUSHIONS" selects shipping report 1 and "PARTS" selects shipping report 2. Any
            ' other ReportType fills nothing, so the row check fails and the result is 0 without
            ' printing.
            If ReportType = "CUSHIONS" Then
                adpOrderPrint.FillByOrderIDAndShippingReportID(dsOrderPrint.OrderPrint, OrderID, 1)
            ElseIf ReportType = "PARTS" Then
                adpOrderPrint.FillByOrderIDAndShippingReportID(dsOrderPrint.OrderPrint, OrderID, 2)
            End If

            If dsOrderPrint.OrderPrint.Rows.Count > 0 Then

                dst.SetDataSource(dsOrderPrint)

                ' This block follows the load sheet routine's pattern, but it has only two address
                ' cases and no final Else.
                If PrintAddress = True Then
                    Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
                    ' When MDI.COPYDB matches neither literal, no text is set, yet the three
                    ' objects are still unsuppressed below. They then print with whatever text the
                    ' ShipperReport design holds.
                    If MDI.COPYDB = "North Carolina" Then
                        Text1 = CType(dst.ReportDefinition.ReportObjects("Text3"), CrystalDecisions.CrystalReports.Engine.TextObject)
                        Text1.Text = "Example Cushion Company"
                        Text1 = CType(dst.ReportDefinition.ReportObjects("Text9"), CrystalDecisions.CrystalReports.Engine.TextObject)
                        Text1.Text = "100 Example Street"
                        Text1 = CType(dst.ReportDefinition.ReportObjects("Text11"), CrystalDecisions.CrystalReports.Engine.TextObject)
                        Text1.Text = "Anytown, ST 00001"
                    ElseIf MDI.COPYDB = "Cleveland" Then
                        Text1 = CType(dst.ReportDefinition.ReportObjects("Text3"), CrystalDecisions.CrystalReports.Engine.TextObject)
                        Text1.Text = "Sample Supply Company"
                        Text1 = CType(dst.ReportDefinition.ReportObjects("Text9"), CrystalDecisions.CrystalReports.Engine.TextObject)
                        Text1.Text = "200 Sample Avenue"
                        Text1 = CType(dst.ReportDefinition.ReportObjects("Text11"), CrystalDecisions.CrystalReports.Engine.TextObject)
                        Text1.Text = "Othertown, ST 00002"
                    End If
                    dst.Section2.ReportObjects("Text3").ObjectFormat.EnableSuppress = False
                    dst.Section2.ReportObjects("Text9").ObjectFormat.EnableSuppress = False
                    dst.Section2.ReportObjects("Text11").ObjectFormat.EnableSuppress = False

                Else
                    ' With PrintAddress False, the objects are hidden and their text is left
                    ' untouched.
                    dst.Section2.ReportObjects("Text3").ObjectFormat.EnableSuppress = True
                    dst.Section2.ReportObjects("Text9").ObjectFormat.EnableSuppress = True
                    dst.Section2.ReportObjects("Text11").ObjectFormat.EnableSuppress = True

                End If


                'set to common printer for all shop printers and set for 2 sided by shop manager in Control Panel
                If Print = True Then
                    dst.PrintOptions.PrinterName = PrinterName
                    ' Qty collated copies of all pages go to PrinterName, which was set on
                    ' PrintOptions just before.
                    dst.PrintToPrinter(Qty, True, 0, 0)
                End If

                If PDFName <> "" Then

                    Dim FileName As String = MDI.PDFLOCATION & PDFName
                    Dim diskfileoption As New CrystalDecisions.Shared.DiskFileDestinationOptions
                    diskfileoption.DiskFileName = FileName

                    With dst.ExportOptions
                        .DestinationOptions = diskfileoption
                        .ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
                        .ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat
                    End With
                    ' The PDF is written from the same report instance that was just printed, so
                    ' both outputs carry the same rows and address settings.
                    dst.Export()
                    ret = 1
                Else
                    'No report to create
                    ret = 0
                End If
            Else
                'No report to create
                ret = 0
            End If
        Catch ex As Exception
            ' The exception detail is dropped, and the caller sees only -1.
            ret = -1
        Finally
            ' As in the other functions, the value in ret when Finally runs becomes the result,
            ' whichever path led here.
            ShipperReportPrint = ret

            dst.Close()
            dst.Dispose()

            dsOrderPrint.Dispose()
            adpOrderPrint.Dispose()

            GC.Collect() ' added these two lines to force release memory
            GC.WaitForPendingFinalizers() ' added these two lines to force release memory


        End Try
        'this code is used to hold code to be sure to be executed even through exceptions

    End Function

    ''' <summary>
    ''' Prints and/or exports one label per bundle for an order. Rows from the chosen query are
    ''' expanded into a second dataset, with one copy per full bundle plus one for any remainder.
    ''' Only that expanded set is bound to LabelReport2. Results are 1 when Export completed, 0 when
    ''' there are no labels or no PDFName, and -1 on any exception, including an overflow while
    ''' counting bundles.
    ''' </summary>
    Public Function LabelReportPrint(ByVal ReportType As String, ByVal OrderID As Long, ByVal Qty As Short, ByVal PrinterName As String, ByVal Print As Boolean, ByVal PDFName As String) As Short
        Dim ret As Short = 0

        Dim dsOrderPrint As New OrderPrintDataSet
        ' dsOrderPrint holds the rows from the query, while dsOrderPrint2 starts empty and
        ' receives the per-bundle copies. Its row count, not the source count, decides whether
        ' labels are produced.
        Dim dsOrderPrint2 As New OrderPrintDataSet

        Dim adpOrderPrint As New OrderPrintDataSetTableAdapters.OrderPrintTableAdapter
        Dim adpOrderPrint2 As New OrderPrintDataSetTableAdapters.OrderPrintTableAdapter

        Dim dst As LabelReport2

        dst = New LabelReport2
        Try
            ' An exact match on "GLUE", "FIBER" or "PARTS" selects the label query. Any other
            ' ReportType leaves the source empty, nothing is expanded, and the result is 0.
            If ReportType = "GLUE" Then
                adpOrderPrint.FillForLabelReportGlue(dsOrderPrint.OrderPrint, OrderID)
            ElseIf ReportType = "FIBER" Then
                adpOrderPrint.FillForLabelReportFiber(dsOrderPrint.OrderPrint, OrderID)
            ElseIf ReportType = "PARTS" Then
                adpOrderPrint.FillForLabelReportParts(dsOrderPrint.OrderPrint, OrderID)
            End If

            ' Quantities and the bundle counter are Long, while NumberOfBundles is Short. Under
            ' VB's default overflow checking, a quotient above 32767 raises an overflow that the
            ' Catch turns into -1.
            Dim TotalQty1, QtyPerBundle1, Bundle, BundleQty As Long
            Dim NumberOfBundles As Short
            Dim orderRow As OrderPrintDataSet.OrderPrintRow

            For Each orderRow In dsOrderPrint.OrderPrint
                ' The row's total piece count is the order quantity times the pieces per set.
                ' BundleQty starts at that total and is reduced once per full bundle, ending as
                ' the remainder.
                TotalQty1 = orderRow.Quantity * orderRow.QtyPerSet
                BundleQty = TotalQty1
                QtyPerBundle1 = orderRow.QtyPerBundle

                ' A row whose QtyPerBundle is zero or negative produces no labels at all. This
                ' check also keeps the integer division below from dividing by zero.
                If QtyPerBundle1 > 0 Then
                    ' Integer division drops the remainder. A total of 12 with 5 per bundle gives
                    ' 2 full bundles, and BundleQty falls from 12 to 7 to 2 across the loop.
                    NumberOfBundles = TotalQty1 \ QtyPerBundle1

                    ' Each pass imports an identical copy of the source row, which still carries
                    ' the original QtyPerBundle, so every full-bundle label shows the full bundle
                    ' size. When there are no full bundles, as with a total of 3 and a bundle size
                    ' of 5, the loop does not run.
                    For Bundle = 1 To NumberOfBundles
                        'create new row in duplicate style listing table

                        dsOrderPrint2.OrderPrint.ImportRow(orderRow)
                        BundleQty = BundleQty - QtyPerBundle1
                    Next

                    'create last row with partial bundle

                    If BundleQty > 0 Then
                        ' The remainder is written into the source row before importing because
                        ' ImportRow copies the row's current values, so the copy shows the partial
                        ' quantity. In the 12-by-5 case the third label gets 2, and in the 3-by-5
                        ' case the single label gets 3. An exact 10-by-5 leaves BundleQty at 0, so
                        ' no extra label is made. The source row in dsOrderPrint keeps the changed
                        ' value.
                        orderRow.QtyPerBundle = BundleQty
                        dsOrderPrint2.OrderPrint.ImportRow(orderRow)
                    End If

                End If
            Next


            ' The expanded table is what gets bound. Source rows that produced no labels, because
            ' their bundle size was not positive, do not count here.
            If dsOrderPrint2.OrderPrint.Rows.Count > 0 Then

                dst.SetDataSource(dsOrderPrint2)

                Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYNAME1
                ' Only Company1 and LabelType are set on the label, and LabelType shows ReportType
                ' exactly as passed.
                Text1 = CType(dst.ReportDefinition.ReportObjects("LabelType"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = ReportType

                'set to common printer for all shop printers and set for 2 sided by shop manager in Control Panel
                If Print = True Then
                    dst.PrintOptions.PrinterName = PrinterName
                    ' Prints Qty collated copies of the whole label run, all pages, to
                    ' PrinterName.
                    dst.PrintToPrinter(Qty, True, 0, 0)
                End If

                If PDFName <> "" Then

                    Dim FileName As String = MDI.PDFLOCATION & PDFName
                    Dim diskfileoption As New CrystalDecisions.Shared.DiskFileDestinationOptions
                    diskfileoption.DiskFileName = FileName

                    With dst.ExportOptions
                        .DestinationOptions = diskfileoption
                        .ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
                        .ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat
                    End With
                    dst.Export()
                    ret = 1
                Else
                    'No report to create
                    ret = 0
                End If
                ' Disposes only the LabelType text object, which Text1 last referred to.
                Text1.Dispose()
            Else
                'No report to create
                ret = 0
            End If
        Catch ex As Exception
            ' The exception, including any overflow from the bundle count, is discarded and only
            ' -1 is returned.
            ret = -1
        Finally
            ' The value set here is what the function returns, whichever path reached Finally.
            LabelReportPrint = ret

            dst.Close()
            dst.Dispose()
            ' Both datasets and both adapters are disposed here, together with the report closed
            ' above.
            dsOrderPrint.Dispose()
            adpOrderPrint.Dispose()

            dsOrderPrint2.Dispose()
            adpOrderPrint2.Dispose()

            GC.Collect() ' added these two lines to force release memory
            GC.WaitForPendingFinalizers() ' added these two lines to force release memory


        End Try
        'this code is used to hold code to be sure to be executed even through exceptions

    End Function

    ''' <summary>
    ''' Prints and/or exports the invoice for one order, with the standard letterhead plus a footer
    ''' message. It returns 1 when Export completed, 0 for no rows or no PDFName, and -1 on any
    ''' exception.
    ''' </summary>
    Public Function InvoiceReportPrint(ByVal OrderID As Long, ByVal Qty As Short, ByVal PrinterName As String, ByVal Print As Boolean, ByVal PDFName As String) As Short
        Dim ret As Short = 0

        Dim dsOrderPrint As New OrderPrintDataSet
        Dim adpOrderPrint As New OrderPrintDataSetTableAdapters.OrderPrintTableAdapter

        Dim dst As New InvoiceReport

        Try

            ' This is the same FillByOrderID query that the "ALL" cut sheet uses. The invoice is
            ' skipped with a result of 0 when the query returns no rows.
            adpOrderPrint.FillByOrderID(dsOrderPrint.OrderPrint, OrderID)

            If dsOrderPrint.OrderPrint.Rows.Count > 0 Then

                dst.SetDataSource(dsOrderPrint)

                Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYNAME1
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYADDRESS1
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
                Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYPHONE
                ' The footer takes MDI.COMPANYRECEIPTMESSAGE, so its text comes from the same
                ' source as the letterhead rather than from the report design.
                Text1 = CType(dst.ReportDefinition.ReportObjects("InvoiceFooter"), CrystalDecisions.CrystalReports.Engine.TextObject)
                Text1.Text = MDI.COMPANYRECEIPTMESSAGE

                'set to common printer for all shop printers and set for 2 sided by shop manager in Control Panel
                If Print = True Then
                    dst.PrintOptions.PrinterName = PrinterName
                    ' Qty collated copies of all pages go to PrinterName.
                    dst.PrintToPrinter(Qty, True, 0, 0)
                End If

                If PDFName <> "" Then

                    Dim FileName As String = MDI.PDFLOCATION & PDFName
                    Dim diskfileoption As New CrystalDecisions.Shared.DiskFileDestinationOptions
                    diskfileoption.DiskFileName = FileName

                    With dst.ExportOptions
                        .DestinationOptions = diskfileoption
                        .ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
                        .ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat
                    End With
                    dst.Export()
                    ret = 1
                Else
                    'No report to create
                    ret = 0
                End If
                ' Disposes the InvoiceFooter text object, the last one Text1 referred to.
                Text1.Dispose()
            Else
                'No report to create
                ret = 0
            End If
        Catch ex As Exception
            ' Only -1 reaches the caller, and the exception is neither logged nor shown here.
            ret = -1
        Finally
            ' The result is fixed from ret on every path, and then the report and data objects are
            ' released.
            InvoiceReportPrint = ret
            dst.Close()
            dst.Dispose()
            dsOrderPrint.Dispose()
            adpOrderPrint.Dispose()
            GC.Collect() ' added these two lines to force release memory
            GC.WaitForPendingFinalizers() ' added these two lines to force release memory


        End Try
        'this code is used to hold code to be sure to be executed even through exceptions

    End Function
    ''' <summary>
    ''' Shows the full terms list with the standard letterhead in the viewer; Fill takes no filter
    ''' argument.
    ''' </summary>
    Public Sub TermsListingReportPrint()

        Dim dsTerms As New TermsDataSet
        Dim adpTerms As New TermsDataSetTableAdapters.TermsTableAdapter

        Dim dst As New TermsListingReport

        adpTerms.Fill(dsTerms.Terms)

        dst.SetDataSource(dsTerms)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub
    ''' <summary>
    ''' Shows style listings in the viewer. Detail switches four sections on or off, and Active
    ''' picks both the query, when no StyleID is given, and the title. A non-zero StyleID restricts
    ''' the listing to that one style.
    ''' </summary>
    Public Sub StyleListingReportPrint(ByVal Detail As Boolean, ByVal Active As Boolean, Optional ByVal StyleID As Long = 0)


        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleListingReport

        ' The wait cursor is set on MDI while the fill and report setup run, and it is restored
        ' only after the viewer is shown.
        MDI.Cursor = Cursors.WaitCursor

        ' StyleID takes precedence over Active for the query, but Active still chooses the title
        ' below. StyleID 42 with Active False fills that single style yet titles the report
        ' "InActive".
        If StyleID <> 0 Then
            adpReports.FillByStyleID(dsReports.StyleListing, StyleID)
        Else
            If Active = True Then
                adpReports.Fill(dsReports.StyleListing)
            Else
                adpReports.FillByInActive(dsReports.StyleListing)
            End If

        End If


        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        ' Both branches target ReportTitleField, and only the suffix differs.
        If Active = True Then
            Text1 = CType(dst.ReportDefinition.ReportObjects("ReportTitleField"), CrystalDecisions.CrystalReports.Engine.TextObject)
            Text1.Text = "Style Listing Report - Active"
        Else

            Text1 = CType(dst.ReportDefinition.ReportObjects("ReportTitleField"), CrystalDecisions.CrystalReports.Engine.TextObject)
            Text1.Text = "Style Listing Report - InActive"
        End If

        ' Both branches set all four sections explicitly, so the outcome does not depend on the
        ' design. False hides the page header, Section3 and both detail sections, and True shows
        ' them.
        If Detail = False Then
            dst.ReportDefinition.Sections("PageHeaderSection1").SectionFormat.EnableSuppress = True
            dst.ReportDefinition.Sections("Section3").SectionFormat.EnableSuppress = True
            dst.ReportDefinition.Sections("DetailSection1").SectionFormat.EnableSuppress = True
            dst.ReportDefinition.Sections("DetailSection2").SectionFormat.EnableSuppress = True
        Else
            dst.ReportDefinition.Sections("PageHeaderSection1").SectionFormat.EnableSuppress = False
            dst.ReportDefinition.Sections("Section3").SectionFormat.EnableSuppress = False
            dst.ReportDefinition.Sections("DetailSection1").SectionFormat.EnableSuppress = False
            dst.ReportDefinition.Sections("DetailSection2").SectionFormat.EnableSuppress = False
        End If

        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        ' The cursor is restored after Show, so the wait cursor also covers opening the viewer.
        MDI.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Shows the production style description in the viewer for one style, one customer's styles,
    ''' or all styles, depending on which optional argument is non-zero.
    ''' </summary>
    Public Sub ProductionStyleDescriptionReportPrint(Optional ByVal StyleID As Long = 0, Optional ByVal CustomerID As Long = 0, Optional ByVal CustomerName As String = "")


        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New ProductionStyleDescriptionReport

        MDI.Cursor = Cursors.WaitCursor

        ' StyleID wins over CustomerID, and with both left at 0 every style the unfiltered Fill
        ' returns is shown.
        If StyleID <> 0 Then
            adpReports.FillByStyleID(dsReports.StyleListing, StyleID)
        ElseIf CustomerID <> 0 Then
            adpReports.FillByCustomerID(dsReports.StyleListing, CustomerID)
        Else
            adpReports.Fill(dsReports.StyleListing)
        End If

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE
        Text1 = CType(dst.ReportDefinition.ReportObjects("ReportTitleField"), CrystalDecisions.CrystalReports.Engine.TextObject)
        ' The title adds CustomerName whenever CustomerID is non-zero, even when StyleID was also
        ' given and the rows belong to that style alone.
        If CustomerID <> 0 Then
            Text1.Text = "Production Style Description Report - " & CustomerName
        Else
            Text1.Text = "Production Style Description Report"
        End If


        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Shows the short style listing for every row returned by the unfiltered Fill, with the
    ''' standard letterhead.
    ''' </summary>
    Public Sub StyleListingShortReportPrint()


        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleListingShortReport

        MDI.Cursor = Cursors.WaitCursor

        adpReports.Fill(dsReports.StyleListing)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Shows quote information for one style, using either the summary layout or the full quote
    ''' layout depending on SummaryOnly.
    ''' </summary>
    Public Sub StyleQuoteReportByStylePrint(ByVal StyleID As Long, ByVal SummaryOnly As Boolean)
        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        ' The variable is declared as the Crystal base ReportClass so that it can hold either
        ' report. The Company1 to Company4 lookups below therefore need those names in both
        ' StyleQuoteSummaryReport and StyleQuoteReport.
        Dim dst As CrystalDecisions.CrystalReports.Engine.ReportClass

        If SummaryOnly = True Then
            dst = New StyleQuoteSummaryReport
        Else
            dst = New StyleQuoteReport
        End If

        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByStyleID(dsReports.StyleListing, StyleID)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default


    End Sub
    ''' <summary>
    ''' Shows the detailed quote for one style with the standard letterhead.
    ''' </summary>
    Public Sub StyleQuoteDetailReportByStylePrint(ByVal StyleID As Long)
        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleQuoteDetailReport


        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByStyleID(dsReports.StyleListing, StyleID)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows the full quote report for all of one customer's styles, filling two sets of letterhead
    ''' objects and choosing a paging layout.
    ''' </summary>
    Public Sub StyleQuoteReportByCustomerPrint(ByVal CustomerID As Long, ByVal OneStylePerPage As Boolean)
        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleQuoteReport


        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByCustomerID(dsReports.StyleListing, CustomerID)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        ' The "b" objects are a second letterhead in the same report. Both sets get identical
        ' values, so the company details agree wherever either set appears.
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1b"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2b"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3b"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4b"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        ' With OneStylePerPage True, a page break follows GroupFooterSection2, PageHeaderSection1
        ' is shown and Section1 is hidden. False reverses all three, so exactly one of
        ' PageHeaderSection1 and Section1 is visible either way.
        If OneStylePerPage = True Then
            dst.GroupFooterSection2.SectionFormat.EnableNewPageAfter = True
            dst.PageHeaderSection1.SectionFormat.EnableSuppress = False
            dst.Section1.SectionFormat.EnableSuppress = True
        Else
            dst.GroupFooterSection2.SectionFormat.EnableNewPageAfter = False
            dst.PageHeaderSection1.SectionFormat.EnableSuppress = True
            dst.Section1.SectionFormat.EnableSuppress = False
        End If

        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Summary counterpart of the customer quote routine, with the same query, the same two
    ''' letterhead sets and the same paging switch. It is bound to StyleQuoteSummaryReport, which
    ''' must therefore contain the same named objects and sections.
    ''' </summary>
    Public Sub StyleQuoteReportByCustomerSummaryPrint(ByVal CustomerID As Long, ByVal OneStylePerPage As Boolean)
        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleQuoteSummaryReport


        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByCustomerID(dsReports.StyleListing, CustomerID)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1b"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2b"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3b"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4b"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        ' This is the same three-way switch as in the full version: a page break after
        ' GroupFooterSection2 with the page header on and Section1 off, or the reverse.
        If OneStylePerPage = True Then
            dst.GroupFooterSection2.SectionFormat.EnableNewPageAfter = True
            dst.PageHeaderSection1.SectionFormat.EnableSuppress = False
            dst.Section1.SectionFormat.EnableSuppress = True
        Else
            dst.GroupFooterSection2.SectionFormat.EnableNewPageAfter = False
            dst.PageHeaderSection1.SectionFormat.EnableSuppress = True
            dst.Section1.SectionFormat.EnableSuppress = False
        End If

        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Shows the detailed quote for every style of one customer, with the standard letterhead.
    ''' </summary>
    Public Sub StyleQuoteDetailReportByCustomerPrint(ByVal CustomerID As Long)
        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleQuoteDetailReport


        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByCustomerID(dsReports.StyleListing, CustomerID)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows the quote with fiber and foam for one style, with StyleID selecting the rows.
    ''' </summary>
    Public Sub StyleQuoteReportByStyleWithFiberAndFoamPrint(ByVal StyleID As Long)
        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleQuoteWithFiberReport

        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByStyleID(dsReports.StyleListing, StyleID)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Same report as the routine above, but filled with every style of one customer instead of a
    ''' single style.
    ''' </summary>
    Public Sub StyleQuoteReportByCustomerWithFiberAndFoamPrint(ByVal CustomerID As Long)
        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleQuoteWithFiberReport

        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByCustomerID(dsReports.StyleListing, CustomerID)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Shows one customer's styles in StyleListingByCustomerReport, using the FillByCustomerID
    ''' query and the standard letterhead.
    ''' </summary>
    Public Sub StyleByCustomerReportPrint(ByVal CustomerID As Long)

        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New StyleListingByCustomerReport

        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByCustomerID(dsReports.StyleListing, CustomerID)


        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default


    End Sub
    ''' <summary>
    ''' Uses the same dataset as the style-by-customer routine, but fills it through
    ''' FillByCustomerIDSortByPartNumber and shows it in PartNumberListingByCustomerReport.
    ''' </summary>
    Public Sub PartNumberByCustomerReportPrint(ByVal CustomerID As Long)

        Dim dsReports As New StyleListingReportDataSet
        Dim adpReports As New StyleListingReportDataSetTableAdapters.StyleListingTableAdapter

        Dim dst As New PartNumberListingByCustomerReport

        MDI.Cursor = Cursors.WaitCursor

        adpReports.FillByCustomerIDSortByPartNumber(dsReports.StyleListing, CustomerID)


        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE

        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()
        MDI.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' Shows the full customer listing with the standard letterhead. It takes no parameters, and
    ''' Fill gets no filter argument.
    ''' </summary>
    Public Sub CustomerListingReportPrint()

        Dim dsReports As New CustomerListingReportDataSet
        Dim adpReports As New CustomerListingReportDataSetTableAdapters.CustomerListingReportTableAdapter

        Dim dst As New CustomerListingReport

        adpReports.Fill(dsReports.CustomerListing)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE


        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub

    ''' <summary>
    ''' Shows the full fiber listing with the standard letterhead, using an unfiltered Fill.
    ''' </summary>
    Public Sub FiberListingReportPrint()

        Dim dsReports As New FiberListingReportDataSet
        Dim adpReports As New FiberListingReportDataSetTableAdapters.FiberListingReportTableAdapter

        Dim dst As New FiberListingReport

        adpReports.Fill(dsReports.FiberListing)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE


        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub

    ''' <summary>
    ''' Shows the full polyfoam listing with the standard letterhead, using an unfiltered Fill.
    ''' </summary>
    Public Sub PolyfoamListingReportPrint()

        Dim dsReports As New PolyfoamListingReportDataSet
        Dim adpReports As New PolyfoamListingReportDataSetTableAdapters.PolyfoamListingReportTableAdapter

        Dim dst As New PolyfoamListingReport

        adpReports.Fill(dsReports.PolyfoamListing)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE


        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub

    ''' <summary>
    ''' Shows open invoices. FillByOpenStatus takes only the target table, so the selection is fixed
    ''' by that query and cannot be narrowed by the caller.
    ''' </summary>
    Public Sub OpenInvoicesReportPrint()

        Dim dsReports As New OpenInvoicesReportDataSet
        Dim adpReports As New OpenInvoicesReportDataSetTableAdapters.OpenInvoicesReportTableAdapter

        Dim dst As New OpenInvoicesReport

        adpReports.FillByOpenStatus(dsReports.OpenInvoices)

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE


        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub

    ''' <summary>
    ''' Shows sales by customer for a date range, with Detail deciding whether two sections are
    ''' hidden.
    ''' </summary>
    Public Sub SalesByCustomerReportPrint(ByVal Detail As Boolean, ByVal StartDate As Date, ByVal EndDate As Date)

        Dim dsReports As New SalesByCustomerDataSet
        Dim adpReports As New SalesByCustomerDataSetTableAdapters.SalesByCustomerTableAdapter

        Dim dst As New SalesByCustomerReport

        ' Both dates are formatted as month/day/year text before the fill, which drops their time
        ' part. In .NET formatting "/" stands for the culture's date separator, so the exact
        ' characters depend on the current culture.
        adpReports.FillByDate(dsReports.SalesByCustomer, Format(StartDate, "MM/dd/yyyy"), Format(EndDate, "MM/dd/yyyy"))

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE
        ' The heading shows the same two formatted strings that were passed to the fill, joined by
        ' " - ".
        Text1 = CType(dst.ReportDefinition.ReportObjects("DateRange"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = Format(StartDate, "MM/dd/yyyy") & " - " & Format(EndDate, "MM/dd/yyyy")


        'allows additional control over the report size, positioning etc
        If Detail = False Then
            ' Only the False case changes anything. With Detail True, both sections keep whatever
            ' suppression the design sets, unlike the style listing routine, which sets each case
            ' explicitly.
            dst.ReportDefinition.Sections("GroupHeaderSection2").SectionFormat.EnableSuppress = True
            dst.ReportDefinition.Sections("Section3").SectionFormat.EnableSuppress = True

        End If


        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub
    ''' <summary>
    ''' Shows coil cushion sales for a date range in the viewer, covering whole days from the start
    ''' date through the end date.
    ''' </summary>
    Public Sub SalesByCoilCushionReportPrint(ByVal StartDate As Date, ByVal EndDate As Date)

        Dim dsReports As New CoilCushionSalesDataSet
        Dim adpReports As New CoilCushionSalesDataSetTableAdapters.CoilCushionSalesTableAdapter

        Dim dst As New CoilCushionSalesReport

        ' The time part of both dates is dropped and replaced with fixed times, so the start bound
        ' is midnight and the end bound is 23:59:59. The colons become the
        ' culture's time separator.
        adpReports.FillByDate(dsReports.CoilCushionSales, Format(StartDate, "MM/dd/yyyy 00:00:00"), Format(EndDate, "MM/dd/yyyy 23:59:59"))

        dst.SetDataSource(dsReports)

        Dim Text1 As CrystalDecisions.CrystalReports.Engine.TextObject
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company1"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYNAME1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company2"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYADDRESS1
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company3"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYCITY & ", " & MDI.COMPANYSTATE & " " & MDI.COMPANYZIP
        Text1 = CType(dst.ReportDefinition.ReportObjects("Company4"), CrystalDecisions.CrystalReports.Engine.TextObject)
        Text1.Text = MDI.COMPANYPHONE
        Text1 = CType(dst.ReportDefinition.ReportObjects("DateRange"), CrystalDecisions.CrystalReports.Engine.TextObject)
        ' The heading shows dates only, without the times used for the query bounds.
        Text1.Text = Format(StartDate, "MM/dd/yyyy") & " - " & Format(EndDate, "MM/dd/yyyy")


        'viewer will handle printing only way to set number of copies to print
        ReportViewer.CloseReport()
        ReportViewer.CrystalReportViewer1.ReportSource = dst
        ReportViewer.MdiParent = MDI
        ReportViewer.Show()

    End Sub

End Module
