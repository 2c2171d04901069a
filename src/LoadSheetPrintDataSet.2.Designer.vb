Option Strict Off
Option Explicit On

Partial Public Class LoadSheetPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LoadSheetPrintDataTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F2GradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Grade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F2PrintOnFiberOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2PrintOnFiberOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F2CostPerBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2CostPerBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiber2BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber2BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiber2CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber2Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolyfoamIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolyfoamID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoamNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoamName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoamWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoamWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoamLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoamLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoamGradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoamGrade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoamPrintOnFoamORderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoamPrintOnFoamORder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FoamCostPerBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoamCostPerBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolyfoamBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolyfoamBF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolyfoamCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolyfoamCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleItemTotalCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleItemTotalCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintBundleLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintBundleLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyPerBundleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyPerBundle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepartmentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartmentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GlueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShippingReportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingReportID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShippingReportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingReportName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlantName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NonInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpchargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpcharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoadNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrailerNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrailerNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LSQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLSQty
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LoadSheetPrintDataTableRow
            Get
                Return CType(Me.Rows(index),LoadSheetPrintDataTableRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLoadSheetPrintDataTableRow(ByVal row As LoadSheetPrintDataTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLoadSheetPrintDataTableRow( _
                    ByVal CustomerPurchaseOrder As String,  _
                    ByVal CustomerID As Long,  _
                    ByVal CustomerName As String,  _
                    ByVal OrderDate As Date,  _
                    ByVal DeliveryDate As Date,  _
                    ByVal TermsName As String,  _
                    ByVal Days As Long,  _
                    ByVal Status As String,  _
                    ByVal Subtotal As Single,  _
                    ByVal Freight As Single,  _
                    ByVal Misc As Single,  _
                    ByVal Total As Single,  _
                    ByVal OrderMemo As String,  _
                    ByVal OrderTotalCost As Single,  _
                    ByVal BillTo As String,  _
                    ByVal BillToAddress1 As String,  _
                    ByVal BillToAddress2 As String,  _
                    ByVal BillToCity As String,  _
                    ByVal BillToState As String,  _
                    ByVal BillToZip As String,  _
                    ByVal BillToPhone As String,  _
                    ByVal BillToFax As String,  _
                    ByVal ShipTo As String,  _
                    ByVal ShipToAddress1 As String,  _
                    ByVal ShipToAddress2 As String,  _
                    ByVal ShipToCity As String,  _
                    ByVal ShipToState As String,  _
                    ByVal ShipToZip As String,  _
                    ByVal ShipToPhone As String,  _
                    ByVal ShipToFax As String,  _
                    ByVal EnteredBy As String,  _
                    ByVal EnteredDate As Date,  _
                    ByVal ItemNumber As Long,  _
                    ByVal StyleName As String,  _
                    ByVal Line As String,  _
                    ByVal ItemID As Long,  _
                    ByVal ItemName As String,  _
                    ByVal Quantity As Long,  _
                    ByVal QtyPerSet As Long,  _
                    ByVal PriceEach As Double,  _
                    ByVal PriceExt As Double,  _
                    ByVal CostEach As Double,  _
                    ByVal CostExt As Double,  _
                    ByVal OrderItemMemo As String,  _
                    ByVal StyleDesc As String,  _
                    ByVal StyleCustPartNumber As String,  _
                    ByVal StyleCost As Double,  _
                    ByVal StylePrice As Double,  _
                    ByVal OrderPrintStyle As String,  _
                    ByVal StyleID As Long,  _
                    ByVal StyleItem As Long,  _
                    ByVal StyleItemQty As Long,  _
                    ByVal Description1 As String,  _
                    ByVal Description2 As String,  _
                    ByVal Description3 As String,  _
                    ByVal CutStyle As String,  _
                    ByVal StyleItemCustomerPartNumber As String,  _
                    ByVal StyleItemPrice As Single,  _
                    ByVal Fiber1ID As Long,  _
                    ByVal F1Name As String,  _
                    ByVal F1Width As Double,  _
                    ByVal F1Length As Double,  _
                    ByVal F1Grade As String,  _
                    ByVal F1PrintOnFiberOrder As Boolean,  _
                    ByVal F1CostPerBF As Double,  _
                    ByVal Fiber1BF As Double,  _
                    ByVal Fiber1Cost As Double,  _
                    ByVal Fiber2ID As Long,  _
                    ByVal F2Name As String,  _
                    ByVal F2Width As Double,  _
                    ByVal F2Length As Double,  _
                    ByVal F2Grade As String,  _
                    ByVal F2PrintOnFiberOrder As Boolean,  _
                    ByVal F2CostPerBF As Double,  _
                    ByVal Fiber2BF As Double,  _
                    ByVal Fiber2Cost As Double,  _
                    ByVal PolyfoamID As Long,  _
                    ByVal FoamName As String,  _
                    ByVal FoamWidth As Double,  _
                    ByVal FoamLength As Double,  _
                    ByVal FoamGrade As String,  _
                    ByVal FoamPrintOnFoamORder As Boolean,  _
                    ByVal FoamCostPerBF As Double,  _
                    ByVal PolyfoamBF As Double,  _
                    ByVal PolyfoamCost As Double,  _
                    ByVal StyleItemTotalCost As Single,  _
                    ByVal PrintBundleLabel As Boolean,  _
                    ByVal QtyPerBundle As Long,  _
                    ByVal DepartmentID As Long,  _
                    ByVal DepartmentName As String,  _
                    ByVal Glue As Boolean,  _
                    ByVal ShippingReportID As Long,  _
                    ByVal ShippingReportName As String,  _
                    ByVal PlantID As Long,  _
                    ByVal PlantName As String,  _
                    ByVal NonInventory As Boolean,  _
                    ByVal Upcharge As Double,  _
                    ByVal LoadDate As Date,  _
                    ByVal LoadNumber As Long,  _
                    ByVal TrailerNumber As String,  _
                    ByVal LSQty As Double) As LoadSheetPrintDataTableRow
            Dim rowLoadSheetPrintDataTableRow As LoadSheetPrintDataTableRow = CType(Me.NewRow,LoadSheetPrintDataTableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustomerPurchaseOrder, CustomerID, CustomerName, OrderDate, DeliveryDate, TermsName, Days, Status, Subtotal, Freight, Misc, Total, OrderMemo, OrderTotalCost, BillTo, BillToAddress1, BillToAddress2, BillToCity, BillToState, BillToZip, BillToPhone, BillToFax, ShipTo, ShipToAddress1, ShipToAddress2, ShipToCity, ShipToState, ShipToZip, ShipToPhone, ShipToFax, EnteredBy, EnteredDate, ItemNumber, StyleName, Line, ItemID, ItemName, Quantity, QtyPerSet, PriceEach, PriceExt, CostEach, CostExt, OrderItemMemo, StyleDesc, StyleCustPartNumber, StyleCost, StylePrice, OrderPrintStyle, StyleID, StyleItem, StyleItemQty, Description1, Description2, Description3, CutStyle, StyleItemCustomerPartNumber, StyleItemPrice, Fiber1ID, F1Name, F1Width, F1Length, F1Grade, F1PrintOnFiberOrder, F1CostPerBF, Fiber1BF, Fiber1Cost, Fiber2ID, F2Name, F2Width, F2Length, F2Grade, F2PrintOnFiberOrder, F2CostPerBF, Fiber2BF, Fiber2Cost, PolyfoamID, FoamName, FoamWidth, FoamLength, FoamGrade, FoamPrintOnFoamORder, FoamCostPerBF, PolyfoamBF, PolyfoamCost, StyleItemTotalCost, PrintBundleLabel, QtyPerBundle, DepartmentID, DepartmentName, Glue, ShippingReportID, ShippingReportName, PlantID, PlantName, NonInventory, Upcharge, LoadDate, LoadNumber, TrailerNumber, LSQty}
            rowLoadSheetPrintDataTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLoadSheetPrintDataTableRow)
            Return rowLoadSheetPrintDataTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LoadSheetPrintDataTableDataTable = CType(MyBase.Clone,LoadSheetPrintDataTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LoadSheetPrintDataTableDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOrderID = MyBase.Columns("OrderID")
            Me.columnCustomerPurchaseOrder = MyBase.Columns("CustomerPurchaseOrder")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnOrderDate = MyBase.Columns("OrderDate")
            Me.columnDeliveryDate = MyBase.Columns("DeliveryDate")
            Me.columnTermsName = MyBase.Columns("TermsName")
            Me.columnDays = MyBase.Columns("Days")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnFreight = MyBase.Columns("Freight")
            Me.columnMisc = MyBase.Columns("Misc")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnOrderMemo = MyBase.Columns("OrderMemo")
            Me.columnOrderTotalCost = MyBase.Columns("OrderTotalCost")
            Me.columnBillTo = MyBase.Columns("BillTo")
            Me.columnBillToAddress1 = MyBase.Columns("BillToAddress1")
            Me.columnBillToAddress2 = MyBase.Columns("BillToAddress2")
            Me.columnBillToCity = MyBase.Columns("BillToCity")
            Me.columnBillToState = MyBase.Columns("BillToState")
            Me.columnBillToZip = MyBase.Columns("BillToZip")
            Me.columnBillToPhone = MyBase.Columns("BillToPhone")
            Me.columnBillToFax = MyBase.Columns("BillToFax")
            Me.columnShipTo = MyBase.Columns("ShipTo")
            Me.columnShipToAddress1 = MyBase.Columns("ShipToAddress1")
            Me.columnShipToAddress2 = MyBase.Columns("ShipToAddress2")
            Me.columnShipToCity = MyBase.Columns("ShipToCity")
            Me.columnShipToState = MyBase.Columns("ShipToState")
            Me.columnShipToZip = MyBase.Columns("ShipToZip")
            Me.columnShipToPhone = MyBase.Columns("ShipToPhone")
            Me.columnShipToFax = MyBase.Columns("ShipToFax")
            Me.columnEnteredBy = MyBase.Columns("EnteredBy")
            Me.columnEnteredDate = MyBase.Columns("EnteredDate")
            Me.columnItemNumber = MyBase.Columns("ItemNumber")
            Me.columnStyleName = MyBase.Columns("StyleName")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnQtyPerSet = MyBase.Columns("QtyPerSet")
            Me.columnPriceEach = MyBase.Columns("PriceEach")
            Me.columnPriceExt = MyBase.Columns("PriceExt")
            Me.columnCostEach = MyBase.Columns("CostEach")
            Me.columnCostExt = MyBase.Columns("CostExt")
            Me.columnOrderItemMemo = MyBase.Columns("OrderItemMemo")
            Me.columnStyleDesc = MyBase.Columns("StyleDesc")
            Me.columnStyleCustPartNumber = MyBase.Columns("StyleCustPartNumber")
            Me.columnStyleCost = MyBase.Columns("StyleCost")
            Me.columnStylePrice = MyBase.Columns("StylePrice")
            Me.columnOrderPrintStyle = MyBase.Columns("OrderPrintStyle")
            Me.columnStyleID = MyBase.Columns("StyleID")
            Me.columnStyleItem = MyBase.Columns("StyleItem")
            Me.columnStyleItemQty = MyBase.Columns("StyleItemQty")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnDescription2 = MyBase.Columns("Description2")
            Me.columnDescription3 = MyBase.Columns("Description3")
            Me.columnCutStyle = MyBase.Columns("CutStyle")
            Me.columnStyleItemCustomerPartNumber = MyBase.Columns("StyleItemCustomerPartNumber")
            Me.columnStyleItemPrice = MyBase.Columns("StyleItemPrice")
            Me.columnFiber1ID = MyBase.Columns("Fiber1ID")
            Me.columnF1Name = MyBase.Columns("F1Name")
            Me.columnF1Width = MyBase.Columns("F1Width")
            Me.columnF1Length = MyBase.Columns("F1Length")
            Me.columnF1Grade = MyBase.Columns("F1Grade")
            Me.columnF1PrintOnFiberOrder = MyBase.Columns("F1PrintOnFiberOrder")
            Me.columnF1CostPerBF = MyBase.Columns("F1CostPerBF")
            Me.columnFiber1BF = MyBase.Columns("Fiber1BF")
            Me.columnFiber1Cost = MyBase.Columns("Fiber1Cost")
            Me.columnFiber2ID = MyBase.Columns("Fiber2ID")
            Me.columnF2Name = MyBase.Columns("F2Name")
            Me.columnF2Width = MyBase.Columns("F2Width")
            Me.columnF2Length = MyBase.Columns("F2Length")
            Me.columnF2Grade = MyBase.Columns("F2Grade")
            Me.columnF2PrintOnFiberOrder = MyBase.Columns("F2PrintOnFiberOrder")
            Me.columnF2CostPerBF = MyBase.Columns("F2CostPerBF")
            Me.columnFiber2BF = MyBase.Columns("Fiber2BF")
            Me.columnFiber2Cost = MyBase.Columns("Fiber2Cost")
            Me.columnPolyfoamID = MyBase.Columns("PolyfoamID")
            Me.columnFoamName = MyBase.Columns("FoamName")
            Me.columnFoamWidth = MyBase.Columns("FoamWidth")
            Me.columnFoamLength = MyBase.Columns("FoamLength")
            Me.columnFoamGrade = MyBase.Columns("FoamGrade")
            Me.columnFoamPrintOnFoamORder = MyBase.Columns("FoamPrintOnFoamORder")
            Me.columnFoamCostPerBF = MyBase.Columns("FoamCostPerBF")
            Me.columnPolyfoamBF = MyBase.Columns("PolyfoamBF")
            Me.columnPolyfoamCost = MyBase.Columns("PolyfoamCost")
            Me.columnStyleItemTotalCost = MyBase.Columns("StyleItemTotalCost")
            Me.columnPrintBundleLabel = MyBase.Columns("PrintBundleLabel")
            Me.columnQtyPerBundle = MyBase.Columns("QtyPerBundle")
            Me.columnDepartmentID = MyBase.Columns("DepartmentID")
            Me.columnDepartmentName = MyBase.Columns("DepartmentName")
            Me.columnGlue = MyBase.Columns("Glue")
            Me.columnShippingReportID = MyBase.Columns("ShippingReportID")
            Me.columnShippingReportName = MyBase.Columns("ShippingReportName")
            Me.columnPlantID = MyBase.Columns("PlantID")
            Me.columnPlantName = MyBase.Columns("PlantName")
            Me.columnNonInventory = MyBase.Columns("NonInventory")
            Me.columnUpcharge = MyBase.Columns("Upcharge")
            Me.columnLoadDate = MyBase.Columns("LoadDate")
            Me.columnLoadNumber = MyBase.Columns("LoadNumber")
            Me.columnTrailerNumber = MyBase.Columns("TrailerNumber")
            Me.columnLSQty = MyBase.Columns("LSQty")
        End Sub
        
    End Class
    
End Class
