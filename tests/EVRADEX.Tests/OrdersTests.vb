Public Class OrdersTests
    ''' <summary>The order screens read back the dollar amounts they format, as a US-English system does.</summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
    End Sub

    Private Shared ReadOnly Property Forms As Global.EVRADEX.My.MyProject.MyForms
        Get
            Return Global.EVRADEX.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A customer with one ship-to; returns the customer's ID and the ship-to's ID.</summary>
    Private Shared Function NewCustomer(ByRef ShipTo As Int64) As Int64
        Dim Terms As Int64 = Insert("INSERT INTO Terms (Name, Days, DiscountDays, DiscountPercent, EnteredBy, EnteredDate) VALUES ('Net 30', 30, 0, 0, 'admin', @p0)", Now)
        Dim Customer As Int64 = Insert("INSERT INTO Customer (Name, City, TermsID, Upcharge, InActive) VALUES ('Acme Furniture', 'Dalton', @p0, 0, 0)", Terms)
        ShipTo = Insert("INSERT INTO CustomerShipTo (CustomerID, ShipTo, ShipToCity) VALUES (@p0, 'Acme Dock 2', 'Rome')", Customer)
        Return Customer
    End Function

    ''' <summary>A full Style row with one item (cushions department) of Qty per set at Price each.</summary>
    Private Shared Function NewStyle(CustomerID As Int64, Name As String, ItemName As String, Price As Double, QtyPerSet As Integer, Coil As Boolean) As Int64
        Dim Style As Int64 = Insert("INSERT INTO Style (Name, CustomerID, Cost, Price, OrderPrintStyle, NonInventory, EnteredBy, EnteredDate, InActive) VALUES (@p0, @p1, 0, 0, 'Standard', 0, 'admin', @p2, 0)", Name, CustomerID, Now)
        Insert("INSERT INTO StyleItems (StyleID, StyleItem, Name, Price, Qty, TotalCost, DepartmentID, ShippingReportID, Glue, CoilCushion, NonInventory) VALUES (@p0, 1, @p1, @p2, @p3, 1, 1, 1, 0, @p4, 0)", Style, ItemName, Price, QtyPerSet, Coil)
        Return Style
    End Function

    <Fact>
    Public Sub NewOrderFromTheMenuSavesItsPricedItemsAndTakesTheCoilsOffInventory()
        UseNewDatabase()
        Dim ShipTo As Int64
        Dim Customer As Int64 = NewCustomer(ShipTo)
        NewStyle(Customer, "Sofa 100", "Coil Seat", 12.5, 2, True)
        NewStyle(Customer, "Chair 200", "Back Pillow", 8, 1, False)
        Insert("INSERT INTO CoilInventory (Name, Qty) VALUES ('Coil Seat', 100)")
        ShowMainWindow()
        Dim Shown As List(Of String) = MessagesWhile(
            Sub()
                Main.NewOrderToolStripMenuItem.PerformClick()
                Using Screen As Global.EVRADEX.OrderEntry = Forms.OrderEntry
                    Screen.CustomerIDComboBox.SelectedValue = Customer
                    Screen.TabControl1.SelectedTab = Screen.TabPage3
                    Screen.cmbShipTo.SelectedValue = ShipTo
                    For Each Line In {("Sofa 100", "3"), ("Chair 200", "4")}
                        Screen.cmbStyle.Text = Line.Item1
                        Screen.txtQty.Text = Line.Item2
                        Screen.btnInsert.PerformClick()
                    Next
                    Screen.btnSave.PerformClick()
                End Using
            End Sub)
        Assert.Empty(Shown)
        Dim Order As DataRow = Table("SELECT * FROM Orders").Rows.Cast(Of DataRow)().Single()
        Assert.Equal(Customer, CLng(Order("CustomerID")))
        Assert.Equal("Acme Furniture", Order("BillTo"))
        Assert.Equal("Acme Dock 2", Order("ShipTo"))
        Assert.Equal("Rome", Order("ShipToCity"))
        Assert.Equal(107.0, CDbl(Order("Total")))
        Dim Items As DataTable = Table("SELECT * FROM OrdersItems WHERE OrderID = @p0 ORDER BY ItemNumber", Order("ID"))
        Assert.Equal({"Sofa 100", "Chair 200"}, Items.Rows.Cast(Of DataRow)().Select(Function(Row) CStr(Row("StyleName"))))
        Assert.Equal({75.0, 32.0}, Items.Rows.Cast(Of DataRow)().Select(Function(Row) CDbl(Row("PriceExt"))))
        Assert.Equal(94.0, CDbl(Scalar("SELECT Qty FROM CoilInventory WHERE Name = 'Coil Seat'")))
        Assert.Equal(6.0, CDbl(Scalar("SELECT Qty FROM CoilInventoryOrderLog WHERE OrderID = @p0", Order("ID"))))
    End Sub
End Class
