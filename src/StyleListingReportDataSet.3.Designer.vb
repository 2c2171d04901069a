Partial Public Class StyleListingReportDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StyleLogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnStyleID As Global.System.Data.DataColumn
        
        Private columnStyleName As Global.System.Data.DataColumn
        
        Private columnStyleDescription As Global.System.Data.DataColumn
        
        Private columnStyleCustoemrPartNumber As Global.System.Data.DataColumn
        
        Private columnStyleCost As Global.System.Data.DataColumn
        
        Private columnStylePRice As Global.System.Data.DataColumn
        
        Private columnOrderPrintStyle As Global.System.Data.DataColumn
        
        Private columnStyleNonInventory As Global.System.Data.DataColumn
        
        Private columnStyleEnteredBy As Global.System.Data.DataColumn
        
        Private columnStyleEnteredDate As Global.System.Data.DataColumn
        
        Private columnInActive As Global.System.Data.DataColumn
        
        Private columnSIID As Global.System.Data.DataColumn
        
        Private columnSIItem As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnDescription1 As Global.System.Data.DataColumn
        
        Private columnDescription2 As Global.System.Data.DataColumn
        
        Private columnDescription3 As Global.System.Data.DataColumn
        
        Private columnCutStyle As Global.System.Data.DataColumn
        
        Private columnCustomerPartNumber As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnFiber1Name As Global.System.Data.DataColumn
        
        Private columnFiber1BF As Global.System.Data.DataColumn
        
        Private columnFiber1Cost As Global.System.Data.DataColumn
        
        Private columnFiber2Name As Global.System.Data.DataColumn
        
        Private columnFiber2BF As Global.System.Data.DataColumn
        
        Private columnFiber2Cost As Global.System.Data.DataColumn
        
        Private columnPolyName As Global.System.Data.DataColumn
        
        Private columnPolyfoamBF As Global.System.Data.DataColumn
        
        Private columnPolyfoamCost As Global.System.Data.DataColumn
        
        Private columnTotalCost As Global.System.Data.DataColumn
        
        Private columnPrintBundleLabel As Global.System.Data.DataColumn
        
        Private columnQtyPerBundle As Global.System.Data.DataColumn
        
        Private columnDeptName As Global.System.Data.DataColumn
        
        Private columnGlue As Global.System.Data.DataColumn
        
        Private columnShipReportName As Global.System.Data.DataColumn
        
        Private columnNonInventory As Global.System.Data.DataColumn
        
        Private columnEditedDate As Global.System.Data.DataColumn
        
        Private columnEditedBy As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StyleLog"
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
        Public ReadOnly Property StyleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleCustoemrPartNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleCustoemrPartNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StylePRiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStylePRice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderPrintStyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderPrintStyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleNonInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleNonInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleEnteredByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleEnteredBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleEnteredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleEnteredDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIItem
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Description1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Description2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Description3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CutStyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCutStyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerPartNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerPartNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiber1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiber1BFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber1BF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiber1CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber1Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiber2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber2Name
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
        Public ReadOnly Property PolyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolyName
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
        Public ReadOnly Property TotalCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCost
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
        Public ReadOnly Property DeptNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GlueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipReportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipReportName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NonInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditedBy
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StyleLogRow
            Get
                Return CType(Me.Rows(index),StyleLogRow)
            End Get
        End Property
        
        Public Event StyleLogRowChanging As StyleLogRowChangeEventHandler
        
        Public Event StyleLogRowChanged As StyleLogRowChangeEventHandler
        
        Public Event StyleLogRowDeleting As StyleLogRowChangeEventHandler
        
        Public Event StyleLogRowDeleted As StyleLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStyleLogRow(ByVal row As StyleLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStyleLogRow( _
                    ByVal StyleID As Long,  _
                    ByVal StyleName As String,  _
                    ByVal StyleDescription As String,  _
                    ByVal StyleCustoemrPartNumber As String,  _
                    ByVal StyleCost As Double,  _
                    ByVal StylePRice As Double,  _
                    ByVal OrderPrintStyle As String,  _
                    ByVal StyleNonInventory As Boolean,  _
                    ByVal StyleEnteredBy As String,  _
                    ByVal StyleEnteredDate As Date,  _
                    ByVal InActive As Boolean,  _
                    ByVal SIID As Long,  _
                    ByVal SIItem As Long,  _
                    ByVal Name As String,  _
                    ByVal Qty As Long,  _
                    ByVal Description1 As String,  _
                    ByVal Description2 As String,  _
                    ByVal Description3 As String,  _
                    ByVal CutStyle As String,  _
                    ByVal CustomerPartNumber As String,  _
                    ByVal Price As Single,  _
                    ByVal Fiber1Name As String,  _
                    ByVal Fiber1BF As Double,  _
                    ByVal Fiber1Cost As Double,  _
                    ByVal Fiber2Name As String,  _
                    ByVal Fiber2BF As Double,  _
                    ByVal Fiber2Cost As Double,  _
                    ByVal PolyName As String,  _
                    ByVal PolyfoamBF As Double,  _
                    ByVal PolyfoamCost As Double,  _
                    ByVal TotalCost As Single,  _
                    ByVal PrintBundleLabel As Boolean,  _
                    ByVal QtyPerBundle As Long,  _
                    ByVal DeptName As String,  _
                    ByVal Glue As Boolean,  _
                    ByVal ShipReportName As String,  _
                    ByVal NonInventory As Boolean,  _
                    ByVal EditedDate As Date,  _
                    ByVal EditedBy As String,  _
                    ByVal ID As Long) As StyleLogRow
            Dim rowStyleLogRow As StyleLogRow = CType(Me.NewRow,StyleLogRow)
            Dim columnValuesArray() As Object = New Object() {StyleID, StyleName, StyleDescription, StyleCustoemrPartNumber, StyleCost, StylePRice, OrderPrintStyle, StyleNonInventory, StyleEnteredBy, StyleEnteredDate, InActive, SIID, SIItem, Name, Qty, Description1, Description2, Description3, CutStyle, CustomerPartNumber, Price, Fiber1Name, Fiber1BF, Fiber1Cost, Fiber2Name, Fiber2BF, Fiber2Cost, PolyName, PolyfoamBF, PolyfoamCost, TotalCost, PrintBundleLabel, QtyPerBundle, DeptName, Glue, ShipReportName, NonInventory, EditedDate, EditedBy, ID}
            rowStyleLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStyleLogRow)
            Return rowStyleLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StyleLogDataTable = CType(MyBase.Clone,StyleLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StyleLogDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStyleID = MyBase.Columns("StyleID")
            Me.columnStyleName = MyBase.Columns("StyleName")
            Me.columnStyleDescription = MyBase.Columns("StyleDescription")
            Me.columnStyleCustoemrPartNumber = MyBase.Columns("StyleCustoemrPartNumber")
            Me.columnStyleCost = MyBase.Columns("StyleCost")
            Me.columnStylePRice = MyBase.Columns("StylePRice")
            Me.columnOrderPrintStyle = MyBase.Columns("OrderPrintStyle")
            Me.columnStyleNonInventory = MyBase.Columns("StyleNonInventory")
            Me.columnStyleEnteredBy = MyBase.Columns("StyleEnteredBy")
            Me.columnStyleEnteredDate = MyBase.Columns("StyleEnteredDate")
            Me.columnInActive = MyBase.Columns("InActive")
            Me.columnSIID = MyBase.Columns("SIID")
            Me.columnSIItem = MyBase.Columns("SIItem")
            Me.columnName = MyBase.Columns("Name")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnDescription2 = MyBase.Columns("Description2")
            Me.columnDescription3 = MyBase.Columns("Description3")
            Me.columnCutStyle = MyBase.Columns("CutStyle")
            Me.columnCustomerPartNumber = MyBase.Columns("CustomerPartNumber")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnFiber1Name = MyBase.Columns("Fiber1Name")
            Me.columnFiber1BF = MyBase.Columns("Fiber1BF")
            Me.columnFiber1Cost = MyBase.Columns("Fiber1Cost")
            Me.columnFiber2Name = MyBase.Columns("Fiber2Name")
            Me.columnFiber2BF = MyBase.Columns("Fiber2BF")
            Me.columnFiber2Cost = MyBase.Columns("Fiber2Cost")
            Me.columnPolyName = MyBase.Columns("PolyName")
            Me.columnPolyfoamBF = MyBase.Columns("PolyfoamBF")
            Me.columnPolyfoamCost = MyBase.Columns("PolyfoamCost")
            Me.columnTotalCost = MyBase.Columns("TotalCost")
            Me.columnPrintBundleLabel = MyBase.Columns("PrintBundleLabel")
            Me.columnQtyPerBundle = MyBase.Columns("QtyPerBundle")
            Me.columnDeptName = MyBase.Columns("DeptName")
            Me.columnGlue = MyBase.Columns("Glue")
            Me.columnShipReportName = MyBase.Columns("ShipReportName")
            Me.columnNonInventory = MyBase.Columns("NonInventory")
            Me.columnEditedDate = MyBase.Columns("EditedDate")
            Me.columnEditedBy = MyBase.Columns("EditedBy")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStyleID = New Global.System.Data.DataColumn("StyleID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleID)
            Me.columnStyleName = New Global.System.Data.DataColumn("StyleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleName)
            Me.columnStyleDescription = New Global.System.Data.DataColumn("StyleDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleDescription)
            Me.columnStyleCustoemrPartNumber = New Global.System.Data.DataColumn("StyleCustoemrPartNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleCustoemrPartNumber)
            Me.columnStyleCost = New Global.System.Data.DataColumn("StyleCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleCost)
            Me.columnStylePRice = New Global.System.Data.DataColumn("StylePRice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStylePRice)
            Me.columnOrderPrintStyle = New Global.System.Data.DataColumn("OrderPrintStyle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderPrintStyle)
            Me.columnStyleNonInventory = New Global.System.Data.DataColumn("StyleNonInventory", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleNonInventory)
            Me.columnStyleEnteredBy = New Global.System.Data.DataColumn("StyleEnteredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleEnteredBy)
            Me.columnStyleEnteredDate = New Global.System.Data.DataColumn("StyleEnteredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleEnteredDate)
            Me.columnInActive = New Global.System.Data.DataColumn("InActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInActive)
            Me.columnSIID = New Global.System.Data.DataColumn("SIID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIID)
            Me.columnSIItem = New Global.System.Data.DataColumn("SIItem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIItem)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnDescription1 = New Global.System.Data.DataColumn("Description1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription1)
            Me.columnDescription2 = New Global.System.Data.DataColumn("Description2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription2)
            Me.columnDescription3 = New Global.System.Data.DataColumn("Description3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription3)
            Me.columnCutStyle = New Global.System.Data.DataColumn("CutStyle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCutStyle)
            Me.columnCustomerPartNumber = New Global.System.Data.DataColumn("CustomerPartNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerPartNumber)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnFiber1Name = New Global.System.Data.DataColumn("Fiber1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1Name)
            Me.columnFiber1BF = New Global.System.Data.DataColumn("Fiber1BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1BF)
            Me.columnFiber1Cost = New Global.System.Data.DataColumn("Fiber1Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1Cost)
            Me.columnFiber2Name = New Global.System.Data.DataColumn("Fiber2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2Name)
            Me.columnFiber2BF = New Global.System.Data.DataColumn("Fiber2BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2BF)
            Me.columnFiber2Cost = New Global.System.Data.DataColumn("Fiber2Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2Cost)
            Me.columnPolyName = New Global.System.Data.DataColumn("PolyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyName)
            Me.columnPolyfoamBF = New Global.System.Data.DataColumn("PolyfoamBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyfoamBF)
            Me.columnPolyfoamCost = New Global.System.Data.DataColumn("PolyfoamCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyfoamCost)
            Me.columnTotalCost = New Global.System.Data.DataColumn("TotalCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCost)
            Me.columnPrintBundleLabel = New Global.System.Data.DataColumn("PrintBundleLabel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintBundleLabel)
            Me.columnQtyPerBundle = New Global.System.Data.DataColumn("QtyPerBundle", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyPerBundle)
            Me.columnDeptName = New Global.System.Data.DataColumn("DeptName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptName)
            Me.columnGlue = New Global.System.Data.DataColumn("Glue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlue)
            Me.columnShipReportName = New Global.System.Data.DataColumn("ShipReportName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipReportName)
            Me.columnNonInventory = New Global.System.Data.DataColumn("NonInventory", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonInventory)
            Me.columnEditedDate = New Global.System.Data.DataColumn("EditedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditedDate)
            Me.columnEditedBy = New Global.System.Data.DataColumn("EditedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditedBy)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnStyleID.ReadOnly = true
            Me.columnStyleName.ReadOnly = true
            Me.columnStyleName.MaxLength = 50
            Me.columnStyleDescription.ReadOnly = true
            Me.columnStyleDescription.MaxLength = 50
            Me.columnStyleCustoemrPartNumber.ReadOnly = true
            Me.columnStyleCustoemrPartNumber.MaxLength = 50
            Me.columnStyleCost.ReadOnly = true
            Me.columnStylePRice.ReadOnly = true
            Me.columnOrderPrintStyle.ReadOnly = true
            Me.columnOrderPrintStyle.MaxLength = 50
            Me.columnStyleNonInventory.ReadOnly = true
            Me.columnStyleEnteredBy.ReadOnly = true
            Me.columnStyleEnteredBy.MaxLength = 50
            Me.columnStyleEnteredDate.ReadOnly = true
            Me.columnInActive.ReadOnly = true
            Me.columnSIID.ReadOnly = true
            Me.columnSIItem.ReadOnly = true
            Me.columnName.ReadOnly = true
            Me.columnName.MaxLength = 250
            Me.columnQty.ReadOnly = true
            Me.columnDescription1.ReadOnly = true
            Me.columnDescription1.MaxLength = 250
            Me.columnDescription2.ReadOnly = true
            Me.columnDescription2.MaxLength = 250
            Me.columnDescription3.ReadOnly = true
            Me.columnDescription3.MaxLength = 250
            Me.columnCutStyle.ReadOnly = true
            Me.columnCutStyle.MaxLength = 250
            Me.columnCustomerPartNumber.ReadOnly = true
            Me.columnCustomerPartNumber.MaxLength = 250
            Me.columnPrice.ReadOnly = true
            Me.columnFiber1Name.ReadOnly = true
            Me.columnFiber1Name.MaxLength = 50
            Me.columnFiber1BF.ReadOnly = true
            Me.columnFiber1Cost.ReadOnly = true
            Me.columnFiber2Name.ReadOnly = true
            Me.columnFiber2Name.MaxLength = 50
            Me.columnFiber2BF.ReadOnly = true
            Me.columnFiber2Cost.ReadOnly = true
            Me.columnPolyName.ReadOnly = true
            Me.columnPolyName.MaxLength = 50
            Me.columnPolyfoamBF.ReadOnly = true
            Me.columnPolyfoamCost.ReadOnly = true
            Me.columnTotalCost.ReadOnly = true
            Me.columnPrintBundleLabel.ReadOnly = true
            Me.columnQtyPerBundle.ReadOnly = true
            Me.columnDeptName.ReadOnly = true
            Me.columnDeptName.MaxLength = 250
            Me.columnGlue.ReadOnly = true
            Me.columnShipReportName.ReadOnly = true
            Me.columnShipReportName.MaxLength = 250
            Me.columnNonInventory.ReadOnly = true
            Me.columnEditedDate.ReadOnly = true
            Me.columnEditedBy.ReadOnly = true
            Me.columnEditedBy.MaxLength = 50
            Me.columnID.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStyleLogRow() As StyleLogRow
            Return CType(Me.NewRow,StyleLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StyleLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StyleLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StyleLogRowChanged(Me, New StyleLogRowChangeEvent(CType(e.Row,StyleLogRow), e.Action))
        End Sub
        
    End Class
    
End Class
