-- EVRADEX database schema (SQL Server T-SQL) and the seed a first start needs.
-- Statements are separated by lines holding only GO; only CREATE TABLE and INSERT INTO are used.
-- Seed: one CompanySetup row, user types Admin (ID 1) and User (ID 2), the active admin user
-- (admin / admin, Type 1 = Admin), the permission names passed to ValidatePermission, and the
-- Department (1 Cushions, 2 Parts, 3 Fiber) and ShippingReport (1 Cushions, 2 Parts) rows whose
-- IDs the order paperwork queries name.

CREATE TABLE [dbo].[CompanySetup] (
    [Name] varchar(100) NULL,
    [Address1] varchar(50) NULL,
    [Address2] varchar(50) NULL,
    [City] varchar(50) NULL,
    [State] varchar(50) NULL,
    [Zip] varchar(50) NULL,
    [Phone] varchar(50) NULL,
    [Fax] varchar(50) NULL,
    [Email] varchar(50) NULL,
    [Website] varchar(50) NULL,
    [FID] varchar(50) NULL,
    [ReceiptMessage] varchar(250) NULL,
    [QBItemName] varchar(50) NULL,
    [QBTaxCode] varchar(50) NULL,
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY
)
GO
CREATE TABLE [dbo].[PrinterSetup] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CSAllQty] int NULL,
    [CSAllPrinter] varchar(250) NULL,
    [CSCushionQty] int NULL,
    [CSCushionPrinter] varchar(250) NULL,
    [CSGlueQty] int NULL,
    [CSGluePrinter] varchar(250) NULL,
    [CSFiberQty] int NULL,
    [CSFiberPrinter] varchar(250) NULL,
    [CSPartsQty] int NULL,
    [CSPartsPrinter] varchar(250) NULL,
    [PSCushionQty] int NULL,
    [PSCushionPrinter] varchar(250) NULL,
    [PSPartsQty] int NULL,
    [PSPartsPrinter] varchar(250) NULL,
    [SFCushionQty] int NULL,
    [SFCushionPrinter] varchar(250) NULL,
    [SFPartsQty] int NULL,
    [SFPartsPrinter] varchar(250) NULL,
    [LFiberQty] int NULL,
    [LFiberPrinter] varchar(250) NULL,
    [LPartsQty] int NULL,
    [LPartsPrinter] varchar(250) NULL,
    [LGlueQty] int NULL,
    [LGluePrinter] varchar(250) NULL,
    [InvoiceQty] int NULL,
    [InvoicePrinter] varchar(250) NULL,
    [PCName] varchar(150) NULL
)
GO
CREATE TABLE [dbo].[User] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [Address] varchar(50) NULL,
    [City] varchar(50) NULL,
    [State] varchar(50) NULL,
    [Zip] varchar(50) NULL,
    [Phone] varchar(50) NULL,
    [Fax] varchar(50) NULL,
    [Email] varchar(50) NULL,
    [Type] varchar(50) NULL,
    [EnteredBy] varchar(50) NULL,
    [Username] varchar(50) NULL,
    [Password] varchar(50) NULL,
    [EnteredDate] datetime NULL,
    [InActive] bit NULL DEFAULT 0
)
GO
CREATE TABLE [dbo].[UserType] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[Permission] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(100) NULL
)
GO
CREATE TABLE [dbo].[UserPermissions] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserID] bigint NULL,
    [PermissionID] bigint NULL
)
GO
CREATE TABLE [dbo].[Terms] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [Days] bigint NULL,
    [DiscountDays] bigint NULL,
    [DiscountPercent] real NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL
)
GO
CREATE TABLE [dbo].[Customer] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [Address1] varchar(50) NULL,
    [Address2] varchar(50) NULL,
    [City] varchar(50) NULL,
    [State] varchar(50) NULL,
    [Zip] varchar(50) NULL,
    [Phone] varchar(50) NULL,
    [Fax] varchar(50) NULL,
    [Email] varchar(50) NULL,
    [TermsID] bigint NULL,
    [BillTo] varchar(50) NULL,
    [BillToAddress1] varchar(50) NULL,
    [BillToAddress2] varchar(50) NULL,
    [BillToCity] varchar(50) NULL,
    [BillToState] varchar(50) NULL,
    [BillToZip] varchar(50) NULL,
    [BillToPhone] varchar(50) NULL,
    [BillToFax] varchar(50) NULL,
    [Upcharge] float NULL DEFAULT 0,
    [InvoiceItemName] varchar(50) NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL,
    [InActive] bit NULL DEFAULT 0
)
GO
CREATE TABLE [dbo].[CustomerShipTo] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerID] bigint NULL,
    [ShipTo] varchar(250) NULL,
    [ShipToAddress1] varchar(50) NULL,
    [ShipToAddress2] varchar(50) NULL,
    [ShipToCity] varchar(50) NULL,
    [ShipToState] varchar(50) NULL,
    [ShipToZip] varchar(50) NULL,
    [ShipToPhone] varchar(50) NULL,
    [ShipToFax] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[Orders] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerPurchaseOrder] varchar(50) NULL,
    [CustomerID] bigint NULL,
    [OrderDate] datetime NULL,
    [DeliveryDate] datetime NULL,
    [TermsID] bigint NULL,
    [Status] varchar(50) NULL,
    [Subtotal] real NULL,
    [Freight] real NULL,
    [Misc] real NULL,
    [Upcharge] float NULL,
    [Total] real NULL,
    [TotalCost] real NULL,
    [AmountPaid] float NULL DEFAULT 0,
    [Memo] varchar(max) NULL,
    [BillTo] varchar(50) NULL,
    [BillToAddress1] varchar(50) NULL,
    [BillToAddress2] varchar(50) NULL,
    [BillToCity] varchar(50) NULL,
    [BillToState] varchar(50) NULL,
    [BillToZip] varchar(50) NULL,
    [BillToPhone] varchar(50) NULL,
    [BillToFax] varchar(50) NULL,
    [ShipTo] varchar(50) NULL,
    [ShipToAddress1] varchar(50) NULL,
    [ShipToAddress2] varchar(50) NULL,
    [ShipToCity] varchar(50) NULL,
    [ShipToState] varchar(50) NULL,
    [ShipToZip] varchar(50) NULL,
    [ShipToPhone] varchar(50) NULL,
    [ShipToFax] varchar(50) NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL,
    [TransferredToQB] bit NULL DEFAULT 0
)
GO
CREATE TABLE [dbo].[OrdersItems] (
    [OrderID] bigint NOT NULL,
    [ItemNumber] bigint NOT NULL,
    [StyleName] varchar(250) NULL,
    [Line] varchar(50) NULL,
    [ItemID] bigint NULL,
    [ItemName] varchar(50) NULL,
    [Quantity] bigint NULL,
    [QtyPerSet] bigint NULL,
    [PriceEach] float NULL,
    [PriceExt] float NULL,
    [CostEach] float NULL,
    [CostExt] float NULL,
    [Memo] varchar(250) NULL,
    PRIMARY KEY ([OrderID], [ItemNumber])
)
GO
CREATE TABLE [dbo].[Style] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [Description] varchar(50) NULL,
    [CustomerPartNumber] varchar(50) NULL,
    [CustomerID] bigint NULL,
    [Cost] float NULL,
    [Price] float NULL,
    [OrderPrintStyle] varchar(50) NULL,
    [NonInventory] bit NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL,
    [InActive] bit NULL DEFAULT 0
)
GO
CREATE TABLE [dbo].[StyleItems] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [StyleID] bigint NULL,
    [StyleItem] bigint NULL,
    [Name] varchar(250) NULL,
    [Description1] varchar(250) NULL,
    [Description2] varchar(250) NULL,
    [Description3] varchar(250) NULL,
    [CutStyle] varchar(250) NULL,
    [CustomerPartNumber] varchar(250) NULL,
    [Price] real NULL,
    [Fiber1ID] bigint NULL,
    [Fiber1BF] float NULL,
    [Fiber1Cost] float NULL,
    [Fiber2ID] bigint NULL,
    [Fiber2BF] float NULL,
    [Fiber2Cost] float NULL,
    [PolyfoamID] bigint NULL,
    [PolyfoamBF] float NULL,
    [PolyfoamCost] float NULL,
    [PrintBundleLabel] bit NULL,
    [QtyPerBundle] bigint NULL,
    [DepartmentID] bigint NULL,
    [Glue] bit NULL,
    [ShippingReportID] bigint NULL,
    [PlantID] bigint NULL,
    [NonInventory] bit NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL,
    [Qty] bigint NULL,
    [TotalCost] real NULL,
    [CoilCushion] bit NULL
)
GO
CREATE TABLE [dbo].[StyleLog] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [StyleID] bigint NULL,
    [StyleName] varchar(50) NULL,
    [StyleDescription] varchar(50) NULL,
    [StyleCustomerPartNumber] varchar(50) NULL,
    [StyleCost] float NULL,
    [StylePRice] float NULL,
    [OrderPrintStyle] varchar(50) NULL,
    [StyleNonInventory] bit NULL,
    [StyleEnteredBy] varchar(50) NULL,
    [StyleEnteredDate] datetime NULL,
    [InActive] bit NULL,
    [SIID] bigint NULL,
    [SIItem] bigint NULL,
    [Name] varchar(250) NULL,
    [Qty] bigint NULL,
    [Description1] varchar(250) NULL,
    [Description2] varchar(250) NULL,
    [Description3] varchar(250) NULL,
    [CutStyle] varchar(250) NULL,
    [CustomerPartNumber] varchar(250) NULL,
    [Price] real NULL,
    [Fiber1Name] varchar(50) NULL,
    [Fiber1BF] float NULL,
    [Fiber1Cost] float NULL,
    [Fiber2Name] varchar(50) NULL,
    [Fiber2BF] float NULL,
    [Fiber2Cost] float NULL,
    [PolyName] varchar(50) NULL,
    [PolyfoamBF] float NULL,
    [PolyfoamCost] float NULL,
    [TotalCost] real NULL,
    [PrintBundleLabel] bit NULL,
    [QtyPerBundle] bigint NULL,
    [DeptName] varchar(250) NULL,
    [Glue] bit NULL,
    [ShipReportName] varchar(250) NULL,
    [NonInventory] bit NULL,
    [EditedDate] datetime NULL,
    [EditedBy] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[Fiber] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [Width] float NULL,
    [Lenth] float NULL,
    [Grade] varchar(50) NULL,
    [VendorID] bigint NULL,
    [PrintOnFiberOrder] bit NULL,
    [CostPerBF] float NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL
)
GO
CREATE TABLE [dbo].[Polyfoam] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [Width] float NULL,
    [Length] float NULL,
    [Grade] varchar(50) NULL,
    [VendorID] bigint NULL,
    [PrintOnFoamOrder] bit NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL,
    [CostPerBF] float NULL
)
GO
CREATE TABLE [dbo].[Vendors] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [Address1] varchar(50) NULL,
    [Address2] varchar(50) NULL,
    [City] varchar(50) NULL,
    [State] varchar(50) NULL,
    [Zip] varchar(50) NULL,
    [Phone] varchar(50) NULL,
    [Fax] varchar(50) NULL,
    [Email] varchar(50) NULL,
    [Contact] varchar(50) NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL,
    [InActive] bit NULL DEFAULT 0
)
GO
CREATE TABLE [dbo].[Department] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(250) NULL
)
GO
CREATE TABLE [dbo].[ShippingReport] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(250) NULL
)
GO
CREATE TABLE [dbo].[Plants] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL
)
GO
CREATE TABLE [dbo].[CoilInventory] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(250) NULL,
    [Qty] float NULL
)
GO
CREATE TABLE [dbo].[CoilInventoryOrderLog] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] bigint NULL,
    [CoilName] varchar(250) NULL,
    [Qty] float NULL
)
GO
CREATE TABLE [dbo].[LoadSheet] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [OrderID] bigint NULL,
    [LoadDate] datetime NULL,
    [TrailerNumber] varchar(150) NULL,
    [LoadNumber] bigint NULL,
    [EnteredDate] datetime NULL,
    [EnteredBy] varchar(50) NULL,
    [EditedDate] datetime NULL,
    [EditedBy] varchar(50) NULL
)
GO
CREATE TABLE [dbo].[LoadSheetItems] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [LoadSheetID] bigint NULL,
    [OrderID] bigint NULL,
    [OrderItemNumber] bigint NULL,
    [Quantity] float NULL
)
GO
CREATE TABLE [dbo].[InvoicePayments] (
    [ID] bigint IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CustomerID] bigint NULL,
    [PaymentDate] datetime NULL,
    [InvoiceID] bigint NULL,
    [PaymentAmount] float NULL,
    [PaymentMemo] varchar(250) NULL,
    [EnteredBy] varchar(50) NULL,
    [EnteredDate] datetime NULL
)
GO
INSERT INTO [dbo].[CompanySetup] ([Name], [Address1], [Address2], [City], [State], [Zip], [Phone], [Fax], [Email], [Website], [FID], [ReceiptMessage], [QBItemName], [QBTaxCode]) VALUES ('EVRADEX Cushions', '100 Industrial Parkway', 'Suite 1', 'Springfield', 'IL', '62701', '(217) 555-0100', '(217) 555-0101', 'office@evradex-cushions.example', 'www.evradex-cushions.example', '00-0000000', 'Thank you for your business.', 'Style', 'Non')
GO
INSERT INTO [dbo].[UserType] ([Name]) VALUES ('Admin')
GO
INSERT INTO [dbo].[UserType] ([Name]) VALUES ('User')
GO
INSERT INTO [dbo].[User] ([Name], [Username], [Password], [Type], [EnteredBy], [EnteredDate], [InActive]) VALUES ('Administrator', 'admin', 'admin', '1', 'admin', '2024-01-01 00:00:00', 0)
GO
INSERT INTO [dbo].[Permission] ([Name]) VALUES ('Close Order')
GO
INSERT INTO [dbo].[Permission] ([Name]) VALUES ('Delete Order')
GO
INSERT INTO [dbo].[Permission] ([Name]) VALUES ('Load Sheet Entry/Edit')
GO
INSERT INTO [dbo].[Permission] ([Name]) VALUES ('Order Entry/Edit')
GO
INSERT INTO [dbo].[Permission] ([Name]) VALUES ('Order View')
GO
INSERT INTO [dbo].[Permission] ([Name]) VALUES ('Print Order')
GO
INSERT INTO [dbo].[Department] ([Name]) VALUES ('Cushions')
GO
INSERT INTO [dbo].[Department] ([Name]) VALUES ('Parts')
GO
INSERT INTO [dbo].[Department] ([Name]) VALUES ('Fiber')
GO
INSERT INTO [dbo].[ShippingReport] ([Name]) VALUES ('Cushions')
GO
INSERT INTO [dbo].[ShippingReport] ([Name]) VALUES ('Parts')
GO
