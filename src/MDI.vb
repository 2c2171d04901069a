''' <summary>
''' Serves as the program's main window and its shared state. On load it reads the setup file,
''' creates the two SQL connections, checks a login and loads company settings, and it ends the
''' program if the setup or the login fails. Other code reads the public fields through the form's
''' default instance, as OrderEntry does with MDI.DBConn. Menu handlers gather input through small
''' prompt helpers that return 0 or False on cancel or bad input, and only then call the style,
''' price and report routines or open a child form. Each query helper here opens DBConn, runs one
''' command and closes it in Finally, so the connection is left closed between calls.
''' </summary>
Public Class MDI
    ''' <summary>
    ''' Login and FindID open this connection and close it in Finally. Opening a SqlConnection that
    ''' is already open throws, so any code that opens it must close it before another method does.
    ''' </summary>
    Public DBConn As SqlClient.SqlConnection
    Public DBConn2 As SqlClient.SqlConnection
    Public CURRENTUSER As String
    Public COPYDB As String
    Public PDFLOCATION As String
    Public COMPANYNAME1 As String
    Public COMPANYADDRESS1 As String
    Public COMPANYADDRESS2 As String
    Public COMPANYCITY As String
    Public COMPANYSTATE As String
    Public COMPANYZIP As String
    Public COMPANYPHONE As String
    Public COMPANYFAX As String
    Public COMPANYEMAIL As String
    Public COMPANYWEBSITE As String
    Public COMPANYFID As String
    Public COMPANYRECEIPTMESSAGE As String
    Public QBITEMNAME As String
    Public QBTAXCODE As String
    Public ORDERSTATUSDEFAULT As String = "Open"
    Public ORDERSTATUSCOMPLETE As String = "Closed"

    Private Sub MDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The steps run in a fixed order. The setup file comes first, then the connections,
        ' because Login needs DBConn. The title reads COMPANYNAME1, so it is built only after
        ' LoadCompanySetup.
        COPYDB = ReadSetupFile()
        ' ReadSetupFile has already called Application.Exit when it found no file; a form closed
        ' inside Load cannot be shown by Application.Run, so the program ends here.
        If COPYDB = "" Then End
        OpenConnections()
        ' InputBox returns an empty string on Cancel, so cancelling sends empty credentials to
        ' Login instead of stopping early. A refusal ends the program with End, which stops it at
        ' once and skips the normal form-closing events.
        If Not Login(InputBox("User Name:", "EVRADEX Login"), InputBox("Password:", "EVRADEX Login")) Then
            MessageBox.Show("Invalid user name or password.", "Login Refused", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If
        LoadCompanySetup()
        Text = "EVRADEX - " & COMPANYNAME1 & " (" & COPYDB & ")"
        ' The path ends in a directory separator, as in <local app data>\EVRADEX\PDF\, so a file
        ' name can be appended to it directly.
        PDFLOCATION = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "EVRADEX", "PDF") & IO.Path.DirectorySeparatorChar
        CreatePDFDirectory()
    End Sub

    Public Sub OpenConnections()
        ' These are two separate connection objects built from one connection string. One can run
        ' a command while the other is busy, for example with an open reader, which a single
        ' SqlConnection does not allow by default.
        DBConn = New SqlClient.SqlConnection(My.MySettings.Default.LJConnectionString)
        DBConn2 = New SqlClient.SqlConnection(My.MySettings.Default.LJConnectionString)
    End Sub

    ''' <summary>
    ''' Accepts an active [User] whose user name and password match, and makes it CURRENTUSER.
    ''' </summary>
    Public Function Login(UserName As String, Password As String) As Boolean
        ' A login succeeds only when exactly one row matches. If two active users share the same
        ' name and password, the count is 2 and the login is refused. ISNULL counts a null
        ' InActive as active. The name and password go in as parameters, so quotes in them need no
        ' escaping.
        Dim cmd As New SqlClient.SqlCommand("SELECT COUNT(ID) FROM [User] WHERE UserName = @UserName AND Password = @Password AND ISNULL(InActive,0) = 0", DBConn)
        cmd.Parameters.Add(New SqlClient.SqlParameter("@UserName", SqlDbType.VarChar)).Value = UserName
        cmd.Parameters.Add(New SqlClient.SqlParameter("@Password", SqlDbType.VarChar)).Value = Password
        Try
            DBConn.Open()
            ' A Return inside Try still runs Finally, so the connection is closed on success, on
            ' refusal and on errors alike.
            If CInt(cmd.ExecuteScalar()) <> 1 Then Return False
            CURRENTUSER = UserName
            Return True
        Finally
            DBConn.Close()
        End Try
    End Function

    ''' <summary>
    ''' The ID of the row of Table whose Name is Name, or 0 when there is none.
    ''' </summary>
    Private Function FindID(Table As String, Name As String) As Int64
        ' The table name is joined into the SQL text and only the name value is a parameter, so
        ' Table has to be a real table name. The callers shown here pass only Style and Customer.
        Dim cmd As New SqlClient.SqlCommand("SELECT ID FROM " & Table & " WHERE Name = @Name", DBConn)
        cmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = Name
        Try
            DBConn.Open()
            ' ExecuteScalar returns the first column of the first row, or Nothing when no row
            ' matches, and If turns Nothing into 0. The query has no ORDER BY, so when names are
            ' duplicated, whichever matching row the server returns first is used.
            Return CLng(If(cmd.ExecuteScalar(), 0))
        Finally
            DBConn.Close()
        End Try
    End Function

    Private Function AskStyleID() As Int64
        ' Cancel and an empty entry both return 0 without a message. An unknown name returns 0
        ' after a message. Callers treat 0 as a reason to stop in either case.
        Dim StyleName As String = InputBox("Style name:", "Style")
        If StyleName = "" Then Return 0
        Dim StyleID As Int64 = FindID("Style", StyleName)
        If StyleID = 0 Then MessageBox.Show("No style has that name.", "Style", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return StyleID
    End Function

    Private Function AskCustomerID(ByRef CustomerName As String) As Int64
        ' CustomerName is ByRef, so callers that need the typed name, like the sales-by-style
        ' summary, pass a variable. Callers that pass the literal "" get a temporary copy, and the
        ' name is dropped.
        CustomerName = InputBox("Customer name:", "Customer")
        If CustomerName = "" Then Return 0
        Dim CustomerID As Int64 = FindID("Customer", CustomerName)
        If CustomerID = 0 Then MessageBox.Show("No customer has that name.", "Customer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return CustomerID
    End Function

    Private Function AskDates(ByRef StartDate As Date, ByRef EndDate As Date) As Boolean
        ' The prompts default to a range from one month before today up to today. Cancel returns
        ' an empty string, which fails IsDate, so the message is shown. StartDate and EndDate are
        ' assigned only when the function returns True.
        Dim StartText As String = InputBox("Start date:", "Dates", Format(Today.AddMonths(-1), "MM/dd/yyyy"))
        Dim EndText As String = InputBox("End date:", "Dates", Format(Today, "MM/dd/yyyy"))
        If Not IsDate(StartText) OrElse Not IsDate(EndText) Then
            MessageBox.Show("Please enter valid dates.", "Dates", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        ' CDate and IsDate both parse with the current culture, so text that passed the check
        ' converts here.
        StartDate = CDate(StartText)
        EndDate = CDate(EndText)
        Return True
    End Function

    Private Function AskPercent(ByRef Percent As Double) As Boolean
        ' The entered value is used as typed and is not rescaled. Entering 5 passes on 5.0, not
        ' 0.05.
        Dim PercentText As String = InputBox("Percent change as a fraction (0.05 raises prices 5%):", "Price Change")
        ' Cancel or an empty entry returns False with no message. Non-numeric text returns False
        ' after a message.
        If PercentText = "" Then Return False
        If Not IsNumeric(PercentText) Then
            MessageBox.Show("Percent field must be numeric.", "Invalid Percent", MessageBoxButtons.OK)
            Return False
        End If
        Percent = CDbl(PercentText)
        Return True
    End Function

    Private Sub ShowChild(Child As Form)
        ' MdiParent is set before Show, so the child opens inside this window. A form class name
        ' such as OrderEntry refers in Visual Basic to that form's default instance, so repeated
        ' clicks show and activate the same form again instead of opening a new one.
        Child.MdiParent = Me
        Child.Show()
        Child.Activate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing the MDI parent also closes its child forms.
        Close()
    End Sub

    Private Sub CoilInventoryAdjustToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoilInventoryAdjustToolStripMenuItem.Click
        ShowChild(CoilInventoryAdjust)
    End Sub

    Private Sub ChangeCustomerStylePricesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeCustomerStylePricesToolStripMenuItem.Click
        ' AndAlso means the percent prompt appears only after a customer has been found. The ""
        ' passed as the ByRef name throws away the typed name.
        Dim CustomerID As Int64 = AskCustomerID(""), Percent As Double
        If CustomerID <> 0 AndAlso AskPercent(Percent) Then ChangeCustomerStylePrice(CustomerID, Percent)
    End Sub

    Private Sub ChangePartNumberPricesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePartNumberPricesToolStripMenuItem.Click
        Dim PartNumber As String = InputBox("Customer part number:", "Change Part Number Prices"), Percent As Double
        If PartNumber <> "" AndAlso AskPercent(Percent) Then ChangeStyleItemPrice(PartNumber, Percent)
    End Sub

    Private Sub UpdateStyleCostsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateStyleCostsToolStripMenuItem.Click
        UpdateStyleCosts()
    End Sub

    Private Sub CopyStyleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyStyleToolStripMenuItem.Click
        Dim StyleID As Int64 = AskStyleID()
        If StyleID = 0 Then Exit Sub
        Dim NewName As String = InputBox("New style name:", "Copy Style")
        If NewName = "" Then Exit Sub
        ' The site prompt defaults to COPYDB, the value ReadSetupFile returned. Contains on the
        ' array is an exact, case-sensitive match, so "sherman" is rejected.
        Dim Site As String = InputBox("Site (Sherman, Florida, North Carolina, Cleveland, AW):", "Copy Style", COPYDB)
        If Site = "" Then Exit Sub
        If Not {"Sherman", "Florida", "North Carolina", "Cleveland", "AW"}.Contains(Site) Then
            MessageBox.Show("The site must be one of Sherman, Florida, North Carolina, Cleveland, AW.", "Copy Style", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf CheckStyleName(NewName, "", Site) Then
            MessageBox.Show("Style copied to " & Site & " with ID " & CopyAStyle(StyleID, NewName, Site) & ".", "Copy Style")
        Else
            MessageBox.Show("The style name " & NewName & " is already used at " & Site & ".", "Copy Style", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub DeleteStyleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteStyleToolStripMenuItem.Click
        Dim StyleID As Int64 = AskStyleID()
        If StyleID = 0 Then Exit Sub
        ' DeleteStyle returns how many orders use the style. A count above zero is reported as
        ' nothing deleted, and zero is reported as success.
        Dim PriorOrders As Int64 = DeleteStyle(StyleID)
        If PriorOrders > 0 Then
            MessageBox.Show(PriorOrders & " orders use this style. Nothing was deleted.", "Delete Style", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            MessageBox.Show("Style deleted.", "Delete Style")
        End If
    End Sub

    Private Sub BackupStyleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupStyleToolStripMenuItem.Click
        Dim StyleID As Int64 = AskStyleID()
        If StyleID <> 0 Then BackupStyle(StyleID)
    End Sub

    Private Sub LastStyleEnteredToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LastStyleEnteredToolStripMenuItem.Click
        MessageBox.Show("Last style entered: " & GetLastStyleEntered(), "Last Style Entered")
    End Sub

    Private Sub OrderNavigatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrderNavigatorToolStripMenuItem.Click
        ShowChild(OrderNavigator)
    End Sub

    Private Sub NewOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewOrderToolStripMenuItem.Click
        ShowChild(OrderEntry)
        ' NewOrder is called after ShowChild, so the form is already loaded and shown when the new
        ' order starts.
        OrderEntry.NewOrder()
    End Sub

    Private Sub TransferInvoicesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransferInvoicesToolStripMenuItem.Click
        ShowChild(TransferInvoicesToQBNavigator)
    End Sub

    Private Sub ReceivePaymentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceivePaymentsToolStripMenuItem.Click
        ShowChild(ReceivePaymentEntry)
    End Sub

    Private Sub StyleQuotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StyleQuotesToolStripMenuItem.Click
        ShowChild(StyleQuotePrintScreen)
    End Sub

    Private Sub PriceChangeTrialToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PriceChangeTrialToolStripMenuItem.Click
        ShowChild(CustomerPriceChangeTrialScreen)
    End Sub

    Private Sub StyleEditHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StyleEditHistoryToolStripMenuItem.Click
        Dim StyleID As Int64 = AskStyleID()
        If StyleID <> 0 Then EditHistoryReport(StyleID)
    End Sub

    Private Sub CoilInventoryReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CoilInventoryReportToolStripMenuItem.Click
        CoilInventoryRpt()
    End Sub

    Private Sub FibersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FibersToolStripMenuItem.Click
        ShowChild(FiberEntry)
    End Sub

    Private Sub PolyfoamToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PolyfoamToolStripMenuItem.Click
        ShowChild(PolyfoamEntry)
    End Sub

    Private Sub VendorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VendorsToolStripMenuItem.Click
        ShowChild(VendorEntry)
    End Sub

    Private Sub PlantsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlantsToolStripMenuItem.Click
        ShowChild(PlantEntry)
    End Sub

    Private Sub PrinterSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrinterSetupToolStripMenuItem.Click
        ShowChild(PrinterSetup)
    End Sub

    Private Sub TermsListingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TermsListingToolStripMenuItem.Click
        TermsListingReportPrint()
    End Sub

    Private Sub StyleListingActiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StyleListingActiveToolStripMenuItem.Click
        ' The flags are passed as detail first and then active. The four listing items map to
        ' (False, True), (False, False), (True, True) and (True, False).
        StyleListingReportPrint(False, True)
    End Sub

    Private Sub StyleListingInactiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StyleListingInactiveToolStripMenuItem.Click
        StyleListingReportPrint(False, False)
    End Sub

    Private Sub StyleListingDetailActiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StyleListingDetailActiveToolStripMenuItem.Click
        StyleListingReportPrint(True, True)
    End Sub

    Private Sub StyleListingDetailInactiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StyleListingDetailInactiveToolStripMenuItem.Click
        StyleListingReportPrint(True, False)
    End Sub

    Private Sub ProductionStyleDescriptionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductionStyleDescriptionToolStripMenuItem.Click
        Dim CustomerName As String = InputBox("Customer name (leave empty for all customers):", "Production Style Description")
        ' An empty name, including Cancel, prints the report for all customers. A typed name is
        ' looked up and passed with 0 as the first argument, and an unknown name prints nothing.
        If CustomerName = "" Then
            ProductionStyleDescriptionReportPrint()
        Else
            Dim CustomerID As Int64 = FindID("Customer", CustomerName)
            If CustomerID <> 0 Then
                ProductionStyleDescriptionReportPrint(0, CustomerID, CustomerName)
            Else
                MessageBox.Show("No customer has that name.", "Customer", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    Private Sub ShortStyleListingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShortStyleListingToolStripMenuItem.Click
        StyleListingShortReportPrint()
    End Sub

    Private Sub CustomerListingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomerListingToolStripMenuItem.Click
        CustomerListingReportPrint()
    End Sub

    Private Sub FiberListingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FiberListingToolStripMenuItem.Click
        FiberListingReportPrint()
    End Sub

    Private Sub PolyfoamListingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PolyfoamListingToolStripMenuItem.Click
        PolyfoamListingReportPrint()
    End Sub

    Private Sub OpenInvoicesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenInvoicesToolStripMenuItem.Click
        OpenInvoicesReportPrint()
    End Sub

    ''' <summary>
    ''' One handler serves both menu items. The detail flag is True only when the click came from
    ''' the detail item.
    ''' </summary>
    Private Sub SalesByCustomerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesByCustomerToolStripMenuItem.Click, SalesByCustomerDetailToolStripMenuItem.Click
        Dim StartDate, EndDate As Date
        If AskDates(StartDate, EndDate) Then SalesByCustomerReportPrint(sender Is SalesByCustomerDetailToolStripMenuItem, StartDate, EndDate)
    End Sub

    Private Sub SalesByCoilCushionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalesByCoilCushionToolStripMenuItem.Click
        Dim StartDate, EndDate As Date
        If AskDates(StartDate, EndDate) Then SalesByCoilCushionReportPrint(StartDate, EndDate)
    End Sub

    Private Sub CustomerSalesByStyleSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomerSalesByStyleSummaryToolStripMenuItem.Click
        Dim CustomerName As String = ""
        Dim CustomerID As Int64 = AskCustomerID(CustomerName)
        Dim StartDate, EndDate As Date
        ' AndAlso skips the date prompts when no customer was found. This report receives its
        ' dates as MM/dd/yyyy strings rather than Date values.
        If CustomerID <> 0 AndAlso AskDates(StartDate, EndDate) Then
            CustomerSalesByStyleSummaryRpt(CustomerID, CustomerName, Format(StartDate, "MM/dd/yyyy"), Format(EndDate, "MM/dd/yyyy"))
        End If
    End Sub

    Private Sub CustomerStyleHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomerStyleHistoryToolStripMenuItem.Click
        Dim CustomerID As Int64 = AskCustomerID("")
        If CustomerID <> 0 Then CustomerStyleHistoryRpt(CustomerID)
    End Sub

    Private Sub StylesByCustomerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StylesByCustomerToolStripMenuItem.Click
        Dim CustomerID As Int64 = AskCustomerID("")
        If CustomerID <> 0 Then StyleByCustomerReportPrint(CustomerID)
    End Sub

    Private Sub PartNumbersByCustomerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PartNumbersByCustomerToolStripMenuItem.Click
        Dim CustomerID As Int64 = AskCustomerID("")
        If CustomerID <> 0 Then PartNumberByCustomerReportPrint(CustomerID)
    End Sub
End Class
