Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("OrderPrintDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class OrderPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableOrderPrint As OrderPrintDataTable
    
    Private tableFoamFiberTotalDataTable As FoamFiberTotalDataTableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("OrderPrint")) Is Nothing) Then
                MyBase.Tables.Add(New OrderPrintDataTable(ds.Tables("OrderPrint")))
            End If
            If (Not (ds.Tables("FoamFiberTotalDataTable")) Is Nothing) Then
                MyBase.Tables.Add(New FoamFiberTotalDataTableDataTable(ds.Tables("FoamFiberTotalDataTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property OrderPrint() As OrderPrintDataTable
        Get
            Return Me.tableOrderPrint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property FoamFiberTotalDataTable() As FoamFiberTotalDataTableDataTable
        Get
            Return Me.tableFoamFiberTotalDataTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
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
        Dim cln As OrderPrintDataSet = CType(MyBase.Clone,OrderPrintDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("OrderPrint")) Is Nothing) Then
                MyBase.Tables.Add(New OrderPrintDataTable(ds.Tables("OrderPrint")))
            End If
            If (Not (ds.Tables("FoamFiberTotalDataTable")) Is Nothing) Then
                MyBase.Tables.Add(New FoamFiberTotalDataTableDataTable(ds.Tables("FoamFiberTotalDataTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableOrderPrint = CType(MyBase.Tables("OrderPrint"),OrderPrintDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderPrint) Is Nothing) Then
                Me.tableOrderPrint.InitVars
            End If
        End If
        Me.tableFoamFiberTotalDataTable = CType(MyBase.Tables("FoamFiberTotalDataTable"),FoamFiberTotalDataTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoamFiberTotalDataTable) Is Nothing) Then
                Me.tableFoamFiberTotalDataTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "OrderPrintDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/OrderPrintDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOrderPrint = New OrderPrintDataTable()
        MyBase.Tables.Add(Me.tableOrderPrint)
        Me.tableFoamFiberTotalDataTable = New FoamFiberTotalDataTableDataTable()
        MyBase.Tables.Add(Me.tableFoamFiberTotalDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOrderPrint() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFoamFiberTotalDataTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As OrderPrintDataSet = New OrderPrintDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OrderPrintDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOrderID As Global.System.Data.DataColumn
        
        Private columnCustomerPurchaseOrder As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnOrderDate As Global.System.Data.DataColumn
        
        Private columnDeliveryDate As Global.System.Data.DataColumn
        
        Private columnTermsName As Global.System.Data.DataColumn
        
        Private columnDays As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnSubtotal As Global.System.Data.DataColumn
        
        Private columnFreight As Global.System.Data.DataColumn
        
        Private columnMisc As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnOrderMemo As Global.System.Data.DataColumn
        
        Private columnOrderTotalCost As Global.System.Data.DataColumn
        
        Private columnBillTo As Global.System.Data.DataColumn
        
        Private columnBillToAddress1 As Global.System.Data.DataColumn
        
        Private columnBillToAddress2 As Global.System.Data.DataColumn
        
        Private columnBillToCity As Global.System.Data.DataColumn
        
        Private columnBillToState As Global.System.Data.DataColumn
        
        Private columnBillToZip As Global.System.Data.DataColumn
        
        Private columnBillToPhone As Global.System.Data.DataColumn
        
        Private columnBillToFax As Global.System.Data.DataColumn
        
        Private columnShipTo As Global.System.Data.DataColumn
        
        Private columnShipToAddress1 As Global.System.Data.DataColumn
        
        Private columnShipToAddress2 As Global.System.Data.DataColumn
        
        Private columnShipToCity As Global.System.Data.DataColumn
        
        Private columnShipToState As Global.System.Data.DataColumn
        
        Private columnShipToZip As Global.System.Data.DataColumn
        
        Private columnShipToPhone As Global.System.Data.DataColumn
        
        Private columnShipToFax As Global.System.Data.DataColumn
        
        Private columnEnteredBy As Global.System.Data.DataColumn
        
        Private columnEnteredDate As Global.System.Data.DataColumn
        
        Private columnItemNumber As Global.System.Data.DataColumn
        
        Private columnStyleName As Global.System.Data.DataColumn
        
        Private columnLine As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnItemName As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnQtyPerSet As Global.System.Data.DataColumn
        
        Private columnPriceEach As Global.System.Data.DataColumn
        
        Private columnPriceExt As Global.System.Data.DataColumn
        
        Private columnCostEach As Global.System.Data.DataColumn
        
        Private columnCostExt As Global.System.Data.DataColumn
        
        Private columnOrderItemMemo As Global.System.Data.DataColumn
        
        Private columnStyleDesc As Global.System.Data.DataColumn
        
        Private columnStyleCustPartNumber As Global.System.Data.DataColumn
        
        Private columnStyleCost As Global.System.Data.DataColumn
        
        Private columnStylePrice As Global.System.Data.DataColumn
        
        Private columnOrderPrintStyle As Global.System.Data.DataColumn
        
        Private columnStyleID As Global.System.Data.DataColumn
        
        Private columnStyleItem As Global.System.Data.DataColumn
        
        Private columnStyleItemQty As Global.System.Data.DataColumn
        
        Private columnDescription1 As Global.System.Data.DataColumn
        
        Private columnDescription2 As Global.System.Data.DataColumn
        
        Private columnDescription3 As Global.System.Data.DataColumn
        
        Private columnCutStyle As Global.System.Data.DataColumn
        
        Private columnStyleItemCustomerPartNumber As Global.System.Data.DataColumn
        
        Private columnStyleItemPrice As Global.System.Data.DataColumn
        
        Private columnFiber1ID As Global.System.Data.DataColumn
        
        Private columnF1Name As Global.System.Data.DataColumn
        
        Private columnF1Width As Global.System.Data.DataColumn
        
        Private columnF1Length As Global.System.Data.DataColumn
        
        Private columnF1Grade As Global.System.Data.DataColumn
        
        Private columnF1PrintOnFiberOrder As Global.System.Data.DataColumn
        
        Private columnF1CostPerBF As Global.System.Data.DataColumn
        
        Private columnFiber1BF As Global.System.Data.DataColumn
        
        Private columnFiber1Cost As Global.System.Data.DataColumn
        
        Private columnFiber2ID As Global.System.Data.DataColumn
        
        Private columnF2Name As Global.System.Data.DataColumn
        
        Private columnF2Width As Global.System.Data.DataColumn
        
        Private columnF2Length As Global.System.Data.DataColumn
        
        Private columnF2Grade As Global.System.Data.DataColumn
        
        Private columnF2PrintOnFiberOrder As Global.System.Data.DataColumn
        
        Private columnF2CostPerBF As Global.System.Data.DataColumn
        
        Private columnFiber2BF As Global.System.Data.DataColumn
        
        Private columnFiber2Cost As Global.System.Data.DataColumn
        
        Private columnPolyfoamID As Global.System.Data.DataColumn
        
        Private columnFoamName As Global.System.Data.DataColumn
        
        Private columnFoamWidth As Global.System.Data.DataColumn
        
        Private columnFoamLength As Global.System.Data.DataColumn
        
        Private columnFoamGrade As Global.System.Data.DataColumn
        
        Private columnFoamPrintOnFoamORder As Global.System.Data.DataColumn
        
        Private columnFoamCostPerBF As Global.System.Data.DataColumn
        
        Private columnPolyfoamBF As Global.System.Data.DataColumn
        
        Private columnPolyfoamCost As Global.System.Data.DataColumn
        
        Private columnStyleItemTotalCost As Global.System.Data.DataColumn
        
        Private columnPrintBundleLabel As Global.System.Data.DataColumn
        
        Private columnQtyPerBundle As Global.System.Data.DataColumn
        
        Private columnDepartmentID As Global.System.Data.DataColumn
        
        Private columnDepartmentName As Global.System.Data.DataColumn
        
        Private columnGlue As Global.System.Data.DataColumn
        
        Private columnShippingReportID As Global.System.Data.DataColumn
        
        Private columnShippingReportName As Global.System.Data.DataColumn
        
        Private columnPlantID As Global.System.Data.DataColumn
        
        Private columnPlantName As Global.System.Data.DataColumn
        
        Private columnNonInventory As Global.System.Data.DataColumn
        
        Private columnUpcharge As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OrderPrint"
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
        Public ReadOnly Property OrderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerPurchaseOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerPurchaseOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeliveryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TermsNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermsName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FreightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderTotalCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderTotalCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillToAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillToAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillToCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillToStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillToZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillToPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillToFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipToAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipToAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipToCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipToStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipToZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipToPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipToFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnteredByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnteredBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnteredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnteredDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QtyPerSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyPerSet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceEachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceEach
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriceExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostEachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostEach
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderItemMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderItemMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleCustPartNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleCustPartNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StylePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStylePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderPrintStyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderPrintStyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleItemQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleItemQty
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
        Public ReadOnly Property StyleItemCustomerPartNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleItemCustomerPartNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleItemPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleItemPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fiber1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F1WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Width
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F1LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Length
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F1GradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1Grade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F1PrintOnFiberOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1PrintOnFiberOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F1CostPerBFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF1CostPerBF
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event OrderPrintRowChanging As OrderPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event OrderPrintRowChanged As OrderPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event OrderPrintRowDeleting As OrderPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event OrderPrintRowDeleted As OrderPrintRowChangeEventHandler
        
    End Class
    
End Class
