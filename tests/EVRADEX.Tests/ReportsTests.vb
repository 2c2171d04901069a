Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Each test starts from Fresh, seeds only the rows it needs, and calls one report entry point of
''' the program. It then checks either the text the shared viewer renders or the PDF that entry
''' point writes under Main.PDFLOCATION. That text has the report class name on its first line, a
''' "[Table]" line before each table's rows, and rows written as "Column=value" parts joined by ";
''' ".
''' </summary>
Public Class ReportsTests
    ' ---- builders and readers ----

    ''' <summary>A fresh database, its company lines loaded as the program loads them, an empty viewer.</summary>
    Private Shared Sub Fresh()
        ' This must come first: the UPDATE and every insert a test makes afterwards go to the
        ' database it sets up.
        UseNewDatabase()
        ' There is no WHERE clause, so every CompanySetup row takes these values. They are the
        ' values Letterhead expects, with City, State and Zip printed together on one line.
        Scalar("UPDATE CompanySetup SET Name = 'Report Test Cushions', Address1 = '7 Mill Road', City = 'Sherman', State = 'TX', Zip = '75090', Phone = '(903) 555-0123'")
        ' This reloads the company lines after the UPDATE, so reports print the values just
        ' written rather than any copy loaded before.
        Global.EVRADEX.LoadCompanySetup()
        ' Clearing the source means a report left in the shared viewer by an earlier test cannot
        ' pass for this test's output.
        Global.EVRADEX.My.MyProject.Forms.ReportViewer.CrystalReportViewer1.ReportSource = Nothing
    End Sub

    ''' <summary>
    ''' These are the four heading lines every report tested through AssertHeading must print. The
    ''' third line is City, State and Zip joined as "City, ST Zip".
    ''' </summary>
    Private Shared ReadOnly Letterhead() As String = {"Report Test Cushions", "7 Mill Road", "Sherman, TX 75090", "(903) 555-0123"}

    ''' <summary>The text the viewer shows.</summary>
    Private Shared Function Shown() As String
        ' The viewer lives on the ReportViewer form's default instance, so every report the
        ' program opens and every read here go through this one control.
        Return Global.EVRADEX.My.MyProject.Forms.ReportViewer.CrystalReportViewer1.ReportText
    End Function

    Private Shared Function ShownReport() As ReportDocument
        ' CType throws InvalidCastException if the source is some other object. This cast gives
        ' tests access to section and object format flags such as EnableSuppress.
        Return CType(Global.EVRADEX.My.MyProject.Forms.ReportViewer.CrystalReportViewer1.ReportSource, ReportDocument)
    End Function

    Private Shared Function Lines(Text As String) As String()
        ' Carriage returns are dropped before splitting on line feeds, so CRLF and LF text give
        ' the same lines. A trailing newline leaves an empty last element.
        Return Text.Replace(ControlChars.Cr, "").Split(ControlChars.Lf)
    End Function

    ''' <summary>The shown report is of class Report, carries the four company lines and the Extra lines.</summary>
    Private Shared Sub AssertHeading(Text As String, Report As String, ParamArray Extra() As String)
        ' All(0) must equal the report class name exactly. Every other expected line only needs to
        ' match some whole line somewhere, because Assert.Contains on an array compares elements,
        ' not substrings.
        Dim All() As String = Lines(Text)
        Assert.Equal(Report, All(0))
        For Each Line As String In Letterhead.Concat(Extra)
            Assert.Contains(Line, All)
        Next
    End Sub

    ''' <summary>Column's value in every rendered row of Table, in order.</summary>
    Private Shared Function Values(Text As String, Table As String, Column As String) As List(Of String)
        Dim Result As New List(Of String)
        Dim InTable As Boolean = False
        For Each Line As String In Lines(Text)
            ' A bracketed line starts a table. InTable becomes True only for the requested table,
            ' so rows of any other table are skipped until a matching header appears again.
            If Line.StartsWith("[") AndAlso Line.EndsWith("]") Then
                InTable = (Line = "[" & Table & "]")
            ElseIf InTable AndAlso Line <> "" Then
                ' Each row splits on "; " into "Column=value" parts. For the row "Name=Coil A;
                ' Qty=12.5" and Column "Qty", the result gains "12.5". A row without that column
                ' adds nothing.
                For Each Part As String In Line.Split({"; "}, StringSplitOptions.None)
                    ' Testing for Column followed by "=" stops "Name" from matching a part such as
                    ' "ItemName=…". An empty value is still added as "", which the listing tests
                    ' expect for rows with no joined data.
                    If Part.StartsWith(Column & "=") Then Result.Add(Part.Substring(Column.Length + 1))
                Next
            End If
        Next
        Return Result
    End Function

    ''' <summary>Checks the file is a PDF and gives its text (pdftotext).</summary>
    Private Shared Function PdfText(FileName As String) As String
        ' Before any text is read, the file must exist and its first four bytes must be the ASCII
        ' PDF header.
        Assert.True(IO.File.Exists(FileName), FileName & " was not written")
        Assert.Equal("%PDF", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(FileName), 0, 4))
        ' This runs the pdftotext tool, which must be on the PATH. The "-" argument sends the text
        ' to standard output. UseShellExecute must be False for output to be redirected, and the
        ' quotes keep file names with spaces intact.
        Dim Info As New Diagnostics.ProcessStartInfo("pdftotext", """" & FileName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using P As Diagnostics.Process = Diagnostics.Process.Start(Info)
            ' Reading all output before WaitForExit keeps the child process from blocking on a
            ' full output pipe.
            Dim Result As String = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return Result
        End Using
    End Function

    ''' <summary>The ItemName of every order line printed in a PDF, sorted.</summary>
    Private Shared Function PdfItems(FileName As String) As String()
        ' Each "ItemName=" followed by word characters is one printed line. Duplicates are kept,
        ' which the label tests rely on. The ordinal sort makes the result independent of page
        ' layout.
        Return Text.RegularExpressions.Regex.Matches(PdfText(FileName), "\bItemName=(\w+)").Cast(Of Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value).OrderBy(Function(s) s, StringComparer.Ordinal).ToArray()
    End Function

    Private Shared Function NewCustomer(Name As String) As Int64
        ' Every helper here passes its values after the SQL in @p0, @p1 order and receives the
        ' Int64 that Insert returns, which the tests use as the new row's ID.
        Return Insert("INSERT INTO Customer (Name, InActive, EnteredBy, EnteredDate) VALUES (@p0, 0, 'admin', @p1)", Name, #1/2/2024#)
    End Function

    Private Shared Function NewStyle(Name As String, CustomerID As Int64, Optional InActive As Boolean = False) As Int64
        Return Insert("INSERT INTO Style (Name, CustomerID, InActive) VALUES (@p0, @p1, @p2)", Name, CustomerID, InActive)
    End Function

    Private Shared Function NewItem(StyleID As Int64, Name As String, Optional StyleItem As Integer = 1, Optional PartNumber As String = Nothing, Optional CoilCushion As Boolean = False) As Int64
        Return Insert("INSERT INTO StyleItems (StyleID, StyleItem, Name, CustomerPartNumber, CoilCushion) VALUES (@p0, @p1, @p2, @p3, @p4)", StyleID, StyleItem, Name, PartNumber, CoilCushion)
    End Function

    ''' <summary>An order with the values the order screen always saves.</summary>
    Private Shared Function NewOrder(CustomerID As Int64, OrderDate As Date, Optional Status As String = "Open", Optional Total As Double = 0, Optional AmountPaid As Double = 0) As Int64
        ' @p1 fills OrderDate, DeliveryDate and EnteredDate, and @p3 fills both Subtotal and
        ' Total, so Freight and Misc are 0 and a balance is Total − AmountPaid.
        Return Insert("INSERT INTO Orders (CustomerID, OrderDate, DeliveryDate, Status, Subtotal, Freight, Misc, Total, TotalCost, AmountPaid, EnteredBy, EnteredDate) VALUES (@p0, @p1, @p1, @p2, @p3, 0, 0, @p3, 0, @p4, 'admin', @p1)", CustomerID, OrderDate, Status, Total, AmountPaid)
    End Function

    Private Shared Sub NewLine(OrderID As Int64, ItemID As Int64, ItemNumber As Integer, StyleName As String, Quantity As Integer, Optional QtyPerSet As Integer = 1, Optional ItemName As String = Nothing)
        Insert("INSERT INTO OrdersItems (OrderID, ItemID, ItemNumber, StyleName, ItemName, Quantity, QtyPerSet) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", OrderID, ItemID, ItemNumber, StyleName, ItemName, Quantity, QtyPerSet)
    End Sub

    ''' <summary>
    ''' An order for the paperwork: CUSHION (department 1, shipper 1, fiber 2 and foam), PLAINPART
    ''' (department 2, shipper 2, labels of 6, 10 sets of 2, fiber 1 = none), GLUEPART (department 2,
    ''' glued, shipper 2, labels of 5, 5 pieces) and FIBERPAD (department 3, shipper 1, labels of 4, 8 pieces).
    ''' </summary>
    Private Shared Function PaperworkOrder() As Int64
        ' This row is inserted first so that, in a fresh Fiber table, it is the row PLAINPART's
        ' literal Fiber1ID of 1 refers to.
        Insert("INSERT INTO Fiber (Name) VALUES ('None')")
        Dim FiberID As Int64 = Insert("INSERT INTO Fiber (Name) VALUES ('PolyFiber')")
        Dim FoamID As Int64 = Insert("INSERT INTO Polyfoam (Name) VALUES ('SoftFoam')")
        Dim CustomerID As Int64 = NewCustomer("Paper Co")
        Dim StyleID As Int64 = NewStyle("Lounge", CustomerID)
        ' The twelve values are given in this column order: StyleID, StyleItem, Name,
        ' DepartmentID, Glue, ShippingReportID, PrintBundleLabel, QtyPerBundle, Fiber1ID,
        ' Fiber1BF, PolyfoamID and PolyfoamBF.
        Dim Sql As String = "INSERT INTO StyleItems (StyleID, StyleItem, Name, DepartmentID, Glue, ShippingReportID, PrintBundleLabel, QtyPerBundle, Fiber1ID, Fiber1BF, PolyfoamID, PolyfoamBF) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11)"
        ' CUSHION prints no bundle labels, and it is the only item with a real fiber and a foam.
        ' Those are what the FIBER cut sheet and the foam name checks rely on.
        Dim Cushion As Int64 = Insert(Sql, StyleID, 1, "CUSHION", 1, False, 1, False, 0, FiberID, 2.0, FoamID, 3.0)
        Dim PlainPart As Int64 = Insert(Sql, StyleID, 2, "PLAINPART", 2, False, 2, True, 6, 1, Nothing, Nothing, Nothing)
        Dim GluePart As Int64 = Insert(Sql, StyleID, 3, "GLUEPART", 2, True, 2, True, 5, Nothing, Nothing, Nothing, Nothing)
        Dim FiberPad As Int64 = Insert(Sql, StyleID, 4, "FIBERPAD", 3, False, 1, True, 4, Nothing, Nothing, Nothing, Nothing)
        Dim OrderID As Int64 = NewOrder(CustomerID, #3/5/2024#)
        NewLine(OrderID, Cushion, 1, "Lounge", 2, 1, "CUSHION")
        ' Ten sets of 2 make 20 pieces. With bundles of 6, the PARTS labels come out as 6, 6, 6
        ' and 2.
        NewLine(OrderID, PlainPart, 2, "Lounge", 10, 2, "PLAINPART")
        ' Five pieces in bundles of 5 give exactly one GLUE label.
        NewLine(OrderID, GluePart, 3, "Lounge", 5, 1, "GLUEPART")
        ' Eight pieces in bundles of 4 give two FIBER labels.
        NewLine(OrderID, FiberPad, 4, "Lounge", 8, 1, "FIBERPAD")
        Return OrderID
    End Function

    ' ---- master data listings ----

    <Fact>
    Public Sub CoilInventoryAndTermsListingsShowTheirRowsUnderTheLetterhead()
        Fresh()
        Insert("INSERT INTO CoilInventory (Name, Qty) VALUES ('Coil B', 4)")
        Insert("INSERT INTO CoilInventory (Name, Qty) VALUES ('Coil A', 12.5)")
        Insert("INSERT INTO Terms (Name, Days, DiscountDays, DiscountPercent, EnteredBy, EnteredDate) VALUES ('Net 30', 30, 10, 0.02, 'admin', @p0)", #1/2/2024#)
        Insert("INSERT INTO Terms (Name, Days, DiscountDays, DiscountPercent, EnteredBy, EnteredDate) VALUES ('COD', 0, 0, 0, 'admin', @p0)", #1/2/2024#)

        Global.EVRADEX.CoilInventoryRpt()
        AssertHeading(Shown(), "CoilInventoryReport")
        ' Coil A comes first although it was inserted second, so the listing is ordered by name.
        ' Quantities print without padding: 12.5 shows as "12.5" and 4 shows as "4".
        Assert.Equal({"Coil A", "Coil B"}, Values(Shown(), "CoilInventoryDataTable", "Name"))
        Assert.Equal({"12.5", "4"}, Values(Shown(), "CoilInventoryDataTable", "Qty"))

        Global.EVRADEX.TermsListingReportPrint()
        AssertHeading(Shown(), "TermsListingReport")
        Assert.Equal({"COD", "Net 30"}, Values(Shown(), "Terms", "Name"))
    End Sub

    <Fact>
    Public Sub CustomerFiberAndPolyfoamListingsJoinTheirTermsShipTosAndVendors()
        Fresh()
        Dim Terms As Int64 = Insert("INSERT INTO Terms (Name) VALUES ('Net 30')")
        Dim Zeta As Int64 = NewCustomer("Zeta Seating")
        Scalar("UPDATE Customer SET TermsID = @p0 WHERE ID = @p1", Terms, Zeta)
        NewCustomer("Alpha Chairs")
        Insert("INSERT INTO CustomerShipTo (CustomerID, ShipTo) VALUES (@p0, 'Dock B')", Zeta)
        Insert("INSERT INTO CustomerShipTo (CustomerID, ShipTo) VALUES (@p0, 'Dock A')", Zeta)
        Dim Vendor As Int64 = Insert("INSERT INTO Vendors (Name) VALUES ('Fill Supply')")
        Insert("INSERT INTO Fiber (Name, VendorID) VALUES ('Poly Fiber', @p0)", Vendor)
        Insert("INSERT INTO Fiber (Name) VALUES ('Bare Fiber')")
        Insert("INSERT INTO Polyfoam (Name, VendorID) VALUES ('Soft Foam', @p0)", Vendor)

        Global.EVRADEX.CustomerListingReportPrint()
        AssertHeading(Shown(), "CustomerListingReport")
        ' The second customer appears once per ship-to. The first customer, which has none, still
        ' gets one row with an empty ShipTo.
        Assert.Equal({"Alpha Chairs", "Zeta Seating", "Zeta Seating"}, Values(Shown(), "CustomerListing", "Name"))
        Assert.Equal({"", "Dock A", "Dock B"}, Values(Shown(), "CustomerListing", "ShipTo"))
        ' Expr1 holds the joined terms name. It is empty for the customer with no TermsID.
        Assert.Equal({"", "Net 30", "Net 30"}, Values(Shown(), "CustomerListing", "Expr1"))

        Global.EVRADEX.FiberListingReportPrint()
        AssertHeading(Shown(), "FiberListingReport")
        Assert.Equal({"Bare Fiber", "Poly Fiber"}, Values(Shown(), "FiberListing", "Name"))
        ' Bare Fiber has no VendorID but is still listed, with an empty vendor name.
        Assert.Equal({"", "Fill Supply"}, Values(Shown(), "FiberListing", "Expr1"))

        Global.EVRADEX.PolyfoamListingReportPrint()
        AssertHeading(Shown(), "PolyfoamListingReport")
        Assert.Equal({"Soft Foam"}, Values(Shown(), "PolyfoamListing", "Name"))
        Assert.Equal({"Fill Supply"}, Values(Shown(), "PolyfoamListing", "Expr1"))
    End Sub

    ' ---- style reports ----

    <Fact>
    Public Sub StyleListingsSplitActiveFromInactiveStyles()
        Fresh()
        Dim Acme As Int64 = NewCustomer("Acme")
        Dim Sofa As Int64 = NewStyle("Sofa", Acme)
        ' Seat has StyleItem 2 and Back has StyleItem 1. Back is expected first even though it was
        ' inserted after Seat.
        NewItem(Sofa, "Seat", 2)
        NewItem(Sofa, "Back", 1)
        NewItem(NewStyle("Old Sofa", Acme, InActive:=True), "Arm")

        ' The second argument chooses active (True) or inactive (False) styles and the heading
        ' suffix. The first argument controls whether detail sections are suppressed, as the next
        ' test shows.
        Global.EVRADEX.StyleListingReportPrint(False, True)
        AssertHeading(Shown(), "StyleListingReport", "Style Listing Report - Active")
        Assert.Equal({"Sofa", "Sofa"}, Values(Shown(), "StyleListing", "Name"))
        Assert.Equal({"Back", "Seat"}, Values(Shown(), "StyleListing", "StyleItemName"))
        Assert.Equal({"Acme", "Acme"}, Values(Shown(), "StyleListing", "CustomerName"))

        Global.EVRADEX.StyleListingReportPrint(False, False)
        AssertHeading(Shown(), "StyleListingReport", "Style Listing Report - InActive")
        Assert.Equal({"Old Sofa"}, Values(Shown(), "StyleListing", "Name"))

        Global.EVRADEX.StyleListingShortReportPrint()
        AssertHeading(Shown(), "StyleListingShortReport")
        Assert.Equal({"Back", "Seat"}, Values(Shown(), "StyleListing", "StyleItemName"))
    End Sub

    <Fact>
    Public Sub StyleListingDetailShowsTheDetailSectionsAndSummaryHidesThem()
        Fresh()
        ' With False as the first argument all four sections are suppressed. With True none of
        ' them are.
        Dim Sections() As String = {"PageHeaderSection1", "Section3", "DetailSection1", "DetailSection2"}
        Global.EVRADEX.StyleListingReportPrint(False, True)
        For Each Name As String In Sections
            Assert.True(ShownReport().ReportDefinition.Sections(Name).SectionFormat.EnableSuppress, Name)
        Next
        Global.EVRADEX.StyleListingReportPrint(True, True)
        For Each Name As String In Sections
            Assert.False(ShownReport().ReportDefinition.Sections(Name).SectionFormat.EnableSuppress, Name)
        Next
    End Sub

    <Fact>
    Public Sub ProductionStyleDescriptionListsAllStylesOrOneCustomersWithItsName()
        Fresh()
        Dim Acme As Int64 = NewCustomer("Acme")
        NewItem(NewStyle("Sofa", Acme), "Seat")
        NewItem(NewStyle("Bench", NewCustomer("Bolt")), "Pad")

        Global.EVRADEX.ProductionStyleDescriptionReportPrint()
        AssertHeading(Shown(), "ProductionStyleDescriptionReport", "Production Style Description Report")
        ' The expected order is not alphabetical.
        Assert.Equal({"Sofa", "Bench"}, Values(Shown(), "StyleListing", "Name"))

        ' Passing a customer ID and name limits the rows to that customer's styles and appends the
        ' name to the heading.
        Global.EVRADEX.ProductionStyleDescriptionReportPrint(0, Acme, "Acme")
        AssertHeading(Shown(), "ProductionStyleDescriptionReport", "Production Style Description Report - Acme")
        Assert.Equal({"Sofa"}, Values(Shown(), "StyleListing", "Name"))
    End Sub

    <Fact>
    Public Sub StylesAndPartNumbersByCustomerListOnlyThatCustomersStyles()
        Fresh()
        Dim Acme As Int64 = NewCustomer("Acme")
        NewItem(NewStyle("Sofa", Acme), "Seat", PartNumber:="P-200")
        NewItem(NewStyle("Chair", Acme), "Cushion", PartNumber:="P-100")
        ' This inactive style is left out of the by-customer style listing, which expects only
        ' Chair and Sofa.
        NewItem(NewStyle("Retired", Acme, InActive:=True), "Pad", PartNumber:="P-300")
        NewItem(NewStyle("Bench", NewCustomer("Bolt")), "Pad", PartNumber:="P-000")

        Global.EVRADEX.StyleByCustomerReportPrint(Acme)
        AssertHeading(Shown(), "StyleListingByCustomerReport")
        Assert.Equal({"Chair", "Sofa"}, Values(Shown(), "StyleListing", "Name"))

        Global.EVRADEX.PartNumberByCustomerReportPrint(Acme)
        AssertHeading(Shown(), "PartNumberListingByCustomerReport")
        Dim Parts As List(Of String) = Values(Shown(), "StyleListing", "StyleItemCustomerPartNumber")
        Assert.DoesNotContain("P-000", Parts)
        ' Only the first two part numbers are fixed here. The other customer's part number must
        ' not appear at all.
        Assert.Equal({"P-100", "P-200"}, Parts.Take(2))
    End Sub

    <Fact>
    Public Sub EditHistoryReportListsOnlyThatStylesLog()
        Fresh()
        ' The literal 1 is passed as CustomerID, and no customer row is created for it.
        Dim StyleID As Int64 = NewStyle("Sofa", 1)
        Insert("INSERT INTO StyleLog (StyleID, StyleName, Name, EditedDate, EditedBy) VALUES (@p0, 'Sofa', 'Seat', @p1, 'ann')", StyleID, #3/2/2024#)
        Insert("INSERT INTO StyleLog (StyleID, StyleName, Name, EditedDate, EditedBy) VALUES (@p0, 'Sofa', 'Seat', @p1, 'bob')", StyleID, #3/1/2024#)
        ' This row belongs to StyleID + 1 and must not appear in the report.
        Insert("INSERT INTO StyleLog (StyleID, StyleName, Name, EditedDate, EditedBy) VALUES (@p0, 'Other', 'Pad', @p1, 'cy')", StyleID + 1, #3/1/2024#)

        Global.EVRADEX.EditHistoryReport(StyleID)
        Assert.Equal("StyleEditHistoryReport", Lines(Shown())(0))
        ' The earlier edit is listed first even though it was inserted second.
        Assert.Equal({"bob", "ann"}, Values(Shown(), "StyleLog", "EditedBy"))
    End Sub

    ' ---- sales and invoices ----

    <Fact>
    Public Sub OpenInvoicesListsOrdersWithABalanceThatAreNotClosed()
        Fresh()
        Dim Acme As Int64 = NewCustomer("Acme")
        ' The balance is 100 − 40 = 60, the only balance expected in the report.
        Dim Owing As Int64 = NewOrder(Acme, #3/1/2024#, "Open", 100, 40)
        ' Paid in full, so this order is left out.
        NewOrder(Acme, #3/2/2024#, "Open", 50, 50)
        ' Closed orders are left out even with 80 unpaid.
        NewOrder(Acme, #3/3/2024#, "Closed", 80, 0)
        ' The remaining 0.001 is not listed, so a balance this small counts as paid.
        NewOrder(Acme, #3/4/2024#, "Open", 20, 19.999)

        Global.EVRADEX.OpenInvoicesReportPrint()
        AssertHeading(Shown(), "OpenInvoicesReport")
        Assert.Equal({CStr(Owing)}, Values(Shown(), "OpenInvoices", "ID"))
        Assert.Equal({"60"}, Values(Shown(), "OpenInvoices", "Balance"))
    End Sub

    <Fact>
    Public Sub SalesByCustomerTakesOrdersFromTheStartDayThroughTheEndDay()
        Fresh()
        Dim Acme As Int64 = NewCustomer("Acme")
        ' This is one second before the start day, so it is excluded.
        NewOrder(Acme, #2/29/2024 11:59:59 PM#)
        Dim First As Int64 = NewOrder(Acme, #3/1/2024#)
        ' Evening of the end day is included, so the end date covers that whole day.
        Dim Last As Int64 = NewOrder(Acme, #3/31/2024 6:30:00 PM#)
        NewOrder(Acme, #4/1/2024#)

        Global.EVRADEX.SalesByCustomerReportPrint(False, #3/1/2024#, #3/31/2024#)
        AssertHeading(Shown(), "SalesByCustomerReport", "03/01/2024 - 03/31/2024")
        Assert.Equal({CStr(First), CStr(Last)}, Values(Shown(), "SalesByCustomer", "ID"))
        ' With False both group sections are suppressed. With True, below, they are shown.
        Assert.True(ShownReport().ReportDefinition.Sections("GroupHeaderSection2").SectionFormat.EnableSuppress)
        Assert.True(ShownReport().ReportDefinition.Sections("Section3").SectionFormat.EnableSuppress)

        Global.EVRADEX.SalesByCustomerReportPrint(True, #3/1/2024#, #3/31/2024#)
        Assert.False(ShownReport().ReportDefinition.Sections("GroupHeaderSection2").SectionFormat.EnableSuppress)
        Assert.False(ShownReport().ReportDefinition.Sections("Section3").SectionFormat.EnableSuppress)
    End Sub

    <Fact>
    Public Sub SalesByCoilCushionTakesCoilLinesFromTheStartDayThroughTheEndDay()
        Fresh()
        Dim Acme As Int64 = NewCustomer("Acme")
        Dim StyleID As Int64 = NewStyle("Sofa", Acme)
        Dim Coil As Int64 = NewItem(StyleID, "Coil Seat", CoilCushion:=True)
        Dim Cover As Int64 = NewItem(StyleID, "Cover", 2)
        Dim Before As Int64 = NewOrder(Acme, #2/29/2024 11:00:00 PM#)
        Dim Midnight As Int64 = NewOrder(Acme, #3/1/2024#)
        Dim First As Int64 = NewOrder(Acme, #3/1/2024 8:00:00 AM#)
        Dim Last As Int64 = NewOrder(Acme, #3/31/2024 11:00:00 PM#)
        Dim After As Int64 = NewOrder(Acme, #4/1/2024 8:00:00 AM#)
        For Each OrderID As Int64 In {Before, Midnight, First, Last, After}
            ' Quantity 3 with QtyPerSet 2 on the coil line reports as 6. The cover line is not a
            ' coil cushion and never appears.
            NewLine(OrderID, Coil, 1, "Sofa", 3, 2)
            NewLine(OrderID, Cover, 2, "Sofa", 3, 1)
        Next

        Global.EVRADEX.SalesByCoilCushionReportPrint(#3/1/2024#, #3/31/2024#)
        AssertHeading(Shown(), "CoilCushionSalesReport", "03/01/2024 - 03/31/2024")
        ' The order at midnight of the start day counts. The orders the evening before and the
        ' morning after do not.
        Assert.Equal({CStr(Midnight), CStr(First), CStr(Last)}, Values(Shown(), "CoilCushionSales", "OrderID"))
        Assert.Equal({"Coil Seat", "Coil Seat", "Coil Seat"}, Values(Shown(), "CoilCushionSales", "Name"))
        Assert.Equal({"6", "6", "6"}, Values(Shown(), "CoilCushionSales", "Qty"))
    End Sub

    <Fact>
    Public Sub CustomerSalesByStyleSummaryTotalsSetsPerStyleWithinTheDates()
        Fresh()
        Dim Acme As Int64 = NewCustomer("Acme")
        Dim SofaID As Int64 = NewStyle("Sofa", Acme)
        Dim Seat As Int64 = NewItem(SofaID, "Seat")
        Dim Back As Int64 = NewItem(SofaID, "Back", 2)
        Dim Chair As Int64 = NewItem(NewStyle("Chair", Acme), "Cushion")
        Dim OnFirstDay As Int64 = NewOrder(Acme, #3/1/2024#)
        NewLine(OnFirstDay, Seat, 1, "Sofa", 3)
        NewLine(OnFirstDay, Back, 2, "Sofa", 3)
        Dim OnLastDay As Int64 = NewOrder(Acme, #3/31/2024 4:00:00 PM#)
        NewLine(OnLastDay, Seat, 1, "Sofa", 2)
        NewLine(OnLastDay, Back, 2, "Sofa", 2)
        NewLine(OnLastDay, Chair, 3, "Chair", 4)
        NewLine(NewOrder(Acme, #4/1/2024#), Chair, 1, "Chair", 10)
        NewLine(NewOrder(Acme, #2/29/2024 11:59:00 PM#), Chair, 1, "Chair", 10)
        NewLine(NewOrder(NewCustomer("Bolt"), #3/15/2024#), Seat, 1, "Sofa", 7)

        ' As the main window calls it: the dates as MM/dd/yyyy text.
        Global.EVRADEX.CustomerSalesByStyleSummaryRpt(Acme, "Acme", Format(#3/1/2024#, "MM/dd/yyyy"), Format(#3/31/2024#, "MM/dd/yyyy"))
        AssertHeading(Shown(), "CustomerSalesByStyleSummaryReport", "Acme 03/01/2024 - 03/31/2024")
        Assert.Equal({"Chair", "Sofa"}, Values(Shown(), "CustomerStyleSummaryDataTable", "StyleName"))
        ' Sofa is counted in sets per order, not per line: 3 on the first day plus 2 on the last
        ' day gives 5. Chair has only the 4 inside the dates; the out-of-range orders and the
        ' other customer's order are excluded.
        Assert.Equal({"4", "5"}, Values(Shown(), "CustomerStyleSummaryDataTable", "Quantity"))
    End Sub

    <Fact>
    Public Sub CustomerStyleHistoryListsEachOrderedStyleOfThatCustomerInSets()
        Fresh()
        Dim Acme As Int64 = NewCustomer("Acme")
        Dim SofaID As Int64 = NewStyle("Sofa", Acme)
        Dim Seat As Int64 = NewItem(SofaID, "Seat")
        Dim Back As Int64 = NewItem(SofaID, "Back", 2)
        Dim First As Int64 = NewOrder(Acme, #3/1/2024#)
        NewLine(First, Seat, 1, "Sofa", 3)
        NewLine(First, Back, 2, "Sofa", 3)
        Dim Second As Int64 = NewOrder(Acme, #3/9/2024#)
        NewLine(Second, Seat, 1, "Sofa", 1)
        NewLine(Second, Back, 2, "Sofa", 1)
        NewLine(NewOrder(NewCustomer("Bolt"), #3/5/2024#), Seat, 1, "Sofa", 7)

        Global.EVRADEX.CustomerStyleHistoryRpt(Acme)
        AssertHeading(Shown(), "CustomerStyleHistoryReport")
        Assert.Equal({CStr(First), CStr(Second)}, Values(Shown(), "CustomerStyleHistory", "ID"))
        ' Seat and Back in one order make one set, so the quantities are 3 and 1 rather than 6 and
        ' 2.
        Assert.Equal({"3", "1"}, Values(Shown(), "CustomerStyleHistory", "Quantity"))
        Assert.Equal({"Acme", "Acme"}, Values(Shown(), "CustomerStyleHistory", "Name"))
    End Sub

    ' ---- load sheets and order paperwork ----

    <Fact>
    Public Sub LoadSheetShowsTheLoadedLinesAndTheSiteAddressOnlyWhenAsked()
        Fresh()
        Dim OrderID As Int64 = PaperworkOrder()
        Dim LoadSheetID As Int64 = Insert("INSERT INTO LoadSheet (OrderID, LoadNumber) VALUES (@p0, 1)", OrderID)
        Insert("INSERT INTO LoadSheetItems (LoadSheetID, OrderID, OrderItemNumber, Quantity) VALUES (@p0, @p1, 1, 2)", LoadSheetID, OrderID)
        ' This line has zero quantity, so only CUSHION is expected on the sheet.
        Insert("INSERT INTO LoadSheetItems (LoadSheetID, OrderID, OrderItemNumber, Quantity) VALUES (@p0, @p1, 2, 0)", LoadSheetID, OrderID)
        ' Main.COPYDB is shared state that chooses the site address block. It is restored in
        ' Finally so later tests see the original value even if an assert fails.
        Dim Site As String = Main.COPYDB
        Try
            Main.COPYDB = "North Carolina"
            Global.EVRADEX.LoadSheetReportPrint(LoadSheetID, True)
            Assert.Equal("LoadSheetReport", Lines(Shown())(0))
            Assert.Equal({"CUSHION"}, Values(Shown(), "LoadSheetPrintDataTable", "ItemName"))
            Assert.Contains("Example Cushion Company", Lines(Shown()))
            Assert.Contains("Anytown, ST 00001", Lines(Shown()))

            Main.COPYDB = "Sherman"
            Global.EVRADEX.LoadSheetReportPrint(LoadSheetID, True)
            Assert.Contains("Drawer 100", Lines(Shown()))
            Assert.Contains("Elsewhere, ST 00003", Lines(Shown()))

            ' With False the site address is left out, and the three text objects holding it are
            ' suppressed.
            Global.EVRADEX.LoadSheetReportPrint(LoadSheetID, False)
            Assert.DoesNotContain("Drawer 100", Lines(Shown()))
            For Each Name As String In {"Text3", "Text9", "Text11"}
                Assert.True(ShownReport().ReportDefinition.ReportObjects(Name).ObjectFormat.EnableSuppress, Name)
            Next
        Finally
            Main.COPYDB = Site
        End Try
    End Sub

    <Fact>
    Public Sub CutSheetReturnsOneWithAPdfAndZeroWithoutRowsOrPdfName()
        Fresh()
        Dim OrderID As Int64 = PaperworkOrder()
        Dim CushionOnly As Int64 = NewOrder(1, #3/6/2024#)
        ' The second order holds only a department 1 line, so a PARTS cut sheet for it has no
        ' rows.
        NewLine(CushionOnly, CLng(Scalar("SELECT ID FROM StyleItems WHERE Name = 'CUSHION'")), 1, "Lounge", 1)

        ' A return of 1 means a sheet was written to Main.PDFLOCATION under the given file name.
        Assert.Equal(1S, Global.EVRADEX.CutSheetsReportPrint("ALL", OrderID, 1, "", False, OrderID & "-1.pdf"))
        Dim Text As String = PdfText(Main.PDFLOCATION & OrderID & "-1.pdf")
        For Each Line As String In Letterhead.Concat({"CUT SHEET - ALL"})
            Assert.Contains(Line, Text)
        Next

        ' With rows but an empty file name the call returns 0.
        Assert.Equal(0S, Global.EVRADEX.CutSheetsReportPrint("ALL", OrderID, 1, "", False, ""))
        ' With a name but no matching rows it also returns 0 and writes no file.
        Assert.Equal(0S, Global.EVRADEX.CutSheetsReportPrint("PARTS", CushionOnly, 1, "", False, CushionOnly & "-5.pdf"))
        Assert.False(IO.File.Exists(Main.PDFLOCATION & CushionOnly & "-5.pdf"))
        ' The first PDF is the only file present, which shows that neither call returning 0 left a
        ' file behind.
        Assert.Equal({OrderID & "-1.pdf"}, IO.Directory.GetFiles(Main.PDFLOCATION).Select(Function(f) IO.Path.GetFileName(f)))
    End Sub

    <Fact>
    Public Sub CutSheetsPickTheirLinesByReportType()
        Fresh()
        Dim OrderID As Int64 = PaperworkOrder()
        ' The lambda prints one report type to a PDF named after that type and returns the sorted
        ' item names.
        Dim Sheet = Function(ReportType As String) As String()
                        Assert.Equal(1S, Global.EVRADEX.CutSheetsReportPrint(ReportType, OrderID, 1, "", False, ReportType & ".pdf"))
                        Return PdfItems(Main.PDFLOCATION & ReportType & ".pdf")
                    End Function
        Assert.Equal({"CUSHION", "FIBERPAD", "GLUEPART", "PLAINPART"}, Sheet("ALL"))
        ' The foam name is printed on the ALL sheet.
        Assert.Contains("Name=SoftFoam", PdfText(Main.PDFLOCATION & "ALL.pdf"))
        Assert.Equal({"CUSHION"}, Sheet("CUSHIONS"))
        ' PARTS takes both department 2 items, glued or not. GLUE takes only the glued one.
        Assert.Equal({"GLUEPART", "PLAINPART"}, Sheet("PARTS"))
        Assert.Equal({"GLUEPART"}, Sheet("GLUE"))
        ' FIBER takes CUSHION, which has a real fiber, and FIBERPAD from department 3. It leaves
        ' out PLAINPART, whose fiber is the "None" row.
        Assert.Equal({"CUSHION", "FIBERPAD"}, Sheet("FIBER"))
        ' An unknown report type prints nothing and returns 0.
        Assert.Equal(0S, Global.EVRADEX.CutSheetsReportPrint("OTHER", OrderID, 1, "", False, "OTHER.pdf"))
    End Sub

    <Fact>
    Public Sub ShippersPickTheirLinesByShippingReport()
        Fresh()
        Dim OrderID As Int64 = PaperworkOrder()
        Assert.Equal(1S, Global.EVRADEX.ShipperReportPrint("CUSHIONS", OrderID, 1, "", False, "c.pdf", False))
        ' Shippers are chosen by ShippingReportID: CUSHIONS takes ID 1 (CUSHION and FIBERPAD) and
        ' PARTS takes ID 2.
        Assert.Equal({"CUSHION", "FIBERPAD"}, PdfItems(Main.PDFLOCATION & "c.pdf"))
        Assert.Equal(1S, Global.EVRADEX.ShipperReportPrint("PARTS", OrderID, 1, "", False, "p.pdf", False))
        Assert.Equal({"GLUEPART", "PLAINPART"}, PdfItems(Main.PDFLOCATION & "p.pdf"))
        Assert.Equal(0S, Global.EVRADEX.ShipperReportPrint("GLUE", OrderID, 1, "", False, "g.pdf", False))
    End Sub

    <Fact>
    Public Sub LabelsPickTheirLinesByReportTypeOnePerBundle()
        Fresh()
        Dim OrderID As Int64 = PaperworkOrder()
        Assert.Equal(1S, Global.EVRADEX.LabelReportPrint("PARTS", OrderID, 1, "", False, "p.pdf"))
        ' Only the unglued part is labelled under PARTS. It gets one label per bundle: 20 pieces
        ' give four labels.
        Assert.Equal({"PLAINPART", "PLAINPART", "PLAINPART", "PLAINPART"}, PdfItems(Main.PDFLOCATION & "p.pdf"))
        Dim Bundles = Text.RegularExpressions.Regex.Matches(PdfText(Main.PDFLOCATION & "p.pdf"), "\bQtyPerBundle=(\d+)").Cast(Of Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value)
        ' The order is not sorted here, so the partial bundle is seen last: 20 = 3 × 6 + 2.
        Assert.Equal({"6", "6", "6", "2"}, Bundles)
        Assert.Equal(1S, Global.EVRADEX.LabelReportPrint("GLUE", OrderID, 1, "", False, "g.pdf"))
        Assert.Equal({"GLUEPART"}, PdfItems(Main.PDFLOCATION & "g.pdf"))
        Assert.Equal(1S, Global.EVRADEX.LabelReportPrint("FIBER", OrderID, 1, "", False, "f.pdf"))
        Assert.Equal({"FIBERPAD", "FIBERPAD"}, PdfItems(Main.PDFLOCATION & "f.pdf"))
        ' The text must contain a line reading exactly FIBER.
        Assert.Contains("FIBER", Lines(PdfText(Main.PDFLOCATION & "f.pdf")))
        ' CUSHION has PrintBundleLabel False, so there are no CUSHIONS labels and the call returns
        ' 0.
        Assert.Equal(0S, Global.EVRADEX.LabelReportPrint("CUSHIONS", OrderID, 1, "", False, "c.pdf"))
    End Sub
End Class
