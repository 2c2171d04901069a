''' <summary>
''' Drives the order screens (entry, navigator, load sheets, printing and the invoice transfer)
''' through the main window's menus on a fresh database per test, then checks the rows they write.
''' Helpers build a customer with terms and a ship-to, styles with one item, and orders written
''' straight to the tables with their totals summed, returning the IDs later steps pass on. Forms
''' are reached through the program's My.Forms default instances, so the form a menu or button
''' opened is the one the test reads, and each Using block disposes it so the next access gets a new
''' one. Messages and InputBoxes are answered through MessagesWhile; handlers no button reaches are
''' run through Raise.
''' </summary>
Public Class OrdersTests

    ''' <summary>
    ''' Reading a form here returns the default instance the program's menus opened, or a new one if
    ''' it was disposed.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.EVRADEX.My.MyProject.MyForms
        Get
            Return Global.EVRADEX.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A customer with one ship-to; returns the customer's ID and the ship-to's ID.</summary>
    Private Shared Function NewCustomer(ByRef ShipTo As Int64) As Int64
        ' Terms come first because the customer row refers to them by TermsID. The ship-to's city,
        ' Rome, is later expected on saved orders.
        Dim Terms As Int64 = Insert("INSERT INTO Terms (Name, Days, DiscountDays, DiscountPercent, EnteredBy, EnteredDate) VALUES ('Net 30', 30, 0, 0, 'admin', @p0)", Now)
        Dim Customer As Int64 = Insert("INSERT INTO Customer (Name, City, TermsID, Upcharge, InActive) VALUES ('Acme Furniture', 'Dalton', @p0, 0, 0)", Terms)
        ShipTo = Insert("INSERT INTO CustomerShipTo (CustomerID, ShipTo, ShipToCity) VALUES (@p0, 'Acme Dock 2', 'Rome')", Customer)
        Return Customer
    End Function

    ''' <summary>A full Style row with one item (cushions department) of Qty per set at Price each.</summary>
    Private Shared Function NewStyle(CustomerID As Int64, Name As String, ItemName As String, Price As Double, QtyPerSet As Integer, Coil As Boolean) As Int64
        ' Fills the style and item columns the order screens read. The item's TotalCost of 1 per
        ' unit drives the order costs checked later, and Coil sets CoilCushion for the inventory
        ' checks.
        Dim Style As Int64 = Insert("INSERT INTO Style (Name, CustomerID, Cost, Price, OrderPrintStyle, NonInventory, EnteredBy, EnteredDate, InActive) VALUES (@p0, @p1, 0, 0, 'Standard', 0, 'admin', @p2, 0)", Name, CustomerID, Now)
        Insert("INSERT INTO StyleItems (StyleID, StyleItem, Name, Price, Qty, TotalCost, DepartmentID, ShippingReportID, Glue, CoilCushion, NonInventory) VALUES (@p0, 1, @p1, @p2, @p3, 1, 1, 1, 0, @p4, 0)", Style, ItemName, Price, QtyPerSet, Coil)
        Return Style
    End Function

    ''' <summary>An open order of the styles' items, Quantity 2 each, written as OrderEntry saves one.</summary>
    Private Shared Function NewOrder(CustomerID As Int64, OrderDate As Date, ParamArray StyleIDs() As Int64) As Int64
        ' INSERT ... SELECT copies the customer's name into BillTo and its TermsID onto the order.
        ' OrderDate is also written as the delivery and entered dates.
        Dim Order As Int64 = Insert("INSERT INTO Orders (CustomerID, OrderDate, DeliveryDate, TermsID, Status, Subtotal, Freight, Misc, Upcharge, Total, TotalCost, AmountPaid, BillTo, ShipTo, EnteredBy, EnteredDate, TransferredToQB) " &
            "SELECT ID, @p1, @p1, TermsID, 'Open', 0, 0, 0, 0, 0, 0, 0, Name, 'Acme Dock 2', 'admin', @p1, 0 FROM Customer WHERE ID = @p0", CustomerID, OrderDate)
        For Each Style As Int64 In StyleIDs
            ' One line per style item: ItemNumber is the count of lines already on the order plus
            ' one, Quantity 2 sets, PriceExt Price × Qty × 2, and cost 1 each and 2 extended. An
            ' item at 10 with Qty 1 gets PriceExt 20.
            Scalar("INSERT INTO OrdersItems (OrderID, ItemNumber, StyleName, Line, ItemID, ItemName, Quantity, QtyPerSet, PriceEach, PriceExt, CostEach, CostExt, Memo) " &
                "SELECT @p0, (SELECT COUNT(*) FROM OrdersItems WHERE OrderID = @p0) + 1, Style.Name, 'L1', StyleItems.ID, StyleItems.Name, 2, StyleItems.Qty, StyleItems.Price, StyleItems.Price * StyleItems.Qty * 2, 1, 2, 'rush' " &
                "FROM StyleItems JOIN Style ON Style.ID = StyleItems.StyleID WHERE Style.ID = @p1", Order, Style)
        Next
        ' Subtotal and Total both become the sum of PriceExt: Sofa at 10 and Chair at 5, each Qty
        ' 1, give 20 + 10 = 30.
        Scalar("UPDATE Orders SET Subtotal = (SELECT SUM(PriceExt) FROM OrdersItems WHERE OrderID = @p0), Total = (SELECT SUM(PriceExt) FROM OrdersItems WHERE OrderID = @p0) WHERE ID = @p0", Order)
        Return Order
    End Function

    ''' <summary>Runs a form's own event handler, as the event it handles does.</summary>
    Private Shared Sub Raise(Form As Form, Handler As String, Args As EventArgs)
        ' Invokes the non-public handler by name, passing the form as sender as its event would; a
        ' name that matches no such method makes GetMethod return Nothing and the call fail.
        Form.GetType().GetMethod(Handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form, {Form, Args})
    End Sub

    ''' <summary>The order navigator as the main window's menu opens it.</summary>
    Private Shared Function OpenNavigator() As Global.EVRADEX.OrderNavigator
        ' The main window must be shown first, because its menu item opens the navigator.
        ShowMainWindow()
        Main.OrderNavigatorToolStripMenuItem.PerformClick()
        Return Forms.OrderNavigator
    End Function

    ''' <summary>Makes the navigator's row of the order the current one.</summary>
    Private Shared Sub SelectOrder(Navigator As Global.EVRADEX.OrderNavigator, OrderID As Int64)
        ' Matches the order ID in the first column and skips the new-row placeholder; Single
        ' throws unless the order is listed exactly once. Setting CurrentCell makes that row the
        ' one the navigator's buttons act on.
        Dim Row As DataGridViewRow = Navigator.OrdersDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Not r.IsNewRow AndAlso CLng(r.Cells(0).Value) = OrderID)
        Navigator.OrdersDataGridView.CurrentCell = Row.Cells(1)
    End Sub

    Private Shared Function ListedOrders(Navigator As Global.EVRADEX.OrderNavigator) As Int64()
        ' IDs are sorted so that comparisons do not depend on the grid's row order.
        Return Navigator.OrdersDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CLng(r.Cells(0).Value)).OrderBy(Function(id) id).ToArray()
    End Function

    <Fact>
    Public Sub TwoNewOrdersSavedTwiceInOneWindowKeepTheirPricedItemsAndTakeTheCoilsOffInventory()
        UseNewDatabase()
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        ' Sofa's coil seat is 2 per set at 12.5, so 3 sets give 12.5 × 2 × 3 = 75 and take 6 coils
        ' off the 100 in stock.
        NewStyle(Customer, "Sofa 100", "Coil Seat", 12.5, 2, True)
        ' Chair at 8 with 1 per set: 4 sets give 32, so the first order totals 107.
        NewStyle(Customer, "Chair 200", "Back Pillow", 8, 1, False)
        ' The second customer copies Acme's TermsID.
        Dim Harbor As Int64 = Insert("INSERT INTO Customer (Name, TermsID, Upcharge, InActive) SELECT 'Harbor Seating', TermsID, 0, 0 FROM Customer WHERE ID = @p0", Customer)
        Dim HarborDock As Int64 = Insert("INSERT INTO CustomerShipTo (CustomerID, ShipTo) VALUES (@p0, 'Harbor Yard')", Harbor)
        NewStyle(Harbor, "Bench 300", "Bench Seat", 20, 1, False)
        Insert("INSERT INTO CoilInventory (Name, Qty) VALUES ('Coil Seat', 100)")
        ShowMainWindow()
        Dim Shown As List(Of String) = MessagesWhile(
            Sub()
                Main.NewOrderToolStripMenuItem.PerformClick()
                Using Screen As Global.EVRADEX.OrderEntry = Forms.OrderEntry
                    For Each Order In {(Customer, ShipTo, {("Sofa 100", "3"), ("Chair 200", "4")}), (Harbor, HarborDock, {("Bench 300", "2")})}
                        ' New clears the screen before the second customer's order is entered.
                        If Order.Item1 = Harbor Then Screen.btnNew.PerformClick()
                        ' Each tab is selected before its box is set, in the order a user would
                        ' work.
                        Screen.TabControl1.SelectedTab = Screen.TabPage2
                        Screen.CustomerIDComboBox.SelectedValue = Order.Item1
                        Screen.TabControl1.SelectedTab = Screen.TabPage3
                        Screen.cmbShipTo.SelectedValue = Order.Item2
                        For Each Line In Order.Item3
                            ' The style is given by name and the quantity in sets, then Insert
                            ' adds the line.
                            Screen.cmbStyle.Text = Line.Item1
                            Screen.txtQty.Text = Line.Item2
                            Screen.btnInsert.PerformClick()
                        Next
                        ' Saving twice must update, not duplicate: the result is two orders, three
                        ' lines, and coils taken off once (100 − 6 = 94, not 88).
                        Screen.btnSave.PerformClick()
                        Screen.btnSave.PerformClick()
                    Next
                End Using
            End Sub)
        Assert.Empty(Shown)
        Dim Orders As DataRow() = Table("SELECT * FROM Orders ORDER BY ID").Rows.Cast(Of DataRow)().ToArray()
        Assert.Equal({Customer, Harbor}, Orders.Select(Function(Order) CLng(Order("CustomerID"))))
        Assert.Equal({"Acme Furniture", "Harbor Seating"}, Orders.Select(Function(Order) CStr(Order("BillTo"))))
        Assert.Equal({"Acme Dock 2", "Harbor Yard"}, Orders.Select(Function(Order) CStr(Order("ShipTo"))))
        Assert.Equal("Rome", Orders(0)("ShipToCity"))
        ' Totals are 75 + 32 = 107 for Acme and 20 × 1 × 2 = 40 for Harbor.
        Assert.Equal({107.0, 40.0}, Orders.Select(Function(Order) CDbl(Order("Total"))))
        ' Each item costs 1 per unit: 2 × 3 + 1 × 4 = 10 for Acme and 1 × 2 = 2 for Harbor.
        Assert.Equal({10.0, 2.0}, Orders.Select(Function(Order) CDbl(Order("TotalCost"))))
        Dim Items As DataTable = Table("SELECT * FROM OrdersItems ORDER BY OrderID, ItemNumber")
        Assert.Equal({Orders(0)("ID"), Orders(0)("ID"), Orders(1)("ID")}, Items.Rows.Cast(Of DataRow)().Select(Function(Row) Row("OrderID")))
        Assert.Equal({"Sofa 100", "Chair 200", "Bench 300"}, Items.Rows.Cast(Of DataRow)().Select(Function(Row) CStr(Row("StyleName"))))
        Assert.Equal({75.0, 32.0, 40.0}, Items.Rows.Cast(Of DataRow)().Select(Function(Row) CDbl(Row("PriceExt"))))
        Assert.Equal(94.0, CDbl(Scalar("SELECT Qty FROM CoilInventory WHERE Name = 'Coil Seat'")))
        Assert.Equal(6.0, CDbl(Scalar("SELECT Qty FROM CoilInventoryOrderLog WHERE OrderID = @p0", Orders(0)("ID"))))
    End Sub

    <Fact>
    Public Sub SavingANewOrderWithoutCustomerOrShipToIsRefused()
        UseNewDatabase()
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        ShowMainWindow()
        Main.NewOrderToolStripMenuItem.PerformClick()
        Using Screen As Global.EVRADEX.OrderEntry = Forms.OrderEntry
            Const Refusal As String = "You must select a Customer and Ship To before saving the Order."
            ' Save is refused with no customer, then again with a customer but no ship-to, and no
            ' order is written.
            Assert.Equal(Refusal, MessagesWhile(Sub() Screen.btnSave.PerformClick()).Single())
            Screen.CustomerIDComboBox.SelectedValue = Customer
            Assert.Equal(Refusal, MessagesWhile(Sub() Screen.btnSave.PerformClick()).Single())
        End Using
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Orders")))
    End Sub

    <Fact>
    Public Sub AnOrderOpenedFromTheNavigatorMovesALineUpAndDropsEditsNotSaved()
        UseNewDatabase()
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        Dim Order As Int64 = NewOrder(Customer, Now, NewStyle(Customer, "Sofa 100", "Seat", 10, 1, False), NewStyle(Customer, "Chair 200", "Back", 5, 1, False))
        ' A line stored without a cost.
        Scalar("UPDATE OrdersItems SET CostEach = NULL, CostExt = NULL WHERE StyleName = 'Chair 200'")
        Using Navigator As Global.EVRADEX.OrderNavigator = OpenNavigator()
            SelectOrder(Navigator, Order)
            ' Double-clicking the current row opens OrderEntry loaded with that order.
            Raise(Navigator, "OrdersDataGridView_CellDoubleClick", New DataGridViewCellEventArgs(1, Navigator.OrdersDataGridView.CurrentRow.Index))
            Using Screen As Global.EVRADEX.OrderEntry = Forms.OrderEntry
                Assert.Equal(CStr(Order), Screen.IDTextBox.Text)
                Dim Grid As DataGridView = Screen.OrdersItemsDataGridView
                ' Column 3 of the entry grid holds the style name.
                Assert.Equal({"Sofa 100", "Chair 200"}, Grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(3).Value)))
                ' The second line is made current and selected, the one Up acts on.
                Grid.CurrentCell = Grid.Rows(1).Cells(2)
                Grid.Rows(1).Selected = True
                Assert.Empty(MessagesWhile(Sub() Screen.btnUp.PerformClick()))
                ' Up moves Chair first with no message; the last check shows the move was stored,
                ' since the order's lines come back Chair first.
                Assert.Equal("Chair 200", Grid.Rows(0).Cells(3).Value)

                ' A quantity edited, then New answered No: the edit is not saved with the next order.
                Grid.CurrentCell = Grid.Rows(0).Cells(6)
                Grid.Rows(0).Cells(6).Value = 7
                ' New asks once about the unsaved quantity edit. Answering No drops the edit, so
                ' the original lines keep Quantity 2, while the screen is then saved as a new
                ' order for the customer.
                Assert.Single(MessagesWhile(Sub() Screen.btnNew.PerformClick(), DialogResult.No))
                Screen.TabControl1.SelectedTab = Screen.TabPage2
                Screen.CustomerIDComboBox.SelectedValue = Customer
                Screen.TabControl1.SelectedTab = Screen.TabPage3
                Screen.cmbShipTo.SelectedValue = ShipTo
                Screen.btnSave.PerformClick()
            End Using
        End Using
        ' Two orders: the original and the one just saved.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM Orders")))
        Assert.Equal({"Chair 200 2", "Sofa 100 2"}, Table("SELECT StyleName, Quantity FROM OrdersItems WHERE OrderID = @p0 ORDER BY ItemNumber", Order).Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1)))
    End Sub

    <Fact>
    Public Sub TheNavigatorListsTheOrdersOfItsDateRangeAndStyle()
        UseNewDatabase()
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        Dim Sofa As Int64 = NewStyle(Customer, "Sofa 100", "Seat", 10, 1, False)
        Dim Chair As Int64 = NewStyle(Customer, "Chair 200", "Back", 5, 1, False)
        ' Two orders are dated today and one 30 days back. The navigator's default start leaves
        ' the older one out; a start 40 days back brings it in.
        Dim SofaToday As Int64 = NewOrder(Customer, Now, Sofa)
        Dim ChairToday As Int64 = NewOrder(Customer, Now, Chair)
        Dim ChairLastMonth As Int64 = NewOrder(Customer, Now.AddDays(-30), Chair)
        Using Navigator As Global.EVRADEX.OrderNavigator = OpenNavigator()
            Assert.Equal({SofaToday, ChairToday}, ListedOrders(Navigator))
            ' The style filter, given by name, takes effect on Refresh; clearing it lists all
            ' three orders.
            Navigator.cmbStyle.Text = "Chair 200"
            Navigator.btnRefresh.PerformClick()
            Assert.Equal({ChairToday}, ListedOrders(Navigator))
            Navigator.dtStart.Value = Now.AddDays(-40)
            Navigator.btnRefresh.PerformClick()
            Assert.Equal({ChairToday, ChairLastMonth}, ListedOrders(Navigator))
            Navigator.cmbStyle.Text = ""
            Navigator.btnRefresh.PerformClick()
            Assert.Equal({SofaToday, ChairToday, ChairLastMonth}, ListedOrders(Navigator))
        End Using
    End Sub

    <Fact>
    Public Sub TheNavigatorClosesAndDeletesAnOrderOnlyWhenAnsweredYes()
        UseNewDatabase()
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        ' The coil seat is 2 per set on an order of 2 sets. With no CoilInventory row, adding the
        ' order puts it at −4, and deleting the order must bring it back to 0.
        Dim Order As Int64 = NewOrder(Customer, Now, NewStyle(Customer, "Sofa 100", "Coil Seat", 10, 2, True))
        Global.EVRADEX.CoilCushionsAddOrder(Order)
        Using Navigator As Global.EVRADEX.OrderNavigator = OpenNavigator()
            SelectOrder(Navigator, Order)
            ' No leaves the order Open; Yes then sets it to Closed.
            Dim Shown As List(Of String) = MessagesWhile(Sub() Navigator.btnCloseOrder.PerformClick(), DialogResult.No)
            Assert.Equal("Are you sure you want to close the selected Order?", Shown.Single())
            Assert.Equal("Open", Scalar("SELECT Status FROM Orders WHERE ID = @p0", Order))
            MessagesWhile(Sub() Navigator.btnCloseOrder.PerformClick(), DialogResult.Yes)
            Assert.Equal("Closed", Scalar("SELECT Status FROM Orders WHERE ID = @p0", Order))

            SelectOrder(Navigator, Order)
            MessagesWhile(Sub() Navigator.btnDeleteOrder.PerformClick(), DialogResult.No)
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Orders")))
            ' Yes deletes the order with its lines and returns its coils, and the list empties.
            Shown = MessagesWhile(Sub() Navigator.btnDeleteOrder.PerformClick(), DialogResult.Yes)
            Assert.StartsWith("Are you sure you want to DELETE the selected Order?", Shown.Single())
            Assert.Empty(ListedOrders(Navigator))

            ' With no order listed, the order buttons do nothing.
            Assert.Empty(MessagesWhile(Sub() Navigator.btnCloseOrder.PerformClick()))
            MessagesWhile(Sub() Navigator.btnDeleteOrder.PerformClick(), DialogResult.Yes)
            Navigator.btnPrint.PerformClick()
            Assert.True(Navigator.Enabled)
        End Using
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Orders")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM OrdersItems")))
        Assert.Equal(0.0, CDbl(Scalar("SELECT Qty FROM CoilInventory WHERE Name = 'Coil Seat'")))
    End Sub

    <Fact>
    Public Sub ALoadSheetIsSavedNewThenEditedWithItsLoadedItems()
        UseNewDatabase()
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        Dim Order As Int64 = NewOrder(Customer, Now, NewStyle(Customer, "Sofa 100", "Seat", 10, 1, False), NewStyle(Customer, "Chair 200", "Back", 5, 1, False))
        ' Lists the load sheet items as OrderItemNumber:Quantity pairs in item order, so each
        ' check compares one string.
        Dim Loaded = Function() String.Join(",", Table("SELECT OrderItemNumber, Quantity FROM LoadSheetItems ORDER BY OrderItemNumber").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & ":" & r(1)))
        Using Navigator As Global.EVRADEX.OrderNavigator = OpenNavigator()
            SelectOrder(Navigator, Order)
            ' The sheet opens for the selected order with load number 1.
            Navigator.btnLoadSheet.PerformClick()
            Using Sheet As Global.EVRADEX.LoadSheetEntryEdit = Forms.LoadSheetEntryEdit
                Assert.Equal("1", Sheet.txtLoadNumber.Text)
                Sheet.txtTrailerNumber.Text = "TR-7"
                Sheet.dgItems.Rows(0).Cells(6).Value = "2"
                Assert.Empty(MessagesWhile(Sub() Sheet.btnSave.PerformClick()))
            End Using
            Dim Saved As DataRow = Table("SELECT * FROM LoadSheet").Rows.Cast(Of DataRow)().Single()
            Assert.Equal(Order, CLng(Saved("OrderID")))
            Assert.Equal("TR-7", Saved("TrailerNumber"))
            Assert.Equal(1L, CLng(Saved("LoadNumber")))
            Assert.Equal("1:2", Loaded())

            ' Clicking the order row fills the navigator's load sheet list, and double-clicking
            ' that list reopens the saved sheet.
            Raise(Navigator, "OrdersDataGridView_CellClick", New DataGridViewCellEventArgs(1, Navigator.OrdersDataGridView.CurrentRow.Index))
            Assert.Equal(1, Navigator.dgLoadSheets.Rows.Count)
            Raise(Navigator, "dgLoadSheets_CellDoubleClick", New DataGridViewCellEventArgs(1, 0))
            Using Sheet As Global.EVRADEX.LoadSheetEntryEdit = Forms.LoadSheetEntryEdit
                Assert.Equal("TR-7", Sheet.txtTrailerNumber.Text)
                Assert.Equal(2.0, CDbl(Sheet.dgItems.Rows(0).Cells(6).Value))
                Sheet.txtTrailerNumber.Text = "TR-8"
                Sheet.dgItems.Rows(0).Cells(6).Value = ""
                Sheet.dgItems.Rows(1).Cells(6).Value = "1"
                Assert.Empty(MessagesWhile(Sub() Sheet.btnSave.PerformClick()))
            End Using
        End Using
        ' There is still a single LoadSheet row, edited in place.
        Assert.Equal("TR-8", Table("SELECT TrailerNumber FROM LoadSheet").Rows.Cast(Of DataRow)().Single()(0))
        Assert.Equal("2:1", Loaded())

        ' A database error while the order is read is shown and still closes the shared connection.
        Scalar("DROP TABLE Customer")
        Using Sheet As Global.EVRADEX.LoadSheetEntryEdit = Forms.LoadSheetEntryEdit
            ' LoadOrder is called on a new sheet instance and must show exactly one message.
            Assert.Single(MessagesWhile(Sub() Sheet.LoadOrder(CStr(Order))))
            Assert.Equal(ConnectionState.Closed, Main.DBConn.State)
        End Using
    End Sub

    <Fact>
    Public Sub OrderPaperworkAsPdfsIsMergedIntoTheOrdersReportsFile()
        UseNewDatabase()
        ' A PrinterSetup row for this computer's name asks for one copy of each form.
        Insert("INSERT INTO PrinterSetup (PCName, CSAllQty, CSCushionQty, CSGlueQty, CSFiberQty, CSPartsQty, PSCushionQty, PSPartsQty, SFCushionQty, SFPartsQty, LFiberQty, LPartsQty, LGlueQty, InvoiceQty) VALUES (@p0, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)", My.Computer.Name)
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        Dim Order As Int64 = NewOrder(Customer, Now, NewStyle(Customer, "Sofa 100", "Seat", 10, 1, False))
        Using Navigator As Global.EVRADEX.OrderNavigator = OpenNavigator()
            SelectOrder(Navigator, Order)
            ' The navigator stays disabled while the print screen is open.
            Navigator.btnPrint.PerformClick()
            Assert.False(Navigator.Enabled)
            Dim Screen As Global.EVRADEX.OrderPrintScreen = Forms.OrderPrintScreen
            ' Every choice is cleared, then the PDF ones are checked, so printing only writes
            ' files.
            Screen.btnUncheck.PerformClick()
            Screen.btnCheckPDF.PerformClick()
            ' After printing with no message, the print screen is disposed and the navigator is
            ' enabled again.
            Assert.Empty(MessagesWhile(Sub() Screen.btnPrint.PerformClick()))
            Assert.True(Screen.IsDisposed)
            Assert.True(Navigator.Enabled)
        End Using
        Dim Merged As String = Main.PDFLOCATION & Order & "-Reports.pdf"
        ' Only the merged file, the order ID followed by -Reports.pdf, is left in PDFLOCATION, and
        ' it must hold at least 3 pages.
        Assert.Equal({Merged}, IO.Directory.GetFiles(Main.PDFLOCATION))
        Using Pdf = PdfSharp.Pdf.IO.PdfReader.Open(Merged, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            Assert.True(Pdf.PageCount >= 3, Pdf.PageCount & " pages")
        End Using
    End Sub

    <Fact>
    Public Sub TransferringAnInvoiceWritesItToTheOutboxAndDropsItFromTheList()
        UseNewDatabase()
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        Dim Style As Int64 = NewStyle(Customer, "Sofa 100", "Seat", 12.25, 2, False)
        Dim Order As Int64 = NewOrder(Customer, New Date(2024, 3, 5), Style)
        Dim Other As Int64 = NewOrder(Customer, New Date(2024, 3, 6), Style)
        ' The outbox length is read first so that only the text this transfer appends is checked,
        ' whatever earlier runs left.
        Dim Outbox As String = IO.Path.Combine(Environment.GetEnvironmentVariable("IBIZQB_OUTBOX"), "invoices.txt")
        Dim Before As Integer = If(IO.File.Exists(Outbox), IO.File.ReadAllText(Outbox).Length, 0)
        ShowMainWindow()
        Main.TransferInvoicesToolStripMenuItem.PerformClick()
        Using Screen As Global.EVRADEX.TransferInvoicesToQBNavigator = Forms.TransferInvoicesToQBNavigator
            Dim Grid As DataGridView = Screen.OrdersDataGridView
            ' Column 1 holds the order ID, and column 0 is the check box that marks an order for
            ' transfer.
            Dim Listed = Function() Grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CLng(r.Cells(1).Value)).OrderBy(Function(id) id).ToArray()
            Assert.Equal({Order, Other}, Listed())
            Grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) Not r.IsNewRow AndAlso CLng(r.Cells(1).Value) = Order).Cells(0).Value = True
            ' The checked order transfers with no message and leaves the list; Show All with
            ' Refresh brings it back.
            Assert.Empty(MessagesWhile(Sub() Screen.btnTxfr.PerformClick()))
            Assert.Equal({Other}, Listed())
            Screen.chkShowAll.Checked = True
            Screen.btnRefresh.PerformClick()
            Assert.Equal({Order, Other}, Listed())
        End Using
        Assert.True(CBool(Scalar("SELECT TransferredToQB FROM Orders WHERE ID = @p0", Order)))
        Assert.False(CBool(Scalar("SELECT TransferredToQB FROM Orders WHERE ID = @p0", Other)))
        ' Carriage returns are removed so that the vbLf checks hold for either line ending.
        Dim Sent As String = IO.File.ReadAllText(Outbox).Substring(Before).Replace(vbCr, "")
        Assert.Contains("RefNumber=" & Order & vbLf, Sent)
        Assert.Contains("CustomerName=Acme Furniture" & vbLf, Sent)
        ' The order date is written month/day/year: March 5, 2024 becomes 03/05/2024.
        Assert.Contains("TransactionDate=03/05/2024" & vbLf, Sent)
        Assert.Contains("|1|4900|", Sent)
        ' The unchecked order must not be written to the outbox.
        Assert.DoesNotContain("RefNumber=" & Other & vbLf, Sent)
    End Sub
End Class
