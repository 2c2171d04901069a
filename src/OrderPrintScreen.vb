''' <summary>
''' Collects, for one order, a copy count, printer, print flag and PDF flag for each of sixteen
''' reports, then runs every report in turn when Print is clicked. Each report call sits in its own
''' retry loop; the PDFs that report success are collected, merged into one
''' "&lt;OrderID&gt;-Reports.pdf" file under MDI.PDFLOCATION, and then deleted. SetOrderID has to be
''' called before Print, because OrderID is both the report key and the PDF file-name prefix. Load
''' fills every printer dropdown, the bulk buttons tick or clear the print boxes or the PDF boxes,
''' and every way out of the form re-enables OrderNavigator.
''' </summary>
Public Class OrderPrintScreen
    ''' <summary>
    ''' Set only through SetOrderID; until then it keeps the Long default of 0, and that is what the
    ''' reports and the PDF names would use.
    ''' </summary>
    Dim OrderID As Long

    Private Sub OrderPrintScreen_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Covers closing through the window's close button; the Cancel and Print paths call
        ' Dispose instead and re-enable OrderNavigator themselves.
        OrderNavigator.Enabled = True
    End Sub

    Public Sub SetOrderID(ID As Long)
        OrderID = ID
        ' Assigning a Long to a Text property depends on implicit conversion, so this line
        ' compiles only with Option Strict Off.
        txtOrderID.Text = OrderID
    End Sub
    Private Sub OrderPrintScreen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Assign printers to dropdown menus
        Dim strPrinter As String
        ' InstalledPrinters yields printer names as strings, and the same name goes into all
        ' sixteen dropdowns so each report can be sent to a different printer.
        For Each strPrinter In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cmbCSAll.Items.Add(strPrinter)
            cmbCSCushions.Items.Add(strPrinter)
            cmbCSGlue.Items.Add(strPrinter)
            cmbCSFiber.Items.Add(strPrinter)
            cmbCSParts.Items.Add(strPrinter)
            cmbCSCushionParts.Items.Add(strPrinter)
            cmbPSCushions.Items.Add(strPrinter)
            cmbPSParts.Items.Add(strPrinter)
            cmbSFCushions.Items.Add(strPrinter)
            cmbSFParts.Items.Add(strPrinter)
            cmbLFiber.Items.Add(strPrinter)
            cmbLParts.Items.Add(strPrinter)
            cmbLGlue.Items.Add(strPrinter)
            cmbInvoice.Items.Add(strPrinter)
            cmbPSCushions2.Items.Add(strPrinter)
            cmbPSParts2.Items.Add(strPrinter)
        Next
        ' Runs after the dropdowns hold the printer list, and loads only the PrinterSetup rows
        ' whose PC name matches My.Computer.Name.
        PrinterSetupTableAdapter.FillByPCName(Me.PrinterSetupDataSet.PrinterSetup, My.Computer.Name)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Dispose does not raise FormClosing, so the next line has to re-enable OrderNavigator
        ' explicitly.
        Me.Dispose()
        OrderNavigator.Enabled = True
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' The wait cursor stays on through all sixteen reports and the merge, and is restored just
        ' before the form is disposed.
        Cursor = Cursors.WaitCursor
        'Run reports.
        'Cut Sheet - All
        Dim iError As Short = 0
        ' Holds the full paths of PDFs whose report call returned exactly 1; it is the input to
        ' both the merge and the delete loop.
        Dim aPDFList As New List(Of String)
        Dim count As Long = 0
        ' The loops stop only once count > MaxTries, so a report that keeps failing is attempted
        ' six times, not five.
        Dim MaxTries As Long = 5
        aPDFList.Clear()
        'Cut Sheet - All
        count = 0
        ' Each report block follows the same pattern: retry while the call returns a negative
        ' value, report the failure once after the last try, and record the PDF only when the
        ' result is 1 and its PDF box is ticked.
        Do
            count = count + 1
            ' CLng on a blank or non-numeric copies box throws, and nothing here catches it, so
            ' the handler stops with the wait cursor still set. IIf evaluates both branches and
            ' passes a name such as "1234-1.pdf" for order 1234, or an empty name when the PDF box
            ' is clear.
            iError = CutSheetsReportPrint("ALL", OrderID, CLng(txtCSAll.Text), cmbCSAll.Text, chkCSAll.Checked, IIf(chkCSAllPDF.Checked, OrderID & "-1.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        ' Reached only after the loop gives up. A failure on every try leaves count at 6, so the
        ' message reads "failed to print 6 times".
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        ' The stored path is plain concatenation, so MDI.PDFLOCATION must carry its own trailing
        ' separator to match where the report wrote the file. A non-negative result other than 1
        ' stops the retries but adds no PDF.
        If ((iError = 1) And chkCSAllPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-1.pdf")
        End If
        'Cut Sheet - Cushions
        count = 0
        Do
            count = count + 1
            iError = CutSheetsReportPrint("CUSHIONS", OrderID, CLng(txtCSCushions.Text), cmbCSCushions.Text, chkCSCushions.Checked, IIf(chkCSCushionsPDF.Checked, OrderID & "-2.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkCSCushionsPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-2.pdf")
        End If
        'Cut Sheet - Glue
        count = 0
        Do
            count = count + 1
            iError = CutSheetsReportPrint("GLUE", OrderID, CLng(txtCSGlue.Text), cmbCSGlue.Text, chkCSGlue.Checked, IIf(chkCSGluePDF.Checked, OrderID & "-3.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkCSGluePDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-3.pdf")
        End If
        'Cut Sheet - Fiber
        count = 0
        Do
            count = count + 1
            iError = CutSheetsReportPrint("FIBER", OrderID, CLng(txtCSFiber.Text), cmbCSFiber.Text, chkCSFIber.Checked, IIf(chkCSFIberPDF.Checked, OrderID & "-4.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkCSFIberPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-4.pdf")
        End If
        'Cut Sheet - Parts
        count = 0
        Do
            count = count + 1
            iError = CutSheetsReportPrint("PARTS", OrderID, CLng(txtCSParts.Text), cmbCSParts.Text, chkCSParts.Checked, IIf(chkCSPartsPDF.Checked, OrderID & "-5.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkCSPartsPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-5.pdf")
        End If

        'Cut Sheet - Cushion Parts
        count = 0
        Do
            count = count + 1
            ' The only block that calls CutSheetsReportPrint2. Its "-16" suffix keeps every
            ' report's file name distinct, so no PDF overwrites another before the merge.
            iError = CutSheetsReportPrint2("CUSHION PARTS", OrderID, CLng(txtCSCushionParts.Text), cmbCSCushionParts.Text, chkCSCushionParts.Checked, IIf(chkCSCushionPartsPDF.Checked, OrderID & "-16.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkCSCushionPartsPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-16.pdf")
        End If
        'Plain Shipper - Cushions
        count = 0
        Do
            count = count + 1
            ' The last argument is False here, while the address shipper blocks below pass True
            ' with the same report kinds. The two pairs use separate controls and the suffixes
            ' -6/-7 versus -14/-15.
            iError = ShipperReportPrint("CUSHIONS", OrderID, CLng(txtPSCushions.Text), cmbPSCushions.Text, chkPSCushions.Checked, IIf(chkPSCushionsPDF.Checked, OrderID & "-6.pdf", ""), False)
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkPSCushionsPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-6.pdf")
        End If
        'Plain Shipper - Parts
        count = 0
        Do
            count = count + 1
            iError = ShipperReportPrint("PARTS", OrderID, CLng(txtPSParts.Text), cmbPSParts.Text, chkPSParts.Checked, IIf(chkPSPartsPDF.Checked, OrderID & "-7.pdf", ""), False)
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkPSPartsPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-7.pdf")
        End If
        'Address Shipper - Cushions
        count = 0
        Do
            count = count + 1
            ' Uses the controls ending in 2; the PDF checkbox names put the 2 after "PDF"
            ' (chkPSCushionsPDF2), unlike the print box chkPSCushions2.
            iError = ShipperReportPrint("CUSHIONS", OrderID, CLng(txtPSCushions2.Text), cmbPSCushions2.Text, chkPSCushions2.Checked, IIf(chkPSCushionsPDF2.Checked, OrderID & "-14.pdf", ""), True)
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkPSCushionsPDF2.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-14.pdf")
        End If
        'Address Shipper - Parts
        count = 0
        Do
            count = count + 1
            iError = ShipperReportPrint("PARTS", OrderID, CLng(txtPSParts2.Text), cmbPSParts2.Text, chkPSParts2.Checked, IIf(chkPSPartsPDF2.Checked, OrderID & "-15.pdf", ""), True)
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkPSPartsPDF2.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-15.pdf")
        End If

        'Shipper Form - Cushions
        count = 0
        Do
            count = count + 1
            ' The shipper form makes the same ShipperReportPrint call as the plain shipper, with
            ' False. Only its own copies box, printer, check boxes and the "-8" suffix tell the
            ' two apart.
            iError = ShipperReportPrint("CUSHIONS", OrderID, CLng(txtSFCushions.Text), cmbSFCushions.Text, chkSFCushions.Checked, IIf(chkSFCushionsPDF.Checked, OrderID & "-8.pdf", ""), False)
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkSFCushionsPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-8.pdf")
        End If
        'Shipper Form - Parts
        count = 0
        Do
            count = count + 1
            iError = ShipperReportPrint("PARTS", OrderID, CLng(txtSFParts.Text), cmbSFParts.Text, chkSFParts.Checked, IIf(chkSFPartsPDF.Checked, OrderID & "-9.pdf", ""), False)
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkSFPartsPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-9.pdf")
        End If
        'Labels - Fiber
        count = 0
        Do
            count = count + 1
            ' The label reports use LabelReportPrint, with the same argument order as the cut
            ' sheet calls.
            iError = LabelReportPrint("FIBER", OrderID, CLng(txtLFiber.Text), cmbLFiber.Text, chkLFiber.Checked, IIf(chkLFiberPDF.Checked, OrderID & "-10.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkLFiberPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-10.pdf")
        End If
        'Labels - Parts
        count = 0
        Do
            count = count + 1
            iError = LabelReportPrint("PARTS", OrderID, CLng(txtLParts.Text), cmbLParts.Text, chkLParts.Checked, IIf(chkLPartsPDF.Checked, OrderID & "-11.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkLPartsPDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-11.pdf")
        End If
        'Labels - Glue
        count = 0
        Do
            count = count + 1
            iError = LabelReportPrint("GLUE", OrderID, CLng(txtLGlue.Text), cmbLGlue.Text, chkLGlue.Checked, IIf(chkLGluePDF.Checked, OrderID & "-12.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkLGluePDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-12.pdf")
        End If
        'Invoice
        count = 0
        Do
            count = count + 1
            ' InvoiceReportPrint takes no report-kind string; otherwise the retry and PDF logic is
            ' unchanged.
            iError = InvoiceReportPrint(OrderID, CLng(txtInvoice.Text), cmbInvoice.Text, chkInvoice.Checked, IIf(chkInvoicePDF.Checked, OrderID & "-13.pdf", ""))
        Loop While (Not (iError >= 0) And Not (count > MaxTries))
        If iError < 0 Then
            MsgBox("The reports failed to print " & count & " times.")
        End If
        If ((iError = 1) And chkInvoicePDF.Checked) Then
            aPDFList.Add(MDI.PDFLOCATION & OrderID & "-13.pdf")
        End If
        'Archive the file
        MergePdfFiles(aPDFList, MDI.PDFLOCATION & OrderID & "-Reports.pdf")
        'Delete single aPDFList files
        For Each MyFile As String In aPDFList
            ' Runs only after MergePdfFiles returns, so the merged "-Reports.pdf" is the only file
            ' kept. The merge is called even when aPDFList is empty, for example when no PDF box
            ' is ticked.
            DeleteFile(MyFile)
        Next
        Cursor = Cursors.Default
        ' As with Cancel, Dispose does not fire FormClosing, hence the explicit re-enable that
        ' follows.
        Me.Dispose()
        OrderNavigator.Enabled = True
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles txtCSGlue.TextChanged

    End Sub

    Private Sub btnCheck_Click(sender As Object, e As EventArgs) Handles btnCheck.Click
        ' Sets only the sixteen print boxes. The PDF boxes have their own buttons, because each
        ' report call receives the print flag and the PDF file name as separate arguments.
        chkCSAll.Checked = True
        chkCSCushions.Checked = True
        chkCSGlue.Checked = True
        chkCSFIber.Checked = True
        chkCSParts.Checked = True
        chkCSCushionParts.Checked = True
        chkPSCushions.Checked = True
        chkPSParts.Checked = True
        chkSFCushions.Checked = True
        chkSFParts.Checked = True
        chkLFiber.Checked = True
        chkLParts.Checked = True
        chkLGlue.Checked = True
        chkInvoice.Checked = True
        chkPSCushions2.Checked = True
        chkPSParts2.Checked = True
    End Sub

    Private Sub btnUncheck_Click(sender As Object, e As EventArgs) Handles btnUncheck.Click
        ' Clears the same sixteen print boxes set by btnCheck and leaves every PDF box as it was.
        chkCSAll.Checked = False
        chkCSCushions.Checked = False
        chkCSGlue.Checked = False
        chkCSFIber.Checked = False
        chkCSParts.Checked = False
        chkCSCushionParts.Checked = False
        chkPSCushions.Checked = False
        chkPSParts.Checked = False
        chkSFCushions.Checked = False
        chkSFParts.Checked = False
        chkLFiber.Checked = False
        chkLParts.Checked = False
        chkLGlue.Checked = False
        chkInvoice.Checked = False
        chkPSCushions2.Checked = False
        chkPSParts2.Checked = False
    End Sub

    Private Sub btnCheckPDF_Click(sender As Object, e As EventArgs) Handles btnCheckPDF.Click
        ' Ticks all sixteen PDF boxes. Each one decides both whether a file name is passed to its
        ' report and whether that file is added to the merge list.
        chkCSAllPDF.Checked = True
        chkCSCushionsPDF.Checked = True
        chkCSGluePDF.Checked = True
        chkCSFIberPDF.Checked = True
        chkCSPartsPDF.Checked = True
        chkCSCushionPartsPDF.Checked = True
        chkPSCushionsPDF.Checked = True
        chkPSPartsPDF.Checked = True
        chkSFCushionsPDF.Checked = True
        chkSFPartsPDF.Checked = True
        chkLFiberPDF.Checked = True
        chkLPartsPDF.Checked = True
        chkLGluePDF.Checked = True
        chkInvoicePDF.Checked = True
        chkPSCushionsPDF2.Checked = True
        chkPSPartsPDF2.Checked = True
    End Sub

    Private Sub btnUnCheckPDF_Click(sender As Object, e As EventArgs) Handles btnUnCheckPDF.Click
        ' Clears every PDF box, so every report gets an empty file name and aPDFList stays empty
        ' for the merge.
        chkCSAllPDF.Checked = False
        chkCSCushionsPDF.Checked = False
        chkCSGluePDF.Checked = False
        chkCSFIberPDF.Checked = False
        chkCSPartsPDF.Checked = False
        chkCSCushionPartsPDF.Checked = False
        chkPSCushionsPDF.Checked = False
        chkPSPartsPDF.Checked = False
        chkSFCushionsPDF.Checked = False
        chkSFPartsPDF.Checked = False
        chkLFiberPDF.Checked = False
        chkLPartsPDF.Checked = False
        chkLGluePDF.Checked = False
        chkInvoicePDF.Checked = False
        chkPSCushionsPDF2.Checked = False
        chkPSPartsPDF2.Checked = False
    End Sub
End Class
