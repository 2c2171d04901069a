Option Strict Off
Option Explicit On

Partial Public Class StyleListingReportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StyleListingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStyleListingRow(ByVal row As StyleListingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStyleListingRow( _
                    ByVal CustomerName As String,  _
                    ByVal Name As String,  _
                    ByVal StyleDesc As String,  _
                    ByVal StyleCustPartNumber As String,  _
                    ByVal StyleCost As Double,  _
                    ByVal StylePrice As Double,  _
                    ByVal OrderPrintStyle As String,  _
                    ByVal EnteredBy As String,  _
                    ByVal EnteredDate As Date,  _
                    ByVal StyleID As Long,  _
                    ByVal StyleItem As Long,  _
                    ByVal StyleItemName As String,  _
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
                    ByVal PlantName As String) As StyleListingRow
            Dim rowStyleListingRow As StyleListingRow = CType(Me.NewRow,StyleListingRow)
            Dim columnValuesArray() As Object = New Object() {CustomerName, Nothing, Name, StyleDesc, StyleCustPartNumber, StyleCost, StylePrice, OrderPrintStyle, EnteredBy, EnteredDate, StyleID, StyleItem, StyleItemName, StyleItemQty, Description1, Description2, Description3, CutStyle, StyleItemCustomerPartNumber, StyleItemPrice, Fiber1ID, F1Name, F1Width, F1Length, F1Grade, F1PrintOnFiberOrder, F1CostPerBF, Fiber1BF, Fiber1Cost, Fiber2ID, F2Name, F2Width, F2Length, F2Grade, F2PrintOnFiberOrder, F2CostPerBF, Fiber2BF, Fiber2Cost, PolyfoamID, FoamName, FoamWidth, FoamLength, FoamGrade, FoamPrintOnFoamORder, FoamCostPerBF, PolyfoamBF, PolyfoamCost, StyleItemTotalCost, PrintBundleLabel, QtyPerBundle, DepartmentID, DepartmentName, Glue, ShippingReportID, ShippingReportName, PlantID, PlantName}
            rowStyleListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStyleListingRow)
            Return rowStyleListingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StyleListingDataTable = CType(MyBase.Clone,StyleListingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StyleListingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnStyleDesc = MyBase.Columns("StyleDesc")
            Me.columnStyleCustPartNumber = MyBase.Columns("StyleCustPartNumber")
            Me.columnStyleCost = MyBase.Columns("StyleCost")
            Me.columnStylePrice = MyBase.Columns("StylePrice")
            Me.columnOrderPrintStyle = MyBase.Columns("OrderPrintStyle")
            Me.columnEnteredBy = MyBase.Columns("EnteredBy")
            Me.columnEnteredDate = MyBase.Columns("EnteredDate")
            Me.columnStyleID = MyBase.Columns("StyleID")
            Me.columnStyleItem = MyBase.Columns("StyleItem")
            Me.columnStyleItemName = MyBase.Columns("StyleItemName")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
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
            Me.columnEnteredBy = New Global.System.Data.DataColumn("EnteredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredBy)
            Me.columnEnteredDate = New Global.System.Data.DataColumn("EnteredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredDate)
            Me.columnStyleID = New Global.System.Data.DataColumn("StyleID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleID)
            Me.columnStyleItem = New Global.System.Data.DataColumn("StyleItem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleItem)
            Me.columnStyleItemName = New Global.System.Data.DataColumn("StyleItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleItemName)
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
            Me.columnCustomerName.MaxLength = 50
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnStyleDesc.MaxLength = 50
            Me.columnStyleCustPartNumber.MaxLength = 50
            Me.columnOrderPrintStyle.MaxLength = 50
            Me.columnEnteredBy.MaxLength = 50
            Me.columnStyleItemName.MaxLength = 250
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
        Public Function NewStyleListingRow() As StyleListingRow
            Return CType(Me.NewRow,StyleListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StyleListingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StyleListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StyleListingRowChanged(Me, New StyleListingRowChangeEvent(CType(e.Row,StyleListingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StyleListingRowChanging(Me, New StyleListingRowChangeEvent(CType(e.Row,StyleListingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StyleListingRowDeleted(Me, New StyleListingRowChangeEvent(CType(e.Row,StyleListingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StyleListingRowDeleting(Me, New StyleListingRowChangeEvent(CType(e.Row,StyleListingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStyleListingRow(ByVal row As StyleListingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StyleListingReportDataSet = New StyleListingReportDataSet()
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
            attribute2.FixedValue = "StyleListingDataTable"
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
    
End Class
