''' <summary>
''' Exercises the program's database routines for coil inventory, order lines, order totals and
''' status, style prices and costs, style copies, deletes and backups, and invoice payments, each
''' against a fresh database that UseNewDatabase prepares at the start of the test. Three helpers
''' write the Style, StyleItems and OrdersItems rows the tests need, through the same Insert and
''' Scalar helpers the assertions use to read results back. Each test seeds rows, calls one or two
''' program routines, and then checks the stored values. One test drives the main window's style
''' menu commands and answers their prompts through MessagesWhile.
''' </summary>
Public Class DBQueriesTests
    ''' <summary>
    ''' Adds an active style for the customer, stamped with the current time; the value Insert
    ''' returns serves as the style's ID in later rows.
    ''' </summary>
    Private Shared Function NewStyle(Name As String, CustomerID As Int64) As Int64
        Return Insert("INSERT INTO Style (Name, CustomerID, InActive, EnteredDate) VALUES (@p0, @p1, 0, @p2)", Name, CustomerID, Now)
    End Function

    ''' <summary>
    ''' Adds one style item. PartNumber fills CustomerPartNumber, the column ChangeStyleItemPrice is
    ''' called with, and CoilCushion marks the items the coil-inventory routines count.
    ''' </summary>
    Private Shared Function NewItem(StyleID As Int64, Name As String, Price As Double, Qty As Double, Optional PartNumber As String = Nothing, Optional CoilCushion As Boolean = False) As Int64
        Return Insert("INSERT INTO StyleItems (StyleID, Name, Price, Qty, CustomerPartNumber, CoilCushion) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", StyleID, Name, Price, Qty, PartNumber, CoilCushion)
    End Function

    ''' <summary>
    ''' Every line gets PriceEach 5 and PriceExt 10, so a total that ZeroOrder clears or another
    ''' order keeps has a known value; Scalar is used because no ID is needed back.
    ''' </summary>
    Private Shared Sub NewOrderLine(OrderID As Int64, ItemID As Int64, ItemNumber As Integer, Quantity As Double, Optional QtyPerSet As Double = 1)
        Scalar("INSERT INTO OrdersItems (OrderID, ItemID, ItemNumber, Quantity, QtyPerSet, PriceEach, PriceExt) VALUES (@p0, @p1, @p2, @p3, @p4, 5, 10)", OrderID, ItemID, ItemNumber, Quantity, QtyPerSet)
    End Sub

    <Fact>
    Public Sub CoilCushionsAddOrderTakesStockOffAndDeleteOrderPutsItBackOnce()
        UseNewDatabase()
        Dim StyleID As Int64 = NewStyle("Coil Set", 1)
        Dim Stocked As Int64 = NewItem(StyleID, "Coil A", 1, 1, CoilCushion:=True)
        Dim Unstocked As Int64 = NewItem(StyleID, "Coil B", 1, 1, CoilCushion:=True)
        Dim Plain As Int64 = NewItem(StyleID, "Cover", 1, 1)
        Insert("INSERT INTO CoilInventory (Name, Qty) VALUES ('Coil A', 20)")
        Dim OrderID As Int64 = Insert("INSERT INTO Orders (CustomerID, Status) VALUES (1, 'Open')")
        ' Coil A is ordered as 4 sets at 2 per set, so 8 come off its 20 in stock, leaving 12.
        NewOrderLine(OrderID, Stocked, 1, 4, 2)
        ' Coil B has no CoilInventory row, so adding the order leaves it at 0 − 3 = −3.
        NewOrderLine(OrderID, Unstocked, 2, 3, 1)
        ' The cover is not a coil cushion and must not get an inventory row.
        NewOrderLine(OrderID, Plain, 3, 5, 1)

        Global.EVRADEX.CoilCushionsAddOrder(OrderID)
        Assert.Equal(12.0, CDbl(Scalar("SELECT Qty FROM CoilInventory WHERE Name = 'Coil A'")))
        Assert.Equal(-3.0, CDbl(Scalar("SELECT Qty FROM CoilInventory WHERE Name = 'Coil B'")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM CoilInventory WHERE Name = 'Cover'")))
        ' The order log holds what was taken off: 8 + 3 = 11.
        Assert.Equal(11.0, CDbl(Scalar("SELECT SUM(Qty) FROM CoilInventoryOrderLog WHERE OrderID = @p0", OrderID)))

        ' Deleting twice checks that the coils go back once: A returns to 20 and B to 0, not to 28
        ' and 3.
        Global.EVRADEX.CoilCushionsDeleteOrder(OrderID)
        Global.EVRADEX.CoilCushionsDeleteOrder(OrderID)
        Assert.Equal(20.0, CDbl(Scalar("SELECT Qty FROM CoilInventory WHERE Name = 'Coil A'")))
        Assert.Equal(0.0, CDbl(Scalar("SELECT Qty FROM CoilInventory WHERE Name = 'Coil B'")))
    End Sub

    <Fact>
    Public Sub SwapOrderRowExchangesTwoLinesOnly()
        UseNewDatabase()
        Dim OrderID As Int64 = Insert("INSERT INTO Orders (CustomerID, Status) VALUES (1, 'Open')")
        NewOrderLine(OrderID, 11, 1, 1)
        NewOrderLine(OrderID, 12, 2, 1)
        NewOrderLine(OrderID, 13, 3, 1)
        Global.EVRADEX.SwapOrderRow(2, 1, OrderID)
        Assert.Equal(2, CInt(Scalar("SELECT ItemNumber FROM OrdersItems WHERE ItemID = 11")))
        Assert.Equal(1, CInt(Scalar("SELECT ItemNumber FROM OrdersItems WHERE ItemID = 12")))
        Assert.Equal(3, CInt(Scalar("SELECT ItemNumber FROM OrdersItems WHERE ItemID = 13")))
    End Sub

    <Fact>
    Public Sub ZeroCloseAndDeleteOrder()
        UseNewDatabase()
        ' A second order with its own line checks that ZeroOrder and DeleteOrder touch only the
        ' order they are given.
        Dim OrderID As Int64 = Insert("INSERT INTO Orders (CustomerID, Status, Subtotal, Freight, Misc, Total, Upcharge) VALUES (1, 'Open', 10, 2, 1, 13, 0.5)")
        Dim Other As Int64 = Insert("INSERT INTO Orders (CustomerID, Status, Total) VALUES (1, 'Open', 7)")
        NewOrderLine(OrderID, 1, 1, 2)
        NewOrderLine(Other, 1, 1, 2)

        Global.EVRADEX.ZeroOrder(OrderID)
        Assert.Equal(0.0, CDbl(Scalar("SELECT Total FROM Orders WHERE ID = @p0", OrderID)))
        Assert.Equal(0.0, CDbl(Scalar("SELECT SUM(PriceExt) FROM OrdersItems WHERE OrderID = @p0", OrderID)))
        ' The other order's line keeps the PriceExt of 10 that NewOrderLine wrote.
        Assert.Equal(10.0, CDbl(Scalar("SELECT SUM(PriceExt) FROM OrdersItems WHERE OrderID = @p0", Other)))

        Global.EVRADEX.CloseOrder(OrderID)
        Assert.Equal(Main.ORDERSTATUSCOMPLETE, Scalar("SELECT Status FROM Orders WHERE ID = @p0", OrderID))

        Global.EVRADEX.DeleteOrder(OrderID)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Orders WHERE ID = @p0", OrderID)))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM OrdersItems WHERE OrderID = @p0", OrderID)))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM OrdersItems WHERE OrderID = @p0", Other)))
    End Sub

    <Fact>
    Public Sub PriceChangesRoundAndUpdateStyleCostsTotalsTheStyles()
        UseNewDatabase()
        ' Fiber costs 0.5 per BF and foam 2, so the seat, with 4 BF of fiber and 1 BF of foam,
        ' costs 4 × 0.5 + 1 × 2 = 4.
        Dim Fiber As Int64 = Insert("INSERT INTO Fiber (Name, CostPerBF) VALUES ('Poly', 0.5)")
        Dim Foam As Int64 = Insert("INSERT INTO Polyfoam (Name, CostPerBF) VALUES ('Foam', 2)")
        Dim Mine As Int64 = NewStyle("Mine", 7)
        Dim Theirs As Int64 = NewStyle("Theirs", 8)
        Dim Item As Int64 = NewItem(Mine, "Seat", 10, 2, "P-1")
        NewItem(Mine, "Back", 3.33, 1)
        NewItem(Theirs, "Seat", 10, 1, "P-1")
        Scalar("UPDATE StyleItems SET Fiber1ID = @p0, Fiber1BF = 4, PolyfoamID = @p1, PolyfoamBF = 1 WHERE ID = @p2", Fiber, Foam, Item)

        ' Raises customer 7's item prices by 5 %: 10 becomes 10.5, and 3.33 × 1.05 = 3.4965 is
        ' stored rounded as 3.5. Customer 8's style stays at 10.
        Global.EVRADEX.ChangeCustomerStylePrice(7, 0.05)
        Assert.Equal(10.5F, CSng(Scalar("SELECT Price FROM StyleItems WHERE ID = @p0", Item)))
        Assert.Equal(3.5F, CSng(Scalar("SELECT Price FROM StyleItems WHERE StyleID = @p0 AND Name = 'Back'", Mine)))
        Assert.Equal(10.0F, CSng(Scalar("SELECT Price FROM StyleItems WHERE StyleID = @p0", Theirs)))
        ' UpdateStyleCosts ran: item costs from fiber and foam, style cost and price from the items.
        Assert.Equal(4.0F, CSng(Scalar("SELECT TotalCost FROM StyleItems WHERE ID = @p0", Item)))
        ' The style cost of 8 agrees with the seat's 4 times its Qty of 2, and the price with 10.5
        ' × 2 + 3.5 × 1 = 24.5.
        Assert.Equal(8.0, CDbl(Scalar("SELECT Cost FROM Style WHERE ID = @p0", Mine)))
        Assert.Equal(24.5, CDbl(Scalar("SELECT Price FROM Style WHERE ID = @p0", Mine)))

        ' Cuts every item with part number P-1 by 10 %, whatever its customer: 10.5 becomes 9.45
        ' and 10 becomes 9, and the Theirs style price follows as 9 × 1.
        Global.EVRADEX.ChangeStyleItemPrice("P-1", -0.1)
        Assert.Equal(9.45F, CSng(Scalar("SELECT Price FROM StyleItems WHERE ID = @p0", Item)))
        Assert.Equal(9.0F, CSng(Scalar("SELECT Price FROM StyleItems WHERE StyleID = @p0", Theirs)))
        Assert.Equal(9.0, CDbl(Scalar("SELECT Price FROM Style WHERE ID = @p0", Theirs)))

        ' A database error in either price update is shown and still closes the shared connection.
        Scalar("DROP TABLE StyleItems")
        ' Each routine is run in turn and must show exactly one message, the connection message.
        For Each Change As Action In {Sub() Global.EVRADEX.ChangeCustomerStylePrice(7, 0.05), Sub() Global.EVRADEX.ChangeStyleItemPrice("P-1", 0.05)}
            Assert.Equal("Error connecting to Database. Check network connection and try again.", MessagesWhile(Change).Single())
            Assert.Equal(ConnectionState.Closed, Main.DBConn.State)
        Next
    End Sub

    <Fact>
    Public Sub CopyAStyleGoesToTheSiteDatabaseOnlyWhenTheNameIsFree()
        UseNewDatabase()
        Dim StyleID As Int64 = NewStyle("Original", 3)
        NewItem(StyleID, "Seat", 12, 2)
        NewItem(StyleID, "Back", 8, 1)
        ' A fresh Guid keeps the name free in the Florida site database, even if earlier runs left
        ' copies there.
        Dim NewName As String = "Copy " & Guid.NewGuid().ToString("N")

        Assert.True(Global.EVRADEX.CheckStyleName(NewName, "", "Florida"))
        Dim NewID As Int64 = Global.EVRADEX.CopyAStyle(StyleID, NewName, "Florida")
        Assert.NotEqual(0L, NewID)
        ' The upper-cased name is reported as taken, so the name check does not depend on case.
        Assert.False(Global.EVRADEX.CheckStyleName(NewName.ToUpper(), "", "Florida"))
        ' Passing the copy's own ID as the second argument lets its own name count as free.
        Assert.True(Global.EVRADEX.CheckStyleName(NewName, CStr(NewID), "Florida"))
        Assert.Equal(NewName, Scalar("SELECT Name FROM [AlnoMexFlorida].dbo.Style WHERE ID = @p0", NewID))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM [AlnoMexFlorida].dbo.StyleItems WHERE StyleID = @p0", NewID)))
        ' The copy goes only to the site database; the local Style table still holds just the
        ' original.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Style")))
    End Sub

    <Fact>
    Public Sub StyleCommandsOfTheMainWindowDoNothingWhenAPromptIsCancelled()
        UseNewDatabase()
        ShowMainWindow()
        ' This style with an empty name must still be there after the delete prompt is cancelled.
        Dim Nameless As Int64 = NewStyle("", 1)
        NewStyle("Bench", 1)
        ' The Florida count is taken first so that the copy commands can be checked to add nothing
        ' there.
        Dim Florida As Object = Scalar("SELECT COUNT(*) FROM [AlnoMexFlorida].dbo.Style")
        Dim Oakline As Int64 = Insert("INSERT INTO Customer (Name, InActive) VALUES ('Oakline Furniture', 0)")
        Dim Priced As Int64 = NewStyle("Priced", Oakline)
        Scalar("UPDATE Style SET Cost = 5, Price = 9 WHERE ID = @p0", Priced)

        ' No typed answers are queued, so the delete command's first prompt is cancelled.
        Assert.Empty(MessagesWhile(Sub() Main.DeleteStyleToolStripMenuItem.PerformClick(), DialogResult.None))
        ' Copy is cancelled at its second prompt after naming Bench; the next call cancels at the
        ' third prompt after the new name.
        Assert.Empty(MessagesWhile(Sub() Main.CopyStyleToolStripMenuItem.PerformClick(), DialogResult.None, "Bench", Nothing))
        Assert.Empty(MessagesWhile(Sub() Main.CopyStyleToolStripMenuItem.PerformClick(), DialogResult.None, "Bench", "Bench 2", Nothing))
        ' A site outside the listed ones is refused with a single message and no copy.
        Assert.Equal("The site must be one of Sherman, Florida, North Carolina, Cleveland, AW.",
            MessagesWhile(Sub() Main.CopyStyleToolStripMenuItem.PerformClick(), DialogResult.None, "Bench", "Bench 2", "Texas").Single())
        ' The customer is chosen, then the percent prompt is cancelled, so the style's Cost stays
        ' at 5.
        Assert.Empty(MessagesWhile(Sub() Main.ChangeCustomerStylePricesToolStripMenuItem.PerformClick(), DialogResult.None, "Oakline Furniture", Nothing))
        Assert.Equal(5.0, CDbl(Scalar("SELECT Cost FROM Style WHERE ID = @p0", Priced)))
        ' A percent that is not numeric is refused and the price stays at 9.
        Assert.Equal("Percent field must be numeric.",
            MessagesWhile(Sub() Main.ChangeCustomerStylePricesToolStripMenuItem.PerformClick(), DialogResult.None, "Oakline Furniture", "ten").Single())
        Assert.Equal(9.0, CDbl(Scalar("SELECT Price FROM Style WHERE ID = @p0", Priced)))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM Style WHERE ID = @p0", Nameless)))
        ' All three styles remain, and the Florida site has no new rows.
        Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM Style")))
        Assert.Equal(Florida, Scalar("SELECT COUNT(*) FROM [AlnoMexFlorida].dbo.Style"))
    End Sub

    <Fact>
    Public Sub DeleteStyleIsRefusedWhileOrdersUseIt()
        UseNewDatabase()
        Dim Used As Int64 = NewStyle("Used", 1)
        Dim Item As Int64 = NewItem(Used, "Seat", 1, 1)
        Dim Unused As Int64 = NewStyle("Unused", 1)
        NewItem(Unused, "Seat", 1, 1)
        ' Two orders each have a line on the Used style's item.
        NewOrderLine(Insert("INSERT INTO Orders (CustomerID) VALUES (1)"), Item, 1, 1)
        NewOrderLine(Insert("INSERT INTO Orders (CustomerID) VALUES (1)"), Item, 1, 1)

        ' DeleteStyle returns 2 for the style used by the two orders and deletes nothing; for a
        ' style no order uses, it returns 0 and removes the style with its items.
        Assert.Equal(2L, Global.EVRADEX.DeleteStyle(Used))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM StyleItems WHERE StyleID = @p0", Used)))
        Assert.Equal(0L, Global.EVRADEX.DeleteStyle(Unused))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Style WHERE ID = @p0", Unused)))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM StyleItems WHERE StyleID = @p0", Unused)))
    End Sub

    <Fact>
    Public Sub BackupStyleLogsOneRowPerItemWithNames()
        UseNewDatabase()
        Dim Fiber As Int64 = Insert("INSERT INTO Fiber (Name, CostPerBF) VALUES ('Cluster', 1)")
        Dim StyleID As Int64 = NewStyle("Logged", 1)
        Dim Item As Int64 = NewItem(StyleID, "Seat", 4, 1)
        NewItem(StyleID, "Back", 2, 1)
        ' Only the seat gets a fiber, so only its log row should carry the fiber's name, Cluster.
        Scalar("UPDATE StyleItems SET Fiber1ID = @p0 WHERE ID = @p1", Fiber, Item)
        Dim Empty As Int64 = NewStyle("Empty", 1)

        Global.EVRADEX.BackupStyle(StyleID)
        ' A style with no items still gets exactly one log row, with a null SIID.
        Global.EVRADEX.BackupStyle(Empty)
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM StyleLog WHERE StyleID = @p0", StyleID)))
        Assert.Equal("Cluster", Scalar("SELECT Fiber1Name FROM StyleLog WHERE SIID = @p0", Item))
        Assert.Equal("admin", Scalar("SELECT EditedBy FROM StyleLog WHERE SIID = @p0", Item))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM StyleLog WHERE StyleID = @p0 AND SIID IS NULL", Empty)))
    End Sub

    <Fact>
    Public Sub CreateInvoicePaymentAddsToAmountPaid()
        UseNewDatabase()
        Dim OrderID As Int64 = Insert("INSERT INTO Orders (CustomerID, Total) VALUES (4, 100)")
        ' Two payments on one order add up in AmountPaid, 30 + 20.5 = 50.5, and each is also
        ' stored as its own InvoicePayments row.
        Global.EVRADEX.CreateInvoicePayment(4, #2026-12-01#, OrderID, 30, "check 1")
        Global.EVRADEX.CreateInvoicePayment(4, #2026-12-02#, OrderID, 20.5, "check 2")
        Assert.Equal(50.5, CDbl(Scalar("SELECT AmountPaid FROM Orders WHERE ID = @p0", OrderID)))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM InvoicePayments WHERE InvoiceID = @p0 AND CustomerID = 4", OrderID)))
    End Sub
End Class
