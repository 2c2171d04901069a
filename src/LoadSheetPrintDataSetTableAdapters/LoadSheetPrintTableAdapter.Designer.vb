Option Strict Off
Option Explicit On

Namespace LoadSheetPrintDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class LoadSheetPrintTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LoadSheetPrintDataTable"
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
            tableMapping.ColumnMappings.Add("LoadDate", "LoadDate")
            tableMapping.ColumnMappings.Add("LoadNumber", "LoadNumber")
            tableMapping.ColumnMappings.Add("TrailerNumber", "TrailerNumber")
            tableMapping.ColumnMappings.Add("LSQty", "LSQty")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.LJConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Orders.ID AS OrderID, Orders.CustomerPurchaseOrder, Orders.CustomerI"& _ 
                "D, Customer.Name AS CustomerName, Orders.OrderDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Orders.D"& _ 
                "eliveryDate, Terms.Name AS TermsName, Terms.Days, Orders.Status, Orders.Subtota"& _ 
                "l, Orders.Freight, Orders.Misc, Orders.Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Orders.Mem"& _ 
                "o AS OrderMemo, Orders.TotalCost AS OrderTotalCost, Orders.BillTo, Orders.BillTo"& _ 
                "Address1, Orders.BillToAddress2, Orders.BillToCity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Or"& _ 
                "ders.BillToState, Orders.BillToZip, Orders.BillToPhone, Orders.BillToFax, Orders"& _ 
                ".ShipTo, Orders.ShipToAddress1, Orders.ShipToAddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Or"& _ 
                "ders.ShipToCity, Orders.ShipToState, Orders.ShipToZip, Orders.ShipToPhone, Order"& _ 
                "s.ShipToFax, Orders.EnteredBy, Orders.EnteredDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Ord"& _ 
                "ersItems.ItemNumber, OrdersItems.StyleName, OrdersItems.Line, OrdersItems.ItemID"& _ 
                ", OrdersItems.ItemName, OrdersItems.Quantity, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Ord"& _ 
                "ersItems.QtyPerSet, OrdersItems.PriceEach, OrdersItems.PriceExt, OrdersItems.Cos"& _ 
                "tEach, OrdersItems.CostExt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      OrdersItems.Memo AS OrderI"& _ 
                "temMemo, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPa"& _ 
                "rtNumber, Style.Cost AS StyleCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Style.Price AS StylePrice, S"& _ 
                "tyle.OrderPrintStyle, StyleItems.StyleID, StyleItems.StyleItem, StyleItems.Qty A"& _ 
                "S StyleItemQty, StyleItems.Description1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      StyleItems.Description"& _ 
                "2, StyleItems.Description3, StyleItems.CutStyle, StyleItems.CustomerPartNumber A"& _ 
                "S StyleItemCustomerPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      StyleItems.Price AS StyleItemP"& _ 
                "rice, StyleItems.Fiber1ID, F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F"& _ 
                "1Length, F1.Grade AS F1Grade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      F1.PrintOnFiberOrder AS F1PrintOnF"& _ 
                "iberOrder, F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cos"& _ 
                "t, StyleItems.Fiber2ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      F2.Name AS F2Name, F2.Width AS F"& _ 
                "2Width, F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2Prin"& _ 
                "tOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      F2.CostPerBF AS F2CostPerBF, StyleI"& _ 
                "tems.Fiber2BF, StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS Fo"& _ 
                "amName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Polyfoam.Width AS FoamWidth, Polyfoam.Lengt"& _ 
                "h AS FoamLength, Polyfoam.Grade AS FoamGrade, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Polyfo"& _ 
                "am.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF"& _ 
                ", StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleIt"& _ 
                "ems.QtyPerBundle, StyleItems.DepartmentID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Departm"& _ 
                "ent.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, Shippi"& _ 
                "ngReport.Name AS ShippingReportName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      StyleItems.Pla"& _ 
                "ntID, Plants.Name AS PlantName, StyleItems.NonInventory,Orders.Upcharge"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ,LoadSheet.LoadDate,LoadSheet.LoadNumber,LoadSheet.Trai"& _ 
                "lerNumber,LoadSheetItems.Quantity AS LSQty"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Orders LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "        OrdersItems ON Orders.ID = OrdersItems.OrderID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      C"& _ 
                "ustomer ON Orders.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      S"& _ 
                "tyleItems ON OrdersItems.ItemID = StyleItems.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      S"& _ 
                "tyle ON StyleItems.StyleID = Style.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      F"& _ 
                "iber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      F"& _ 
                "iber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      P"& _ 
                "olyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"              "& _ 
                "        ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT"& _ 
                " OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Plants ON StyleItems.PlantID = Plants.ID LEFT"& _ 
                " OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Terms ON Orders.TermsID = Terms.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "             "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LEFT OUTER JOIN LoadSheet ON Orders.ID=LoadShe"& _ 
                "et.OrderID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LEFT OUTER JOIN LoadSheetItems ON LoadSheet.ID=Load"& _ 
                "SheetItems.LoadSheetID AND OrdersItems.ItemNumber=LoadSheetItems.OrderItemNumber"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE LoadSheet.ID = @LoadSheetID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"AND ISNULL(LoadSheetIt"& _ 
                "ems.Quantity,0) <>0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY OrdersItems.Line,OrdersItems.ItemNumber,OrdersItems.St"& _ 
                "yleName,StyleItems.StyleItem"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoadSheetID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByLoadSheetID(ByVal dataTable As LoadSheetPrintDataSet.LoadSheetPrintDataTableDataTable, ByVal LoadSheetID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(LoadSheetID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataByLoadSheetID(ByVal LoadSheetID As Long) As LoadSheetPrintDataSet.LoadSheetPrintDataTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(LoadSheetID,Long)
            Dim dataTable As LoadSheetPrintDataSet.LoadSheetPrintDataTableDataTable = New LoadSheetPrintDataSet.LoadSheetPrintDataTableDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
