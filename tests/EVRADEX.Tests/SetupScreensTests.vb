''' <summary>
''' These tests drive the program's setup and entry forms the way a user does, showing them, setting
''' controls and clicking buttons, and then check the rows left in the database or the report placed
''' in the shared viewer. Each test starts from UseNewDatabase and its own seeded rows. The
''' master-data screens go through PickThenAdd, which selects an existing row, lets the test check
''' the bound boxes, and then adds, fills and saves a new row. It compares the table before and
''' after so that the only change allowed is one appended row. Other tests cover grid edits on the
''' coil inventory and payment screens, the per-computer printer setup row, and which quote report
''' class the print screens choose.
''' </summary>
Public Class SetupScreensTests
    Private Shared ReadOnly Property Viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
        Get
            ' This is the same default-instance viewer that the report code fills, so screens that
            ' print can be checked here.
            Return Global.EVRADEX.My.MyProject.Forms.ReportViewer.CrystalReportViewer1
        End Get
    End Property

    ''' <summary>
    ''' Opens Screen, picks the row named Existing in its Select box and runs Shows on the bound boxes, then
    ''' adds a row with New (or Add), Fill and Save, as a user does. Checks that the rows already there are
    ''' unchanged and returns the new row as stored.
    ''' </summary>
    Private Shared Function PickThenAdd(Screen As Form, TableName As String, Existing As String, Shows As Action, Fill As Action) As DataRow
        ' A row deleted earlier leaves the next ID above those the screen numbers new rows with, so an
        ' ID label that shows the new ID shows the one the insert read back.
        Scalar("INSERT INTO " & TableName & " (Name) VALUES ('Gone'); DELETE FROM " & TableName & " WHERE Name = 'Gone'")
        ' Ordering by ID lines up row i before and after the save, and the added row, which has
        ' the highest ID, comes last.
        Dim Before As DataTable = Table("SELECT * FROM " & TableName & " ORDER BY ID")
        Screen.Show()
        Dim Pick As ComboBox = CType(Screen.Controls("ComboBox1"), ComboBox)
        ' FindStringExact returns -1 for a missing name, which would leave nothing selected and
        ' make Shows fail.
        Pick.SelectedIndex = Pick.FindStringExact(Existing)
        Shows()
        ' Controls(name) returns Nothing for a missing key, so this clicks btnNew when the screen
        ' has one and btnAdd otherwise.
        CType(If(Screen.Controls("btnNew"), Screen.Controls("btnAdd")), Button).PerformClick()
        Fill()
        CType(Screen.Controls("btnSave"), Button).PerformClick()
        Dim After As DataTable = Table("SELECT * FROM " & TableName & " ORDER BY ID")
        Assert.Equal(Before.Rows.Count + 1, After.Rows.Count)
        For i As Integer = 0 To Before.Rows.Count - 1
            ' Each earlier row must match value for value, so a save that overwrote the picked row
            ' instead of adding one fails here.
            Assert.Equal(Before.Rows(i).ItemArray, After.Rows(i).ItemArray)
        Next
        Return After.Rows(Before.Rows.Count)
    End Function

    <Fact>
    Public Sub FiberEntryShowsAFiberAndAddsOne()
        UseNewDatabase()
        Dim Vendor As Int64 = Insert("INSERT INTO Vendors (Name, InActive) VALUES ('Fiber Mill', 0)")
        Insert("INSERT INTO Fiber (Name, Width, VendorID, PrintOnFiberOrder, CostPerBF) VALUES ('Poly 4oz', 48, @p0, 0, 0.2)", Vendor)
        Insert("INSERT INTO Fiber (Name, Width, Grade, VendorID, PrintOnFiberOrder, CostPerBF, EnteredBy) VALUES ('Poly 5oz', 60, 'B', @p0, 1, 0.3, 'ann')", Vendor)
        Using Screen As New Global.EVRADEX.FiberEntry
            Dim Saved As DataRow = PickThenAdd(Screen, "Fiber", "Poly 5oz",
                Sub()
                    ' Shows runs after the pick, so these are the picked row's bound values. Width
                    ' 60 is displayed as "60".
                    Assert.Equal({"Poly 5oz", "60", "B", "ann", True}, {Screen.NameTextBox.Text, Screen.WidthTextBox.Text, Screen.GradeTextBox.Text, Screen.EnteredByLabel1.Text, Screen.PrintOnFiberOrderCheckBox.Checked})
                    Assert.Equal(0.3, CDbl(Screen.CostPerBFTextBox.Text))
                    Assert.Equal(Vendor, CLng(Screen.VendorIDComboBox.SelectedValue))
                End Sub,
                Sub()
                    Enter(Screen.NameTextBox, "Poly 6oz")
                    Enter(Screen.WidthTextBox, "54")
                    Enter(Screen.VendorIDComboBox, Vendor)
                    Enter(Screen.PrintOnFiberOrderCheckBox, True)
                    Enter(Screen.CostPerBFTextBox, "0.25")
                End Sub)
            ' The test never fills EnteredBy, so the stored "admin" comes from the screen's save.
            Assert.Equal({"Poly 6oz", 54.0, Vendor, True, 0.25, "admin"}, {Saved("Name"), Saved("Width"), Saved("VendorID"), Saved("PrintOnFiberOrder"), Saved("CostPerBF"), Saved("EnteredBy")})
        End Using
    End Sub

    <Fact>
    Public Sub PolyfoamEntryShowsAPolyfoamAndAddsOne()
        UseNewDatabase()
        ' This extra vendor ensures the chosen vendor is not first in the list, so showing or
        ' saving by list position instead of by ID would fail.
        Insert("INSERT INTO Vendors (Name, InActive) VALUES ('Foam Works', 0)")
        Dim Vendor As Int64 = Insert("INSERT INTO Vendors (Name, InActive) VALUES ('Bun Supply', 0)")
        Insert("INSERT INTO Polyfoam (Name, Length, PrintOnFoamOrder, CostPerBF) VALUES ('1.2 LD', 72, 0, 1)")
        Insert("INSERT INTO Polyfoam (Name, Length, VendorID, PrintOnFoamOrder, CostPerBF) VALUES ('1.5 MD', 76, @p0, 1, 1.25)", Vendor)
        Using Screen As New Global.EVRADEX.PolyfoamEntry
            Dim Saved As DataRow = PickThenAdd(Screen, "Polyfoam", "1.5 MD",
                Sub()
                    Assert.Equal({"1.5 MD", "76", "Bun Supply"}, {Screen.NameTextBox.Text, Screen.LengthTextBox.Text, Screen.VendorIDComboBox.Text})
                    Assert.Equal(1.25, CDbl(Screen.CostPerBFTextBox.Text))
                    Assert.True(Screen.PrintOnFoamOrderCheckBox.Checked)
                End Sub,
                Sub()
                    Enter(Screen.NameTextBox, "1.8 HD")
                    Enter(Screen.LengthTextBox, "80")
                    Enter(Screen.VendorIDComboBox, Vendor)
                    Enter(Screen.CostPerBFTextBox, "1.5")
                End Sub)
            ' This is meaningful because of the deleted "Gone" row: the label must show the ID the
            ' insert returned.
            Assert.Equal(CStr(Saved("ID")), Screen.IDLabel1.Text)
            Assert.Equal({"1.8 HD", 80.0, Vendor, 1.5, "admin"}, {Saved("Name"), Saved("Length"), Saved("VendorID"), Saved("CostPerBF"), Saved("EnteredBy")})
        End Using
    End Sub

    <Fact>
    Public Sub VendorEntryShowsAVendorAndAddsOne()
        UseNewDatabase()
        Insert("INSERT INTO Vendors (Name, City, InActive) VALUES ('Foam Works', 'Tupelo', 0)")
        Insert("INSERT INTO Vendors (Name, City, Contact, InActive) VALUES ('Old Mill', 'Dalton', 'Bob', 1)")
        Using Screen As New Global.EVRADEX.VendorEntry
            Dim Saved As DataRow = PickThenAdd(Screen, "Vendors", "Old Mill",
                Sub()
                    Assert.Equal({"Old Mill", "Dalton", "Bob"}, {Screen.NameTextBox.Text, Screen.CityTextBox.Text, Screen.ContactTextBox.Text})
                    ' The picked vendor is the inactive one, so the checkbox must reflect InActive
                    ' = 1.
                    Assert.True(Screen.InActiveCheckBox.Checked)
                End Sub,
                Sub()
                    Enter(Screen.NameTextBox, "Fiber Mill")
                    Enter(Screen.CityTextBox, "Dalton")
                    Enter(Screen.ContactTextBox, "Ann")
                End Sub)
            Assert.Equal(CStr(Saved("ID")), Screen.IDLabel1.Text)
            Assert.Equal({"Fiber Mill", "Dalton", "Ann", False, "admin"}, {Saved("Name"), Saved("City"), Saved("Contact"), Saved("InActive"), Saved("EnteredBy")})
        End Using
    End Sub

    <Fact>
    Public Sub PlantEntryShowsAPlantRefusesABlankNameAndAddsOne()
        UseNewDatabase()
        Insert("INSERT INTO Plants (Name, EnteredBy) VALUES ('Sherman', 'ann')")
        Insert("INSERT INTO Plants (Name, EnteredBy) VALUES ('Florida', 'bob')")
        Using Screen As New Global.EVRADEX.PlantEntry
            Dim Saved As DataRow = PickThenAdd(Screen, "Plants", "Florida",
                Sub() Assert.Equal({"Florida", "bob"}, {Screen.NameTextBox.Text, Screen.EnteredByLabel1.Text}),
                Sub()
                    ' After New the name box is blank, so this save must be refused with exactly
                    ' one message. The row count check in PickThenAdd shows it added nothing.
                    Dim Shown As List(Of String) = MessagesWhile(Sub() Screen.btnSave.PerformClick())
                    Assert.Equal("You must enter a Plant Name before saving.", Shown.Single())
                    Enter(Screen.NameTextBox, "Cleveland")
                End Sub)
            Assert.Equal(CStr(Saved("ID")), Screen.IDLabel1.Text)
            Assert.Equal({"Cleveland", "admin"}, {Saved("Name"), Saved("EnteredBy")})
        End Using
    End Sub

    <Fact>
    Public Sub CoilInventoryAdjustSavesTheAdjustmentsEnteredInTheGrid()
        UseNewDatabase()
        For Each Coil As String In {"Coil A", "Coil B", "Coil C"}
            ' All three coil items exist, but only A and C have stock rows, so B starts the grid
            ' with no stock.
            Insert("INSERT INTO StyleItems (StyleID, StyleItem, Name, CoilCushion) VALUES (1, 1, @p0, 1)", Coil)
        Next
        Insert("INSERT INTO CoilInventory (Name, Qty) VALUES ('Coil A', 12)")
        Insert("INSERT INTO CoilInventory (Name, Qty) VALUES ('Coil C', 7)")
        Using Screen As New Global.EVRADEX.CoilInventoryAdjust
            Screen.Show()
            Dim Grid As DataGridView = Screen.DataGridView1
            For Each Adjustment As Integer() In {({0, -5}), ({1, 24})}
                Grid.Rows(Adjustment(0)).Cells(2).Value = Adjustment(1)
                ' OnCellEndEdit is protected, so it is invoked by reflection. This runs the
                ' screen's end-of-edit handling as if the user had left the cell.
                GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {New DataGridViewCellEventArgs(2, Adjustment(0))})
            Next
            ' Column 3 is filled only for edited rows: 12 − 5 = 7 for the first row, and 0 + 24 =
            ' 24 for the second, which had no stock row. The third row stays 0.
            Assert.Equal({7.0, 24.0, 0.0}, Grid.Rows.Cast(Of DataGridViewRow)().Select(Function(Row) CDbl(Row.Cells(3).Value)))
            Assert.Empty(MessagesWhile(Sub() Screen.btnSave.PerformClick()))
        End Using
        Dim Stock As DataTable = Table("SELECT Name, Qty FROM CoilInventory ORDER BY Name")
        ' B gains a stock row with 24, and C keeps 7 because it was never edited.
        Assert.Equal({"Coil A 7", "Coil B 24", "Coil C 7"}, Stock.Rows.Cast(Of DataRow)().Select(Function(Row) Row("Name") & " " & CDbl(Row("Qty"))))

        ' A database error during Save is shown and still closes the shared connection.
        Using Screen As New Global.EVRADEX.CoilInventoryAdjust
            Screen.Show()
            ' The grid loaded before the table was dropped, so only the save fails.
            Scalar("DROP TABLE CoilInventory")
            Screen.DataGridView1.Rows(0).Cells(2).Value = 1
            Assert.Single(MessagesWhile(Sub() Screen.btnSave.PerformClick()))
            Assert.Equal(ConnectionState.Closed, Main.DBConn.State)
        End Using
    End Sub

    <Fact>
    Public Sub PrinterSetupSavesThisComputersRowAndReadsItBack()
        UseNewDatabase()
        ' This row belongs to a different computer name and must not be read or changed by this
        ' screen.
        Insert("INSERT INTO PrinterSetup (PCName, CSAllQty) VALUES ('OTHER-PC', 9)")
        Using Screen As New Global.EVRADEX.PrinterSetup
            Screen.Show()
            ' No row exists yet for this computer, so the box starts empty.
            Assert.Equal("", Screen.txtCSAll.Text)
            Enter(Screen.txtCSAll, "2")
            Enter(Screen.TextBox16, "3")
            Screen.btnSave.PerformClick()
        End Using
        ' The row is keyed by My.Computer.Name.
        Assert.Equal(2, CInt(Scalar("SELECT CSAllQty FROM PrinterSetup WHERE PCName = @p0", My.Computer.Name)))

        Using Screen As New Global.EVRADEX.PrinterSetup
            Screen.Show()
            Assert.Equal("2", Screen.txtCSAll.Text)
            Assert.Equal("3", Screen.TextBox16.Text)
            Enter(Screen.txtCSAll, "4")
            Screen.btnSave.PerformClick()
        End Using
        Assert.Equal(4, CInt(Scalar("SELECT CSAllQty FROM PrinterSetup WHERE PCName = @p0", My.Computer.Name)))
        ' The second save updated this computer's row instead of adding one, so there are two
        ' rows: the other computer's and this one's.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM PrinterSetup")))
        Assert.Equal(9, CInt(Scalar("SELECT CSAllQty FROM PrinterSetup WHERE PCName = 'OTHER-PC'")))
    End Sub

    Private Shared Function NewCustomer(Name As String) As Int64
        Return Insert("INSERT INTO Customer (Name, InActive) VALUES (@p0, 0)", Name)
    End Function

    Private Shared Function NewOrder(CustomerID As Int64, Total As Double, AmountPaid As Double) As Int64
        ' OrderDate is today's date with no time, and Total and AmountPaid set the open balance.
        Return Insert("INSERT INTO Orders (CustomerID, OrderDate, Status, Total, AmountPaid) VALUES (@p0, @p1, 'Open', @p2, @p3)", CustomerID, Now.Date, Total, AmountPaid)
    End Function

    <Fact>
    Public Sub ReceivePaymentSavesThePaymentAndRaisesTheOrdersAmountPaid()
        UseNewDatabase()
        Dim Customer As Int64 = NewCustomer("Acme Furniture")
        Dim Paid As Int64 = NewOrder(Customer, 100, 0)
        Dim Untouched As Int64 = NewOrder(Customer, 50, 20)
        ' Paid in full, so it is not offered on the payment screen.
        NewOrder(Customer, 30, 30)
        NewOrder(NewCustomer("Other"), 70, 0)
        Using Screen As New Global.EVRADEX.ReceivePaymentEntry
            Screen.Show()
            Screen.ComboBox1.SelectedValue = Customer
            Dim Grid As DataGridView = Screen.InvoicePaymentsDataGridView
            ' Only the two orders with a balance for this customer are listed. The paid order and
            ' the other customer's order are not.
            Assert.Equal(2, Screen.InvoicePaymentsDataSet.InvoicePayments.Count)
            ' Column 7 is the payment amount cell.
            Grid.Rows(0).Cells(7).Value = 60
            ' A cleared payment cell holds DBNull, as .NET's grid leaves it.
            Grid.Rows(1).Cells(7).Value = DBNull.Value
            ' The applied total is 60, shown as currency, and the DBNull cell adds nothing.
            Assert.Equal("$60.00", Screen.txtPaymentApplied.Text)
            Screen.txtMemo.Text = "Check 1001"
            Screen.btnSaveNew.PerformClick()
            ' Saving clears the grid and the applied total for the next payment.
            Assert.Equal(0, Screen.InvoicePaymentsDataSet.InvoicePayments.Count)
            Assert.Equal("$0.00", Screen.txtPaymentApplied.Text)
        End Using
        ' There is exactly one payment row, so the DBNull row saved nothing.
        Dim Payment As DataRow = Table("SELECT * FROM InvoicePayments").Rows.Cast(Of DataRow)().Single()
        Assert.Equal(Customer, CLng(Payment("CustomerID")))
        Assert.Equal(Paid, CLng(Payment("InvoiceID")))
        Assert.Equal(60.0, CDbl(Payment("PaymentAmount")))
        Assert.Equal("Check 1001", Payment("PaymentMemo"))
        ' AmountPaid went from 0 to 60. The other open order keeps its 20 below.
        Assert.Equal(60.0, CDbl(Scalar("SELECT AmountPaid FROM Orders WHERE ID = @p0", Paid)))
        Assert.Equal(20.0, CDbl(Scalar("SELECT AmountPaid FROM Orders WHERE ID = @p0", Untouched)))
    End Sub

    <Fact>
    Public Sub ReceivePaymentRefusesAPaymentAboveTheBalanceAsItIsEntered()
        UseNewDatabase()
        Dim Customer As Int64 = NewCustomer("Acme Furniture")
        ' The balance is 100 − 40 = 60, the largest payment allowed.
        Dim Order As Int64 = NewOrder(Customer, 100, 40)
        NewOrder(Customer, 50, 0)
        Using Screen As New Global.EVRADEX.ReceivePaymentEntry
            Screen.Show()
            Screen.ComboBox1.SelectedValue = Customer
            Dim Grid As DataGridView = Screen.InvoicePaymentsDataGridView
            ' Types the payment into the first row's cell and moves on to the second row.
            Dim Pays = Function(Payment As String) As Boolean
                           Grid.CurrentCell = Grid.Rows(0).Cells(7)
                           Grid.BeginEdit(True)
                           Grid.EditingControl.Text = Payment
                           Grid.CurrentCell = Grid.Rows(1).Cells(7)
                           ' Validation that fails keeps the current cell on row 0, so a False
                           ' result means the value was refused.
                           Return Grid.CurrentCell.RowIndex = 1
                       End Function
            ' 61 is one more than the balance, so the move must fail and the row must carry the
            ' error text.
            Assert.False(Pays("61"))
            Assert.Contains("Payment Amount cannot be greater than the Invoice Balance.", Grid.Rows(0).ErrorText)
            Screen.btnSaveNew.PerformClick()
            ' Saving while the row is invalid stores nothing.
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM InvoicePayments")))
            ' A payment equal to the balance is accepted and the error text is cleared.
            Assert.True(Pays("60"))
            Assert.Equal("", Grid.Rows(0).ErrorText)
            Screen.btnSaveNew.PerformClick()
        End Using
        Assert.Equal(60.0, CDbl(Scalar("SELECT PaymentAmount FROM InvoicePayments")))
        ' After the payment, AmountPaid is 40 + 60 = 100.
        Assert.Equal(100.0, CDbl(Scalar("SELECT AmountPaid FROM Orders WHERE ID = @p0", Order)))
    End Sub

    Private Shared Function NewQuotedStyle(CustomerID As Int64, Name As String, Price As Double, ItemPrice As Double) As Int64
        ' The style gets Price, and its single StyleItems row gets ItemPrice. The price change
        ' trial scales both of these.
        Dim Style As Int64 = Insert("INSERT INTO Style (Name, CustomerID, Cost, Price, OrderPrintStyle, NonInventory, EnteredBy, EnteredDate, InActive) VALUES (@p0, @p1, 0, @p2, 'Standard', 0, 'admin', @p3, 0)", Name, CustomerID, Price, Now)
        Insert("INSERT INTO StyleItems (StyleID, StyleItem, Name, Price, Qty) VALUES (@p0, 1, 'Seat', @p1, 1)", Style, ItemPrice)
        Return Style
    End Function

    <Fact>
    Public Sub StyleQuotePrintChoosesTheReportByItsOptions()
        UseNewDatabase()
        Dim Customer As Int64 = NewCustomer("Acme Furniture")
        Dim Style As Int64 = NewQuotedStyle(Customer, "Sofa 100", 250, 40)
        Using Screen As New Global.EVRADEX.StyleQuotePrintScreen
            Screen.Show()
            Screen.cmbCustomer.SelectedValue = Customer
            Screen.cmbStyle.SelectedValue = Style
            ' The viewer is cleared first so a stale report cannot pass the checks. The function
            ' returns the class name of the report the screen chose.
            Dim Print = Function(ByCustomer As Boolean, Detailed As Boolean, FiberFoam As Boolean, Summary As Boolean) As String
                            Viewer.ReportSource = Nothing
                            If ByCustomer Then Screen.optCustomer.Checked = True Else Screen.optStyle.Checked = True
                            Screen.chkSummaryOnly.Checked = Summary
                            Screen.chkDetailed.Checked = Detailed
                            Screen.chkFiberFoam.Checked = FiberFoam
                            Screen.btnPrint.PerformClick()
                            Assert.Contains("Sofa 100", Viewer.ReportText)
                            Return Viewer.ReportSource.GetType().Name
                        End Function
            ' Detailed wins over Fiber and Foam. Otherwise Fiber and Foam gives the fiber report,
            ' Summary gives the summary, and none of them gives the plain report. These rules hold
            ' for both customer and style printing.
            Assert.Equal("StyleQuoteDetailReport", Print(True, True, True, False))
            Assert.Equal("StyleQuoteDetailReport", Print(False, True, False, False))
            Assert.Equal("StyleQuoteWithFiberReport", Print(True, False, True, False))
            Assert.Equal("StyleQuoteSummaryReport", Print(True, False, False, True))
            Assert.Equal("StyleQuoteReport", Print(True, False, False, False))
            Assert.Equal("StyleQuoteWithFiberReport", Print(False, False, True, False))
            Assert.Equal("StyleQuoteSummaryReport", Print(False, False, False, True))
            Assert.Equal("StyleQuoteReport", Print(False, False, False, False))

            ' Summary Only clears Detailed and Fiber and Foam, so the summary is printed.
            Screen.chkDetailed.Checked = True
            Screen.chkFiberFoam.Checked = True
            Screen.chkSummaryOnly.Checked = True
            Assert.False(Screen.chkDetailed.Checked Or Screen.chkFiberFoam.Checked)
            Screen.btnPrint.PerformClick()
            Assert.Equal("StyleQuoteSummaryReport", Viewer.ReportSource.GetType().Name)
        End Using
    End Sub

    <Fact>
    Public Sub PriceChangeTrialRefusesABadPercentAndPreviewsNewPricesWithoutSaving()
        UseNewDatabase()
        Dim Customer As Int64 = NewCustomer("Acme Furniture")
        Dim Style As Int64 = NewQuotedStyle(Customer, "Sofa 100", 250, 40)
        Using Screen As New Global.EVRADEX.CustomerPriceChangeTrialScreen
            Screen.Show()
            Screen.cmbCustomer.SelectedValue = Customer
            Screen.cmbStyle.SelectedValue = Style
            Screen.optCustomer.Checked = True
            ' The viewer is cleared so the Null check below proves the refused prints made no
            ' report.
            Viewer.ReportSource = Nothing

            Screen.txtPercent.Text = "ten"
            Assert.Equal("Percent field must be numeric.", MessagesWhile(Sub() Screen.btnPrint.PerformClick()).Single())
            Screen.txtPercent.Text = "0"
            Assert.Equal("Percent field cannot be 0.", MessagesWhile(Sub() Screen.btnPrint.PerformClick()).Single())
            Assert.Null(Viewer.ReportSource)

            ' ToString uses the current culture, so the text parses with that culture's decimal
            ' separator.
            Screen.txtPercent.Text = (0.1).ToString()
            Screen.btnPrint.PerformClick()
            Assert.Equal("StyleQuoteReport", Viewer.ReportSource.GetType().Name)
            ' The percent is a fraction of the price: 250 × 1.1 = 275 and 40 × 1.1 = 44.
            Assert.Contains("StylePrice=275", Viewer.ReportText)
            Assert.Contains("StyleItemPrice=44", Viewer.ReportText)

            Screen.optStyle.Checked = True
            Screen.chkFiberFoam.Checked = True
            Screen.txtPercent.Text = (-0.5).ToString()
            Screen.btnPrint.PerformClick()
            Assert.Equal("StyleQuoteWithFiberReport", Viewer.ReportSource.GetType().Name)
            ' A negative fraction lowers prices: 250 × 0.5 = 125 and 40 × 0.5 = 20.
            Assert.Contains("StylePrice=125", Viewer.ReportText)
            Assert.Contains("StyleItemPrice=20", Viewer.ReportText)
        End Using
        ' The stored prices are still 250 and 40, so the trial only previews and never saves.
        Assert.Equal(250.0, CDbl(Scalar("SELECT Price FROM Style WHERE ID = @p0", Style)))
        Assert.Equal(40.0, CDbl(Scalar("SELECT Price FROM StyleItems WHERE StyleID = @p0", Style)))
    End Sub
End Class
