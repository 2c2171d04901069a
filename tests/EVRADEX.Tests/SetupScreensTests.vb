Public Class SetupScreensTests
    Private Shared ReadOnly Property Viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
        Get
            Return Global.EVRADEX.My.MyProject.Forms.ReportViewer.CrystalReportViewer1
        End Get
    End Property

    <Fact>
    Public Sub FiberEntryAddsAndSavesAFiber()
        UseNewDatabase()
        Dim Vendor As Int64 = Insert("INSERT INTO Vendors (Name, InActive) VALUES ('Fiber Mill', 0)")
        Using Screen As New Global.EVRADEX.FiberEntry
            Screen.Show()
            Screen.btnNew.PerformClick()
            Enter(Screen.NameTextBox, "Poly 6oz")
            Enter(Screen.WidthTextBox, "54")
            Enter(Screen.GradeTextBox, "A")
            Enter(Screen.VendorIDComboBox, Vendor)
            Enter(Screen.CostPerBFTextBox, "0.25")
            Screen.btnSave.PerformClick()
        End Using
        Dim Saved As DataRow = Table("SELECT * FROM Fiber").Rows.Cast(Of DataRow)().Single()
        Assert.Equal("Poly 6oz", Saved("Name"))
        Assert.Equal(54.0, CDbl(Saved("Width")))
        Assert.Equal(Vendor, CLng(Saved("VendorID")))
        Assert.Equal(0.25, CDbl(Saved("CostPerBF")))
        Assert.Equal("admin", Saved("EnteredBy"))
    End Sub

    <Fact>
    Public Sub PolyfoamEntryListsTheVendorsAndSavesAPolyfoam()
        UseNewDatabase()
        Insert("INSERT INTO Vendors (Name, InActive) VALUES ('Foam Works', 0)")
        Dim Vendor As Int64 = Insert("INSERT INTO Vendors (Name, InActive) VALUES ('Bun Supply', 0)")
        Using Screen As New Global.EVRADEX.PolyfoamEntry
            Screen.Show()
            Assert.Equal(2, Screen.VendorIDComboBox.Items.Count)
            Screen.btnNew.PerformClick()
            Enter(Screen.NameTextBox, "1.8 HD")
            Enter(Screen.LengthTextBox, "80")
            Enter(Screen.VendorIDComboBox, Vendor)
            Enter(Screen.CostPerBFTextBox, "1.5")
            Screen.btnSave.PerformClick()
        End Using
        Dim Saved As DataRow = Table("SELECT * FROM Polyfoam").Rows.Cast(Of DataRow)().Single()
        Assert.Equal("1.8 HD", Saved("Name"))
        Assert.Equal(80.0, CDbl(Saved("Length")))
        Assert.Equal(Vendor, CLng(Saved("VendorID")))
        Assert.Equal(1.5, CDbl(Saved("CostPerBF")))
        Assert.Equal("admin", Saved("EnteredBy"))
    End Sub

    <Fact>
    Public Sub VendorEntryAddsAndSavesAVendor()
        UseNewDatabase()
        Using Screen As New Global.EVRADEX.VendorEntry
            Screen.Show()
            Screen.btnAdd.PerformClick()
            Enter(Screen.NameTextBox, "Fiber Mill")
            Enter(Screen.CityTextBox, "Dalton")
            Enter(Screen.ContactTextBox, "Ann")
            Screen.btnSave.PerformClick()
        End Using
        Dim Saved As DataRow = Table("SELECT * FROM Vendors").Rows.Cast(Of DataRow)().Single()
        Assert.Equal("Fiber Mill", Saved("Name"))
        Assert.Equal("Dalton", Saved("City"))
        Assert.Equal("Ann", Saved("Contact"))
        Assert.False(CBool(Saved("InActive")))
        Assert.Equal("admin", Saved("EnteredBy"))
    End Sub

    <Fact>
    Public Sub PlantEntryRefusesABlankNameAndSavesANamedPlant()
        UseNewDatabase()
        Using Screen As New Global.EVRADEX.PlantEntry
            Screen.Show()
            Screen.btnAdd.PerformClick()
            Dim Shown As List(Of String) = MessagesWhile(Sub() Screen.btnSave.PerformClick())
            Assert.Equal("You must enter a Plant Name before saving.", Shown.Single())
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Plants")))

            Enter(Screen.NameTextBox, "Sherman")
            Screen.btnSave.PerformClick()
        End Using
        Assert.Equal("Sherman", Scalar("SELECT Name FROM Plants"))
        Assert.Equal("admin", Scalar("SELECT EnteredBy FROM Plants"))
    End Sub

    <Fact>
    Public Sub PrinterSetupSavesThisComputersRowAndReadsItBack()
        UseNewDatabase()
        Insert("INSERT INTO PrinterSetup (PCName, CSAllQty) VALUES ('OTHER-PC', 9)")
        Using Screen As New Global.EVRADEX.PrinterSetup
            Screen.Show()
            Assert.Equal("", Screen.txtCSAll.Text)
            Enter(Screen.txtCSAll, "2")
            Enter(Screen.TextBox16, "3")
            Screen.btnSave.PerformClick()
        End Using
        Assert.Equal(2, CInt(Scalar("SELECT CSAllQty FROM PrinterSetup WHERE PCName = @p0", My.Computer.Name)))

        Using Screen As New Global.EVRADEX.PrinterSetup
            Screen.Show()
            Assert.Equal("2", Screen.txtCSAll.Text)
            Assert.Equal("3", Screen.TextBox16.Text)
            Enter(Screen.txtCSAll, "4")
            Screen.btnSave.PerformClick()
        End Using
        Assert.Equal(4, CInt(Scalar("SELECT CSAllQty FROM PrinterSetup WHERE PCName = @p0", My.Computer.Name)))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM PrinterSetup")))
        Assert.Equal(9, CInt(Scalar("SELECT CSAllQty FROM PrinterSetup WHERE PCName = 'OTHER-PC'")))
    End Sub

    Private Shared Function NewCustomer(Name As String) As Int64
        Return Insert("INSERT INTO Customer (Name, InActive) VALUES (@p0, 0)", Name)
    End Function

    Private Shared Function NewOrder(CustomerID As Int64, Total As Double, AmountPaid As Double) As Int64
        Return Insert("INSERT INTO Orders (CustomerID, OrderDate, Status, Total, AmountPaid) VALUES (@p0, @p1, 'Open', @p2, @p3)", CustomerID, Now.Date, Total, AmountPaid)
    End Function

    <Fact>
    Public Sub ReceivePaymentSavesThePaymentAndRaisesTheOrdersAmountPaid()
        UseNewDatabase()
        Dim Customer As Int64 = NewCustomer("Acme Furniture")
        Dim Paid As Int64 = NewOrder(Customer, 100, 0)
        Dim Untouched As Int64 = NewOrder(Customer, 50, 20)
        NewOrder(Customer, 30, 30)
        NewOrder(NewCustomer("Other"), 70, 0)
        Using Screen As New Global.EVRADEX.ReceivePaymentEntry
            Screen.Show()
            Screen.ComboBox1.SelectedValue = Customer
            Dim Grid As DataGridView = Screen.InvoicePaymentsDataGridView
            Assert.Equal(2, Screen.InvoicePaymentsDataSet.InvoicePayments.Count)
            Grid.Rows(0).Cells(7).Value = 60
            Assert.Equal("$60.00", Screen.txtPaymentApplied.Text)
            Screen.txtMemo.Text = "Check 1001"
            Screen.btnSaveNew.PerformClick()
            Assert.Equal(0, Screen.InvoicePaymentsDataSet.InvoicePayments.Count)
        End Using
        Dim Payment As DataRow = Table("SELECT * FROM InvoicePayments").Rows.Cast(Of DataRow)().Single()
        Assert.Equal(Customer, CLng(Payment("CustomerID")))
        Assert.Equal(Paid, CLng(Payment("InvoiceID")))
        Assert.Equal(60.0, CDbl(Payment("PaymentAmount")))
        Assert.Equal("Check 1001", Payment("PaymentMemo"))
        Assert.Equal(60.0, CDbl(Scalar("SELECT AmountPaid FROM Orders WHERE ID = @p0", Paid)))
        Assert.Equal(20.0, CDbl(Scalar("SELECT AmountPaid FROM Orders WHERE ID = @p0", Untouched)))
    End Sub

    <Fact>
    Public Sub ReceivePaymentRefusesAPaymentAboveTheBalanceAsItIsEntered()
        UseNewDatabase()
        Dim Customer As Int64 = NewCustomer("Acme Furniture")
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
                           Return Grid.CurrentCell.RowIndex = 1
                       End Function
            Assert.False(Pays("61"))
            Assert.Contains("Payment Amount cannot be greater than the Invoice Balance.", Grid.Rows(0).ErrorText)
            Screen.btnSaveNew.PerformClick()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM InvoicePayments")))
            Assert.True(Pays("60"))
            Assert.Equal("", Grid.Rows(0).ErrorText)
            Screen.btnSaveNew.PerformClick()
        End Using
        Assert.Equal(60.0, CDbl(Scalar("SELECT PaymentAmount FROM InvoicePayments")))
        Assert.Equal(100.0, CDbl(Scalar("SELECT AmountPaid FROM Orders WHERE ID = @p0", Order)))
    End Sub

    Private Shared Function NewQuotedStyle(CustomerID As Int64, Name As String, Price As Double, ItemPrice As Double) As Int64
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
            Viewer.ReportSource = Nothing

            Screen.txtPercent.Text = "ten"
            Assert.Equal("Percent field must be numeric.", MessagesWhile(Sub() Screen.btnPrint.PerformClick()).Single())
            Screen.txtPercent.Text = "0"
            Assert.Equal("Percent field cannot be 0.", MessagesWhile(Sub() Screen.btnPrint.PerformClick()).Single())
            Assert.Null(Viewer.ReportSource)

            Screen.txtPercent.Text = (0.1).ToString()
            Screen.btnPrint.PerformClick()
            Assert.Equal("StyleQuoteReport", Viewer.ReportSource.GetType().Name)
            Assert.Contains("StylePrice=275", Viewer.ReportText)
            Assert.Contains("StyleItemPrice=44", Viewer.ReportText)

            Screen.optStyle.Checked = True
            Screen.chkFiberFoam.Checked = True
            Screen.txtPercent.Text = (-0.5).ToString()
            Screen.btnPrint.PerformClick()
            Assert.Equal("StyleQuoteWithFiberReport", Viewer.ReportSource.GetType().Name)
            Assert.Contains("StylePrice=125", Viewer.ReportText)
            Assert.Contains("StyleItemPrice=20", Viewer.ReportText)
        End Using
        Assert.Equal(250.0, CDbl(Scalar("SELECT Price FROM Style WHERE ID = @p0", Style)))
        Assert.Equal(40.0, CDbl(Scalar("SELECT Price FROM StyleItems WHERE StyleID = @p0", Style)))
    End Sub
End Class
