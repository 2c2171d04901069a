<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderNavigatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceivePaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransferInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StylesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleQuotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PriceChangeTrialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeCustomerStylePricesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePartNumberPricesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateStyleCostsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LastStyleEnteredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleEditHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoilInventoryAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoilInventoryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FibersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PolyfoamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlantsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrinterSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TermsListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleListingActiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleListingInactiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleListingDetailActiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleListingDetailInactiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductionStyleDescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortStyleListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiberListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PolyfoamListingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesByCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesByCustomerDetailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesByCoilCushionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerSalesByStyleSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerStyleHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StylesByCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartNumbersByCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OrdersToolStripMenuItem, Me.StylesToolStripMenuItem, Me.InventoryToolStripMenuItem, Me.SetupToolStripMenuItem, Me.ReportsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'OrdersToolStripMenuItem
        '
        Me.OrdersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderNavigatorToolStripMenuItem, Me.NewOrderToolStripMenuItem, Me.ReceivePaymentsToolStripMenuItem, Me.TransferInvoicesToolStripMenuItem})
        Me.OrdersToolStripMenuItem.Name = "OrdersToolStripMenuItem"
        Me.OrdersToolStripMenuItem.Text = "&Orders"
        '
        'OrderNavigatorToolStripMenuItem
        '
        Me.OrderNavigatorToolStripMenuItem.Name = "OrderNavigatorToolStripMenuItem"
        Me.OrderNavigatorToolStripMenuItem.Text = "Order Navigator"
        '
        'NewOrderToolStripMenuItem
        '
        Me.NewOrderToolStripMenuItem.Name = "NewOrderToolStripMenuItem"
        Me.NewOrderToolStripMenuItem.Text = "New Order"
        '
        'ReceivePaymentsToolStripMenuItem
        '
        Me.ReceivePaymentsToolStripMenuItem.Name = "ReceivePaymentsToolStripMenuItem"
        Me.ReceivePaymentsToolStripMenuItem.Text = "Receive Payments"
        '
        'TransferInvoicesToolStripMenuItem
        '
        Me.TransferInvoicesToolStripMenuItem.Name = "TransferInvoicesToolStripMenuItem"
        Me.TransferInvoicesToolStripMenuItem.Text = "Transfer Invoices To QuickBooks"
        '
        'StylesToolStripMenuItem
        '
        Me.StylesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StyleQuotesToolStripMenuItem, Me.PriceChangeTrialToolStripMenuItem, Me.ChangeCustomerStylePricesToolStripMenuItem, Me.ChangePartNumberPricesToolStripMenuItem, Me.UpdateStyleCostsToolStripMenuItem, Me.CopyStyleToolStripMenuItem, Me.DeleteStyleToolStripMenuItem, Me.BackupStyleToolStripMenuItem, Me.LastStyleEnteredToolStripMenuItem, Me.StyleEditHistoryToolStripMenuItem})
        Me.StylesToolStripMenuItem.Name = "StylesToolStripMenuItem"
        Me.StylesToolStripMenuItem.Text = "&Styles"
        '
        'StyleQuotesToolStripMenuItem
        '
        Me.StyleQuotesToolStripMenuItem.Name = "StyleQuotesToolStripMenuItem"
        Me.StyleQuotesToolStripMenuItem.Text = "Style Quotes"
        '
        'PriceChangeTrialToolStripMenuItem
        '
        Me.PriceChangeTrialToolStripMenuItem.Name = "PriceChangeTrialToolStripMenuItem"
        Me.PriceChangeTrialToolStripMenuItem.Text = "Price Change Trial"
        '
        'ChangeCustomerStylePricesToolStripMenuItem
        '
        Me.ChangeCustomerStylePricesToolStripMenuItem.Name = "ChangeCustomerStylePricesToolStripMenuItem"
        Me.ChangeCustomerStylePricesToolStripMenuItem.Text = "Change Customer Style Prices"
        '
        'ChangePartNumberPricesToolStripMenuItem
        '
        Me.ChangePartNumberPricesToolStripMenuItem.Name = "ChangePartNumberPricesToolStripMenuItem"
        Me.ChangePartNumberPricesToolStripMenuItem.Text = "Change Part Number Prices"
        '
        'UpdateStyleCostsToolStripMenuItem
        '
        Me.UpdateStyleCostsToolStripMenuItem.Name = "UpdateStyleCostsToolStripMenuItem"
        Me.UpdateStyleCostsToolStripMenuItem.Text = "Update Style Costs"
        '
        'CopyStyleToolStripMenuItem
        '
        Me.CopyStyleToolStripMenuItem.Name = "CopyStyleToolStripMenuItem"
        Me.CopyStyleToolStripMenuItem.Text = "Copy Style To Site"
        '
        'DeleteStyleToolStripMenuItem
        '
        Me.DeleteStyleToolStripMenuItem.Name = "DeleteStyleToolStripMenuItem"
        Me.DeleteStyleToolStripMenuItem.Text = "Delete Style"
        '
        'BackupStyleToolStripMenuItem
        '
        Me.BackupStyleToolStripMenuItem.Name = "BackupStyleToolStripMenuItem"
        Me.BackupStyleToolStripMenuItem.Text = "Back Up Style"
        '
        'LastStyleEnteredToolStripMenuItem
        '
        Me.LastStyleEnteredToolStripMenuItem.Name = "LastStyleEnteredToolStripMenuItem"
        Me.LastStyleEnteredToolStripMenuItem.Text = "Last Style Entered"
        '
        'StyleEditHistoryToolStripMenuItem
        '
        Me.StyleEditHistoryToolStripMenuItem.Name = "StyleEditHistoryToolStripMenuItem"
        Me.StyleEditHistoryToolStripMenuItem.Text = "Style Edit History"
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoilInventoryAdjustToolStripMenuItem, Me.CoilInventoryReportToolStripMenuItem})
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Text = "&Inventory"
        '
        'CoilInventoryAdjustToolStripMenuItem
        '
        Me.CoilInventoryAdjustToolStripMenuItem.Name = "CoilInventoryAdjustToolStripMenuItem"
        Me.CoilInventoryAdjustToolStripMenuItem.Text = "Coil Inventory Adjust"
        '
        'CoilInventoryReportToolStripMenuItem
        '
        Me.CoilInventoryReportToolStripMenuItem.Name = "CoilInventoryReportToolStripMenuItem"
        Me.CoilInventoryReportToolStripMenuItem.Text = "Coil Inventory Report"
        '
        'SetupToolStripMenuItem
        '
        Me.SetupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FibersToolStripMenuItem, Me.PolyfoamToolStripMenuItem, Me.VendorsToolStripMenuItem, Me.PlantsToolStripMenuItem, Me.PrinterSetupToolStripMenuItem})
        Me.SetupToolStripMenuItem.Name = "SetupToolStripMenuItem"
        Me.SetupToolStripMenuItem.Text = "Set &Up"
        '
        'FibersToolStripMenuItem
        '
        Me.FibersToolStripMenuItem.Name = "FibersToolStripMenuItem"
        Me.FibersToolStripMenuItem.Text = "Fibers"
        '
        'PolyfoamToolStripMenuItem
        '
        Me.PolyfoamToolStripMenuItem.Name = "PolyfoamToolStripMenuItem"
        Me.PolyfoamToolStripMenuItem.Text = "Polyfoam"
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Text = "Vendors"
        '
        'PlantsToolStripMenuItem
        '
        Me.PlantsToolStripMenuItem.Name = "PlantsToolStripMenuItem"
        Me.PlantsToolStripMenuItem.Text = "Plants"
        '
        'PrinterSetupToolStripMenuItem
        '
        Me.PrinterSetupToolStripMenuItem.Name = "PrinterSetupToolStripMenuItem"
        Me.PrinterSetupToolStripMenuItem.Text = "Printer Setup"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TermsListingToolStripMenuItem, Me.StyleListingActiveToolStripMenuItem, Me.StyleListingInactiveToolStripMenuItem, Me.StyleListingDetailActiveToolStripMenuItem, Me.StyleListingDetailInactiveToolStripMenuItem, Me.ProductionStyleDescriptionToolStripMenuItem, Me.ShortStyleListingToolStripMenuItem, Me.CustomerListingToolStripMenuItem, Me.FiberListingToolStripMenuItem, Me.PolyfoamListingToolStripMenuItem, Me.OpenInvoicesToolStripMenuItem, Me.SalesByCustomerToolStripMenuItem, Me.SalesByCustomerDetailToolStripMenuItem, Me.SalesByCoilCushionToolStripMenuItem, Me.CustomerSalesByStyleSummaryToolStripMenuItem, Me.CustomerStyleHistoryToolStripMenuItem, Me.StylesByCustomerToolStripMenuItem, Me.PartNumbersByCustomerToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Text = "&Reports"
        '
        'TermsListingToolStripMenuItem
        '
        Me.TermsListingToolStripMenuItem.Name = "TermsListingToolStripMenuItem"
        Me.TermsListingToolStripMenuItem.Text = "Terms Listing"
        '
        'StyleListingActiveToolStripMenuItem
        '
        Me.StyleListingActiveToolStripMenuItem.Name = "StyleListingActiveToolStripMenuItem"
        Me.StyleListingActiveToolStripMenuItem.Text = "Style Listing - Active"
        '
        'StyleListingInactiveToolStripMenuItem
        '
        Me.StyleListingInactiveToolStripMenuItem.Name = "StyleListingInactiveToolStripMenuItem"
        Me.StyleListingInactiveToolStripMenuItem.Text = "Style Listing - Inactive"
        '
        'StyleListingDetailActiveToolStripMenuItem
        '
        Me.StyleListingDetailActiveToolStripMenuItem.Name = "StyleListingDetailActiveToolStripMenuItem"
        Me.StyleListingDetailActiveToolStripMenuItem.Text = "Style Listing Detail - Active"
        '
        'StyleListingDetailInactiveToolStripMenuItem
        '
        Me.StyleListingDetailInactiveToolStripMenuItem.Name = "StyleListingDetailInactiveToolStripMenuItem"
        Me.StyleListingDetailInactiveToolStripMenuItem.Text = "Style Listing Detail - Inactive"
        '
        'ProductionStyleDescriptionToolStripMenuItem
        '
        Me.ProductionStyleDescriptionToolStripMenuItem.Name = "ProductionStyleDescriptionToolStripMenuItem"
        Me.ProductionStyleDescriptionToolStripMenuItem.Text = "Production Style Description"
        '
        'ShortStyleListingToolStripMenuItem
        '
        Me.ShortStyleListingToolStripMenuItem.Name = "ShortStyleListingToolStripMenuItem"
        Me.ShortStyleListingToolStripMenuItem.Text = "Short Style Listing"
        '
        'CustomerListingToolStripMenuItem
        '
        Me.CustomerListingToolStripMenuItem.Name = "CustomerListingToolStripMenuItem"
        Me.CustomerListingToolStripMenuItem.Text = "Customer Listing"
        '
        'FiberListingToolStripMenuItem
        '
        Me.FiberListingToolStripMenuItem.Name = "FiberListingToolStripMenuItem"
        Me.FiberListingToolStripMenuItem.Text = "Fiber Listing"
        '
        'PolyfoamListingToolStripMenuItem
        '
        Me.PolyfoamListingToolStripMenuItem.Name = "PolyfoamListingToolStripMenuItem"
        Me.PolyfoamListingToolStripMenuItem.Text = "Polyfoam Listing"
        '
        'OpenInvoicesToolStripMenuItem
        '
        Me.OpenInvoicesToolStripMenuItem.Name = "OpenInvoicesToolStripMenuItem"
        Me.OpenInvoicesToolStripMenuItem.Text = "Open Invoices"
        '
        'SalesByCustomerToolStripMenuItem
        '
        Me.SalesByCustomerToolStripMenuItem.Name = "SalesByCustomerToolStripMenuItem"
        Me.SalesByCustomerToolStripMenuItem.Text = "Sales By Customer"
        '
        'SalesByCustomerDetailToolStripMenuItem
        '
        Me.SalesByCustomerDetailToolStripMenuItem.Name = "SalesByCustomerDetailToolStripMenuItem"
        Me.SalesByCustomerDetailToolStripMenuItem.Text = "Sales By Customer - Detail"
        '
        'SalesByCoilCushionToolStripMenuItem
        '
        Me.SalesByCoilCushionToolStripMenuItem.Name = "SalesByCoilCushionToolStripMenuItem"
        Me.SalesByCoilCushionToolStripMenuItem.Text = "Sales By Coil Cushion"
        '
        'CustomerSalesByStyleSummaryToolStripMenuItem
        '
        Me.CustomerSalesByStyleSummaryToolStripMenuItem.Name = "CustomerSalesByStyleSummaryToolStripMenuItem"
        Me.CustomerSalesByStyleSummaryToolStripMenuItem.Text = "Customer Sales By Style Summary"
        '
        'CustomerStyleHistoryToolStripMenuItem
        '
        Me.CustomerStyleHistoryToolStripMenuItem.Name = "CustomerStyleHistoryToolStripMenuItem"
        Me.CustomerStyleHistoryToolStripMenuItem.Text = "Customer Style History"
        '
        'StylesByCustomerToolStripMenuItem
        '
        Me.StylesByCustomerToolStripMenuItem.Name = "StylesByCustomerToolStripMenuItem"
        Me.StylesByCustomerToolStripMenuItem.Text = "Styles By Customer"
        '
        'PartNumbersByCustomerToolStripMenuItem
        '
        Me.PartNumbersByCustomerToolStripMenuItem.Name = "PartNumbersByCustomerToolStripMenuItem"
        Me.PartNumbersByCustomerToolStripMenuItem.Text = "Part Numbers By Customer"
        '
        'MDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDI"
        Me.Text = "EVRADEX"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrdersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrderNavigatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceivePaymentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransferInvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StylesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleQuotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PriceChangeTrialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeCustomerStylePricesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePartNumberPricesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateStyleCostsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LastStyleEnteredToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleEditHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoilInventoryAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoilInventoryReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FibersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PolyfoamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlantsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrinterSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermsListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleListingActiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleListingInactiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleListingDetailActiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StyleListingDetailInactiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductionStyleDescriptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortStyleListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiberListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PolyfoamListingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenInvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesByCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesByCustomerDetailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesByCoilCushionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerSalesByStyleSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerStyleHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StylesByCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartNumbersByCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
