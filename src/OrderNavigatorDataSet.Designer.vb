Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data: the orders of a date range (Orders, with
'''customer and terms names) and their lines (OrdersItems), related by FK_Orders_OrdersItems
'''(relation only, no constraint), for the order navigator.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OrderNavigatorDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class OrderNavigatorDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableOrders As OrdersDataTable
    
    Private tableOrdersItems As OrdersItemsDataTable
    
    Private relationFK_Orders_OrdersItems As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Orders() As OrdersDataTable
        Get
            Return Me.tableOrders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdersItems() As OrdersItemsDataTable
        Get
            Return Me.tableOrdersItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As OrderNavigatorDataSet = CType(MyBase.Clone,OrderNavigatorDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableOrders = CType(MyBase.Tables("Orders"),OrdersDataTable)
        If (Not (Me.tableOrders) Is Nothing) Then
            Me.tableOrders.InitVars
        End If
        Me.tableOrdersItems = CType(MyBase.Tables("OrdersItems"),OrdersItemsDataTable)
        If (Not (Me.tableOrdersItems) Is Nothing) Then
            Me.tableOrdersItems.InitVars
        End If
        Me.relationFK_Orders_OrdersItems = Me.Relations("FK_Orders_OrdersItems")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "OrderNavigatorDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OrderNavigatorDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOrders = New OrdersDataTable()
        MyBase.Tables.Add(Me.tableOrders)
        Me.tableOrdersItems = New OrdersItemsDataTable()
        MyBase.Tables.Add(Me.tableOrdersItems)
        Me.relationFK_Orders_OrdersItems = New Global.System.Data.DataRelation("FK_Orders_OrdersItems", New Global.System.Data.DataColumn() {Me.tableOrders.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOrdersItems.OrderIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Orders_OrdersItems)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OrdersDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        Private columnCustomerName As Global.System.Data.DataColumn
        Private columnCustomerPurchaseOrder As Global.System.Data.DataColumn
        Private columnOrderDate As Global.System.Data.DataColumn
        Private columnDeliveryDate As Global.System.Data.DataColumn
        Private columnStatus As Global.System.Data.DataColumn
        Private columnSubtotal As Global.System.Data.DataColumn
        Private columnFreight As Global.System.Data.DataColumn
        Private columnMisc As Global.System.Data.DataColumn
        Private columnUpcharge As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnMemo As Global.System.Data.DataColumn
        Private columnTotalCost As Global.System.Data.DataColumn
        Private columnTermName As Global.System.Data.DataColumn
        Private columnEnteredBy As Global.System.Data.DataColumn
        Private columnEnteredDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Orders"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdersRow
            Get
                Return CType(Me.Rows(index),OrdersRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdersDataTable = CType(MyBase.Clone,OrdersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerPurchaseOrder = MyBase.Columns("CustomerPurchaseOrder")
            Me.columnOrderDate = MyBase.Columns("OrderDate")
            Me.columnDeliveryDate = MyBase.Columns("DeliveryDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnFreight = MyBase.Columns("Freight")
            Me.columnMisc = MyBase.Columns("Misc")
            Me.columnUpcharge = MyBase.Columns("Upcharge")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnMemo = MyBase.Columns("Memo")
            Me.columnTotalCost = MyBase.Columns("TotalCost")
            Me.columnTermName = MyBase.Columns("TermName")
            Me.columnEnteredBy = MyBase.Columns("EnteredBy")
            Me.columnEnteredDate = MyBase.Columns("EnteredDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function AddColumn(ByVal name As String, ByVal type As Global.System.Type) As Global.System.Data.DataColumn
            Dim column As Global.System.Data.DataColumn = New Global.System.Data.DataColumn(name, type, Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(column)
            Return column
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = Me.AddColumn("ID", GetType(Long))
            Me.columnCustomerName = Me.AddColumn("CustomerName", GetType(String))
            Me.columnCustomerPurchaseOrder = Me.AddColumn("CustomerPurchaseOrder", GetType(String))
            Me.columnOrderDate = Me.AddColumn("OrderDate", GetType(Date))
            Me.columnDeliveryDate = Me.AddColumn("DeliveryDate", GetType(Date))
            Me.columnStatus = Me.AddColumn("Status", GetType(String))
            Me.columnSubtotal = Me.AddColumn("Subtotal", GetType(Single))
            Me.columnFreight = Me.AddColumn("Freight", GetType(Single))
            Me.columnMisc = Me.AddColumn("Misc", GetType(Single))
            Me.columnUpcharge = Me.AddColumn("Upcharge", GetType(Double))
            Me.columnTotal = Me.AddColumn("Total", GetType(Single))
            Me.columnMemo = Me.AddColumn("Memo", GetType(String))
            Me.columnTotalCost = Me.AddColumn("TotalCost", GetType(Single))
            Me.columnTermName = Me.AddColumn("TermName", GetType(String))
            Me.columnEnteredBy = Me.AddColumn("EnteredBy", GetType(String))
            Me.columnEnteredDate = Me.AddColumn("EnteredDate", GetType(Date))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOrdersRow() As OrdersRow
            Return CType(Me.NewRow,OrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdersRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OrdersRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrders As OrdersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrders = CType(Me.Table,OrdersDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OrdersItemsDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnOrderID As Global.System.Data.DataColumn
        Private columnItemNumber As Global.System.Data.DataColumn
        Private columnLine As Global.System.Data.DataColumn
        Private columnStyleName As Global.System.Data.DataColumn
        Private columnItemName As Global.System.Data.DataColumn
        Private columnQuantity As Global.System.Data.DataColumn
        Private columnQtyPerSet As Global.System.Data.DataColumn
        Private columnPriceEach As Global.System.Data.DataColumn
        Private columnPriceExt As Global.System.Data.DataColumn
        Private columnMemo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OrdersItems"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdersItemsRow
            Get
                Return CType(Me.Rows(index),OrdersItemsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdersItemsDataTable = CType(MyBase.Clone,OrdersItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdersItemsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOrderID = MyBase.Columns("OrderID")
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnStyleName = MyBase.Columns("StyleName")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnQtyPerSet = MyBase.Columns("QtyPerSet")
            Me.columnPriceEach = MyBase.Columns("PriceEach")
            Me.columnPriceExt = MyBase.Columns("PriceExt")
            Me.columnMemo = MyBase.Columns("Memo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function AddColumn(ByVal name As String, ByVal type As Global.System.Type) As Global.System.Data.DataColumn
            Dim column As Global.System.Data.DataColumn = New Global.System.Data.DataColumn(name, type, Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(column)
            Return column
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOrderID = Me.AddColumn("OrderID", GetType(Long))
            Me.columnItemNumber = Me.AddColumn("ItemNumber", GetType(Long))
            Me.columnLine = Me.AddColumn("Line", GetType(String))
            Me.columnStyleName = Me.AddColumn("StyleName", GetType(String))
            Me.columnItemName = Me.AddColumn("ItemName", GetType(String))
            Me.columnQuantity = Me.AddColumn("Quantity", GetType(Long))
            Me.columnQtyPerSet = Me.AddColumn("QtyPerSet", GetType(Long))
            Me.columnPriceEach = Me.AddColumn("PriceEach", GetType(Double))
            Me.columnPriceExt = Me.AddColumn("PriceExt", GetType(Double))
            Me.columnMemo = Me.AddColumn("Memo", GetType(String))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOrdersItemsRow() As OrdersItemsRow
            Return CType(Me.NewRow,OrdersItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdersItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdersItemsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OrdersItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdersItems As OrdersItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdersItems = CType(Me.Table,OrdersItemsDataTable)
        End Sub
    End Class
    
End Class
