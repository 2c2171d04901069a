Option Strict Off
Option Explicit On

Namespace OrderPrintDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OrderPrintTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "OrderPrint"
            tableMapping.ColumnMappings.Add("OrderID", "OrderID")
            tableMapping.ColumnMappings.Add("CustomerPurchaseOrder", "CustomerPurchaseOrder")
            tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("OrderDate", "OrderDate")
            tableMapping.ColumnMappings.Add("DeliveryDate", "DeliveryDate")
            tableMapping.ColumnMappings.Add("TermsName", "TermsName")
            tableMapping.ColumnMappings.Add("Days", "Days")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("Subtotal", "Subtotal")
            tableMapping.ColumnMappings.Add("Freight", "Freight")
            tableMapping.ColumnMappings.Add("Misc", "Misc")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("OrderMemo", "OrderMemo")
            tableMapping.ColumnMappings.Add("OrderTotalCost", "OrderTotalCost")
            tableMapping.ColumnMappings.Add("BillTo", "BillTo")
            tableMapping.ColumnMappings.Add("BillToAddress1", "BillToAddress1")
            tableMapping.ColumnMappings.Add("BillToAddress2", "BillToAddress2")
            tableMapping.ColumnMappings.Add("BillToCity", "BillToCity")
            tableMapping.ColumnMappings.Add("BillToState", "BillToState")
            tableMapping.ColumnMappings.Add("BillToZip", "BillToZip")
            tableMapping.ColumnMappings.Add("BillToPhone", "BillToPhone")
            tableMapping.ColumnMappings.Add("BillToFax", "BillToFax")
            tableMapping.ColumnMappings.Add("ShipTo", "ShipTo")
            tableMapping.ColumnMappings.Add("ShipToAddress1", "ShipToAddress1")
            tableMapping.ColumnMappings.Add("ShipToAddress2", "ShipToAddress2")
            tableMapping.ColumnMappings.Add("ShipToCity", "ShipToCity")
            tableMapping.ColumnMappings.Add("ShipToState", "ShipToState")
            tableMapping.ColumnMappings.Add("ShipToZip", "ShipToZip")
            tableMapping.ColumnMappings.Add("ShipToPhone", "ShipToPhone")
            tableMapping.ColumnMappings.Add("ShipToFax", "ShipToFax")
            tableMapping.ColumnMappings.Add("EnteredBy", "EnteredBy")
            tableMapping.ColumnMappings.Add("EnteredDate", "EnteredDate")
            tableMapping.ColumnMappings.Add("ItemNumber", "ItemNumber")
            tableMapping.ColumnMappings.Add("StyleName", "StyleName")
            tableMapping.ColumnMappings.Add("Line", "Line")
            tableMapping.ColumnMappings.Add("ItemID", "ItemID")
            tableMapping.ColumnMappings.Add("ItemName", "ItemName")
            tableMapping.ColumnMappings.Add("Quantity", "Quantity")
            tableMapping.ColumnMappings.Add("QtyPerSet", "QtyPerSet")
            tableMapping.ColumnMappings.Add("PriceEach", "PriceEach")
            tableMapping.ColumnMappings.Add("PriceExt", "PriceExt")
            tableMapping.ColumnMappings.Add("CostEach", "CostEach")
            tableMapping.ColumnMappings.Add("CostExt", "CostExt")
            tableMapping.ColumnMappings.Add("OrderItemMemo", "OrderItemMemo")
            tableMapping.ColumnMappings.Add("StyleDesc", "StyleDesc")
            tableMapping.ColumnMappings.Add("StyleCustPartNumber", "StyleCustPartNumber")
            tableMapping.ColumnMappings.Add("StyleCost", "StyleCost")
            tableMapping.ColumnMappings.Add("StylePrice", "StylePrice")
            tableMapping.ColumnMappings.Add("OrderPrintStyle", "OrderPrintStyle")
            tableMapping.ColumnMappings.Add("StyleID", "StyleID")
            tableMapping.ColumnMappings.Add("StyleItem", "StyleItem")
            tableMapping.ColumnMappings.Add("StyleItemQty", "StyleItemQty")
            tableMapping.ColumnMappings.Add("Description1", "Description1")
            tableMapping.ColumnMappings.Add("Description2", "Description2")
            tableMapping.ColumnMappings.Add("Description3", "Description3")
            tableMapping.ColumnMappings.Add("CutStyle", "CutStyle")
            tableMapping.ColumnMappings.Add("StyleItemCustomerPartNumber", "StyleItemCustomerPartNumber")
            tableMapping.ColumnMappings.Add("StyleItemPrice", "StyleItemPrice")
            tableMapping.ColumnMappings.Add("Fiber1ID", "Fiber1ID")
            tableMapping.ColumnMappings.Add("F1Name", "F1Name")
            tableMapping.ColumnMappings.Add("F1Width", "F1Width")
            tableMapping.ColumnMappings.Add("F1Length", "F1Length")
            tableMapping.ColumnMappings.Add("F1Grade", "F1Grade")
            tableMapping.ColumnMappings.Add("F1PrintOnFiberOrder", "F1PrintOnFiberOrder")
            tableMapping.ColumnMappings.Add("F1CostPerBF", "F1CostPerBF")
            tableMapping.ColumnMappings.Add("Fiber1BF", "Fiber1BF")
            tableMapping.ColumnMappings.Add("Fiber1Cost", "Fiber1Cost")
            tableMapping.ColumnMappings.Add("Fiber2ID", "Fiber2ID")
            tableMapping.ColumnMappings.Add("F2Name", "F2Name")
            tableMapping.ColumnMappings.Add("F2Width", "F2Width")
            tableMapping.ColumnMappings.Add("F2Length", "F2Length")
            tableMapping.ColumnMappings.Add("F2Grade", "F2Grade")
            tableMapping.ColumnMappings.Add("F2PrintOnFiberOrder", "F2PrintOnFiberOrder")
            tableMapping.ColumnMappings.Add("F2CostPerBF", "F2CostPerBF")
            tableMapping.ColumnMappings.Add("Fiber2BF", "Fiber2BF")
            tableMapping.ColumnMappings.Add("Fiber2Cost", "Fiber2Cost")
            tableMapping.ColumnMappings.Add("PolyfoamID", "PolyfoamID")
            tableMapping.ColumnMappings.Add("FoamName", "FoamName")
            tableMapping.ColumnMappings.Add("FoamWidth", "FoamWidth")
            tableMapping.ColumnMappings.Add("FoamLength", "FoamLength")
            tableMapping.ColumnMappings.Add("FoamGrade", "FoamGrade")
            tableMapping.ColumnMappings.Add("FoamPrintOnFoamORder", "FoamPrintOnFoamORder")
            tableMapping.ColumnMappings.Add("FoamCostPerBF", "FoamCostPerBF")
            tableMapping.ColumnMappings.Add("PolyfoamBF", "PolyfoamBF")
            tableMapping.ColumnMappings.Add("PolyfoamCost", "PolyfoamCost")
            tableMapping.ColumnMappings.Add("StyleItemTotalCost", "StyleItemTotalCost")
            tableMapping.ColumnMappings.Add("PrintBundleLabel", "PrintBundleLabel")
            tableMapping.ColumnMappings.Add("QtyPerBundle", "QtyPerBundle")
            tableMapping.ColumnMappings.Add("DepartmentID", "DepartmentID")
            tableMapping.ColumnMappings.Add("DepartmentName", "DepartmentName")
            tableMapping.ColumnMappings.Add("Glue", "Glue")
            tableMapping.ColumnMappings.Add("ShippingReportID", "ShippingReportID")
            tableMapping.ColumnMappings.Add("ShippingReportName", "ShippingReportName")
            tableMapping.ColumnMappings.Add("PlantID", "PlantID")
            tableMapping.ColumnMappings.Add("PlantName", "PlantName")
            tableMapping.ColumnMappings.Add("NonInventory", "NonInventory")
            tableMapping.ColumnMappings.Add("Upcharge", "Upcharge")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.LJConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(10) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, ISNULL(Style.OrderPrintStyle, 'DELETED') AS OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.Line, OrdersItems.StyleName, StyleItems.StyleItem"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, ISNULL(Style.OrderPrintStyle, 'DELETED') AS OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Qty AS StyleItemQty,ISNULL(StyleItems.Description1,ItemName) AS Description1, StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (Orders.ID = @OrderID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.Line,OrdersItems.ItemNumber, OrdersItems.StyleName, OrderPrintStyle DESC, StyleItems.StyleItem"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, LTRIM(RTRIM(OrdersItems.ItemName)) AS ItemName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Quantity, OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, ISNULL(Style.OrderPrintStyle, 'DELETED') AS OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (Orders.ID = @OrderID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY ItemName, StyleItems.Description1, OrdersItems.StyleName, OrdersItems.Line, OrderPrintStyle DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, Style.OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, Polyfoam.Grade AS FoamGrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, StyleItems.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, ShippingReport.Name AS ShippingReportName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE Orders.ID = @OrderID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "AND StyleItems.DepartmentID = @DepartmentID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.Line,OrdersItems.ItemNumber,OrdersItems.StyleName,StyleItems.StyleItem"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, Style.OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, Polyfoam.Grade AS FoamGrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, StyleItems.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, ShippingReport.Name AS ShippingReportName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (Orders.ID = @OrderID) AND (StyleItems.DepartmentID = 3) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (Orders.ID = @OrderID) AND (StyleItems.Fiber1ID IS NOT NULL) AND (StyleItems.Fiber1ID <> 0) AND (StyleItems.Fiber1ID <> 1) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      (Orders.ID = @OrderID) AND (StyleItems.Fiber2ID IS NOT NULL) AND (StyleItems.Fiber2ID <> 0) AND (StyleItems.Fiber2ID <> 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY F1.Name, F2.Name, OrdersItems.Line, OrdersItems.ItemNumber,OrdersItems.StyleName, StyleItems.StyleItem"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, Style.OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, Polyfoam.Grade AS FoamGrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, StyleItems.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, ShippingReport.Name AS ShippingReportName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE Orders.ID = @OrderID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "AND StyleItems.Glue = 1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.Line,OrdersItems.ItemNumber,OrdersItems.StyleName,StyleItems.StyleItem"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, Style.OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, Polyfoam.Grade AS FoamGrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, StyleItems.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, ShippingReport.Name AS ShippingReportName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE Orders.ID = @OrderID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "AND StyleItems.ShippingReportID = @ShippingReportID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.Line,OrdersItems.ItemNumber,OrdersItems.StyleName,StyleItems.StyleItem"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShippingReportID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ShippingReportID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, ISNULL(Style.OrderPrintStyle, 'DELETED') AS OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (Orders.ID = @OrderID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.ItemNumber"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, Style.OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, Polyfoam.Grade AS FoamGrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, StyleItems.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, ShippingReport.Name AS ShippingReportName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (Orders.ID = @OrderID) AND (StyleItems.DepartmentID = 3) AND (StyleItems.PrintBundleLabel = 1) AND (StyleItems.Glue = 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.Line,OrdersItems.ItemNumber, OrdersItems.StyleName, StyleItems.StyleItem"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, Style.OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, Polyfoam.Grade AS FoamGrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, StyleItems.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, ShippingReport.Name AS ShippingReportName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (Orders.ID = @OrderID) AND ((StyleItems.DepartmentID = 2) OR(StyleItems.DepartmentID = 3)) AND (StyleItems.PrintBundleLabel = 1) AND (StyleItems.Glue = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.Line,OrdersItems.ItemNumber,OrdersItems.StyleName,StyleItems.StyleItem"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerID, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.DeliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtotal, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.Memo AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillToAddress1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders.ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Orders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Orders.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID, OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.CostEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems.Memo AS OrderItemMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Price AS StylePrice, Style.OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Description2, StyleItems.Description3, StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Name AS F2Name, F2.Width AS F2Width, F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, Polyfoam.Grade AS FoamGrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, StyleItems.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, ShippingReport.Name AS ShippingReportName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PlantID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (Orders.ID = @OrderID) AND (StyleItems.DepartmentID = 2) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "AND (StyleItems.PrintBundleLabel = 1) AND (StyleItems.Glue = 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY OrdersItems.Line,OrdersItems.ItemNumber,OrdersItems.StyleName,StyleItems.StyleItem"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrderID(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOrderID(ByVal OrderID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrderID2(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOrderID2(ByVal OrderID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrderIDAndDepartmentID(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long, ByVal DepartmentID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DepartmentID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOrderIDAndDepartmentID(ByVal OrderID As Long, ByVal DepartmentID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(DepartmentID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrderIDAndFiber(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOrderIDAndFiber(ByVal OrderID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrderIDAndGlueTrue(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOrderIDAndGlueTrue(ByVal OrderID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrderIDAndShippingReportID(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long, ByVal ShippingReportID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ShippingReportID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOrderIDAndShippingReportID(ByVal OrderID As Long, ByVal ShippingReportID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ShippingReportID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrderIDForOrderPreview(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByOrderIDForOrderPreview(ByVal OrderID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillForLabelReportFiber(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForLabelReportFiber(ByVal OrderID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillForLabelReportGlue(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForLabelReportGlue(ByVal OrderID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillForLabelReportParts(ByVal dataTable As OrderPrintDataSet.OrderPrintDataTable, ByVal OrderID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataForLabelReportParts(ByVal OrderID As Long) As OrderPrintDataSet.OrderPrintDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID,Long)
            Dim dataTable As OrderPrintDataSet.OrderPrintDataTable = New OrderPrintDataSet.OrderPrintDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
