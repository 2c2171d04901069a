Option Strict Off
Option Explicit On

Partial Public Class OrderPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrderPrintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOrderID = New Global.System.Data.DataColumn("OrderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderID)
            Me.columnCustomerPurchaseOrder = New Global.System.Data.DataColumn("CustomerPurchaseOrder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerPurchaseOrder)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnOrderDate = New Global.System.Data.DataColumn("OrderDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDate)
            Me.columnDeliveryDate = New Global.System.Data.DataColumn("DeliveryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryDate)
            Me.columnTermsName = New Global.System.Data.DataColumn("TermsName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermsName)
            Me.columnDays = New Global.System.Data.DataColumn("Days", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnSubtotal = New Global.System.Data.DataColumn("Subtotal", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotal)
            Me.columnFreight = New Global.System.Data.DataColumn("Freight", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreight)
            Me.columnMisc = New Global.System.Data.DataColumn("Misc", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMisc)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnOrderMemo = New Global.System.Data.DataColumn("OrderMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderMemo)
            Me.columnOrderTotalCost = New Global.System.Data.DataColumn("OrderTotalCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTotalCost)
            Me.columnBillTo = New Global.System.Data.DataColumn("BillTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillTo)
            Me.columnBillToAddress1 = New Global.System.Data.DataColumn("BillToAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillToAddress1)
            Me.columnBillToAddress2 = New Global.System.Data.DataColumn("BillToAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillToAddress2)
            Me.columnBillToCity = New Global.System.Data.DataColumn("BillToCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillToCity)
            Me.columnBillToState = New Global.System.Data.DataColumn("BillToState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillToState)
            Me.columnBillToZip = New Global.System.Data.DataColumn("BillToZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillToZip)
            Me.columnBillToPhone = New Global.System.Data.DataColumn("BillToPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillToPhone)
            Me.columnBillToFax = New Global.System.Data.DataColumn("BillToFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillToFax)
            Me.columnShipTo = New Global.System.Data.DataColumn("ShipTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipTo)
            Me.columnShipToAddress1 = New Global.System.Data.DataColumn("ShipToAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress1)
            Me.columnShipToAddress2 = New Global.System.Data.DataColumn("ShipToAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToAddress2)
            Me.columnShipToCity = New Global.System.Data.DataColumn("ShipToCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToCity)
            Me.columnShipToState = New Global.System.Data.DataColumn("ShipToState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToState)
            Me.columnShipToZip = New Global.System.Data.DataColumn("ShipToZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToZip)
            Me.columnShipToPhone = New Global.System.Data.DataColumn("ShipToPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToPhone)
            Me.columnShipToFax = New Global.System.Data.DataColumn("ShipToFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipToFax)
            Me.columnEnteredBy = New Global.System.Data.DataColumn("EnteredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredBy)
            Me.columnEnteredDate = New Global.System.Data.DataColumn("EnteredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredDate)
            Me.columnItemNumber = New Global.System.Data.DataColumn("ItemNumber", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNumber)
            Me.columnStyleName = New Global.System.Data.DataColumn("StyleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleName)
            Me.columnLine = New Global.System.Data.DataColumn("Line", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnQtyPerSet = New Global.System.Data.DataColumn("QtyPerSet", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyPerSet)
            Me.columnPriceEach = New Global.System.Data.DataColumn("PriceEach", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceEach)
            Me.columnPriceExt = New Global.System.Data.DataColumn("PriceExt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceExt)
            Me.columnCostEach = New Global.System.Data.DataColumn("CostEach", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostEach)
            Me.columnCostExt = New Global.System.Data.DataColumn("CostExt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostExt)
            Me.columnOrderItemMemo = New Global.System.Data.DataColumn("OrderItemMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderItemMemo)
            Me.columnStyleDesc = New Global.System.Data.DataColumn("StyleDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleDesc)
            Me.columnStyleCustPartNumber = New Global.System.Data.DataColumn("StyleCustPartNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleCustPartNumber)
            Me.columnStyleCost = New Global.System.Data.DataColumn("StyleCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleCost)
            Me.columnStylePrice = New Global.System.Data.DataColumn("StylePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStylePrice)
            Me.columnOrderPrintStyle = New Global.System.Data.DataColumn("OrderPrintStyle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderPrintStyle)
            Me.columnStyleID = New Global.System.Data.DataColumn("StyleID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleID)
            Me.columnStyleItem = New Global.System.Data.DataColumn("StyleItem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleItem)
            Me.columnStyleItemQty = New Global.System.Data.DataColumn("StyleItemQty", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleItemQty)
            Me.columnDescription1 = New Global.System.Data.DataColumn("Description1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription1)
            Me.columnDescription2 = New Global.System.Data.DataColumn("Description2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription2)
            Me.columnDescription3 = New Global.System.Data.DataColumn("Description3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription3)
            Me.columnCutStyle = New Global.System.Data.DataColumn("CutStyle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCutStyle)
            Me.columnStyleItemCustomerPartNumber = New Global.System.Data.DataColumn("StyleItemCustomerPartNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleItemCustomerPartNumber)
            Me.columnStyleItemPrice = New Global.System.Data.DataColumn("StyleItemPrice", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleItemPrice)
            Me.columnFiber1ID = New Global.System.Data.DataColumn("Fiber1ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1ID)
            Me.columnF1Name = New Global.System.Data.DataColumn("F1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Name)
            Me.columnF1Width = New Global.System.Data.DataColumn("F1Width", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Width)
            Me.columnF1Length = New Global.System.Data.DataColumn("F1Length", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Length)
            Me.columnF1Grade = New Global.System.Data.DataColumn("F1Grade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1Grade)
            Me.columnF1PrintOnFiberOrder = New Global.System.Data.DataColumn("F1PrintOnFiberOrder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1PrintOnFiberOrder)
            Me.columnF1CostPerBF = New Global.System.Data.DataColumn("F1CostPerBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF1CostPerBF)
            Me.columnFiber1BF = New Global.System.Data.DataColumn("Fiber1BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1BF)
            Me.columnFiber1Cost = New Global.System.Data.DataColumn("Fiber1Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1Cost)
            Me.columnFiber2ID = New Global.System.Data.DataColumn("Fiber2ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2ID)
            Me.columnF2Name = New Global.System.Data.DataColumn("F2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Name)
            Me.columnF2Width = New Global.System.Data.DataColumn("F2Width", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Width)
            Me.columnF2Length = New Global.System.Data.DataColumn("F2Length", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Length)
            Me.columnF2Grade = New Global.System.Data.DataColumn("F2Grade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2Grade)
            Me.columnF2PrintOnFiberOrder = New Global.System.Data.DataColumn("F2PrintOnFiberOrder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2PrintOnFiberOrder)
            Me.columnF2CostPerBF = New Global.System.Data.DataColumn("F2CostPerBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF2CostPerBF)
            Me.columnFiber2BF = New Global.System.Data.DataColumn("Fiber2BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2BF)
            Me.columnFiber2Cost = New Global.System.Data.DataColumn("Fiber2Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2Cost)
            Me.columnPolyfoamID = New Global.System.Data.DataColumn("PolyfoamID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyfoamID)
            Me.columnFoamName = New Global.System.Data.DataColumn("FoamName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoamName)
            Me.columnFoamWidth = New Global.System.Data.DataColumn("FoamWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoamWidth)
            Me.columnFoamLength = New Global.System.Data.DataColumn("FoamLength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoamLength)
            Me.columnFoamGrade = New Global.System.Data.DataColumn("FoamGrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoamGrade)
            Me.columnFoamPrintOnFoamORder = New Global.System.Data.DataColumn("FoamPrintOnFoamORder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoamPrintOnFoamORder)
            Me.columnFoamCostPerBF = New Global.System.Data.DataColumn("FoamCostPerBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoamCostPerBF)
            Me.columnPolyfoamBF = New Global.System.Data.DataColumn("PolyfoamBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyfoamBF)
            Me.columnPolyfoamCost = New Global.System.Data.DataColumn("PolyfoamCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyfoamCost)
            Me.columnStyleItemTotalCost = New Global.System.Data.DataColumn("StyleItemTotalCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleItemTotalCost)
            Me.columnPrintBundleLabel = New Global.System.Data.DataColumn("PrintBundleLabel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintBundleLabel)
            Me.columnQtyPerBundle = New Global.System.Data.DataColumn("QtyPerBundle", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyPerBundle)
            Me.columnDepartmentID = New Global.System.Data.DataColumn("DepartmentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmentID)
            Me.columnDepartmentName = New Global.System.Data.DataColumn("DepartmentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmentName)
            Me.columnGlue = New Global.System.Data.DataColumn("Glue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlue)
            Me.columnShippingReportID = New Global.System.Data.DataColumn("ShippingReportID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingReportID)
            Me.columnShippingReportName = New Global.System.Data.DataColumn("ShippingReportName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingReportName)
            Me.columnPlantID = New Global.System.Data.DataColumn("PlantID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantID)
            Me.columnPlantName = New Global.System.Data.DataColumn("PlantName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantName)
            Me.columnNonInventory = New Global.System.Data.DataColumn("NonInventory", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonInventory)
            Me.columnUpcharge = New Global.System.Data.DataColumn("Upcharge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpcharge)
            Me.columnOrderID.AutoIncrement = True
            Me.columnOrderID.AllowDBNull = False
            Me.columnOrderID.ReadOnly = True
            Me.columnCustomerPurchaseOrder.MaxLength = 50
            Me.columnCustomerID.AllowDBNull = False
            Me.columnCustomerName.MaxLength = 50
            Me.columnOrderDate.AllowDBNull = False
            Me.columnDeliveryDate.AllowDBNull = False
            Me.columnTermsName.MaxLength = 50
            Me.columnStatus.AllowDBNull = False
            Me.columnStatus.MaxLength = 50
            Me.columnSubtotal.AllowDBNull = False
            Me.columnFreight.AllowDBNull = False
            Me.columnMisc.AllowDBNull = False
            Me.columnTotal.AllowDBNull = False
            Me.columnOrderMemo.MaxLength = 2147483647
            Me.columnOrderTotalCost.AllowDBNull = False
            Me.columnBillTo.MaxLength = 50
            Me.columnBillToAddress1.MaxLength = 50
            Me.columnBillToAddress2.MaxLength = 50
            Me.columnBillToCity.MaxLength = 50
            Me.columnBillToState.MaxLength = 50
            Me.columnBillToZip.MaxLength = 50
            Me.columnBillToPhone.MaxLength = 50
            Me.columnBillToFax.MaxLength = 50
            Me.columnShipTo.MaxLength = 50
            Me.columnShipToAddress1.MaxLength = 50
            Me.columnShipToAddress2.MaxLength = 50
            Me.columnShipToCity.MaxLength = 50
            Me.columnShipToState.MaxLength = 50
            Me.columnShipToZip.MaxLength = 50
            Me.columnShipToPhone.MaxLength = 50
            Me.columnShipToFax.MaxLength = 50
            Me.columnEnteredBy.AllowDBNull = False
            Me.columnEnteredBy.MaxLength = 50
            Me.columnEnteredDate.AllowDBNull = False
            Me.columnStyleName.MaxLength = 250
            Me.columnLine.MaxLength = 50
            Me.columnItemName.MaxLength = 50
            Me.columnOrderItemMemo.MaxLength = 250
            Me.columnStyleDesc.MaxLength = 50
            Me.columnStyleCustPartNumber.MaxLength = 50
            Me.columnOrderPrintStyle.MaxLength = 50
            Me.columnDescription1.MaxLength = 250
            Me.columnDescription2.MaxLength = 250
            Me.columnDescription3.MaxLength = 250
            Me.columnCutStyle.MaxLength = 250
            Me.columnStyleItemCustomerPartNumber.MaxLength = 250
            Me.columnF1Name.MaxLength = 50
            Me.columnF1Grade.MaxLength = 50
            Me.columnF2Name.MaxLength = 50
            Me.columnF2Grade.MaxLength = 50
            Me.columnFoamName.MaxLength = 50
            Me.columnFoamGrade.MaxLength = 50
            Me.columnDepartmentName.MaxLength = 250
            Me.columnShippingReportName.MaxLength = 250
            Me.columnPlantName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOrderPrintRow() As OrderPrintRow
            Return CType(Me.NewRow,OrderPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrderPrintRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrderPrintRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OrderPrintRowChangedEvent) Is Nothing) Then
                RaiseEvent OrderPrintRowChanged(Me, New OrderPrintRowChangeEvent(CType(e.Row,OrderPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OrderPrintRowChangingEvent) Is Nothing) Then
                RaiseEvent OrderPrintRowChanging(Me, New OrderPrintRowChangeEvent(CType(e.Row,OrderPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrderPrintRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrderPrintRowDeleted(Me, New OrderPrintRowChangeEvent(CType(e.Row,OrderPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrderPrintRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrderPrintRowDeleting(Me, New OrderPrintRowChangeEvent(CType(e.Row,OrderPrintRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOrderPrintRow(ByVal row As OrderPrintRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As OrderPrintDataSet = New OrderPrintDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OrderPrintDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FoamFiberTotalDataTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnGroupName As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoamFiberTotalDataTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoamFiberTotalDataTableRow
            Get
                Return CType(Me.Rows(index),FoamFiberTotalDataTableRow)
            End Get
        End Property
        
        Public Event FoamFiberTotalDataTableRowChanging As FoamFiberTotalDataTableRowChangeEventHandler
        
        Public Event FoamFiberTotalDataTableRowChanged As FoamFiberTotalDataTableRowChangeEventHandler
        
        Public Event FoamFiberTotalDataTableRowDeleting As FoamFiberTotalDataTableRowChangeEventHandler
        
        Public Event FoamFiberTotalDataTableRowDeleted As FoamFiberTotalDataTableRowChangeEventHandler
        
    End Class
    
End Class
