Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StyleListingReportDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class StyleListingReportDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableStyleListing As StyleListingDataTable
    
    Private tableStyleLog As StyleLogDataTable
    
    Private tableCustomerStyleHistory As CustomerStyleHistoryDataTable
    
    Private tableCustomerStyleSummaryDataTable As CustomerStyleSummaryDataTableDataTable
    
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
            If (Not (ds.Tables("StyleListing")) Is Nothing) Then
                MyBase.Tables.Add(New StyleListingDataTable(ds.Tables("StyleListing")))
            End If
            If (Not (ds.Tables("StyleLog")) Is Nothing) Then
                MyBase.Tables.Add(New StyleLogDataTable(ds.Tables("StyleLog")))
            End If
            If (Not (ds.Tables("CustomerStyleHistory")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerStyleHistoryDataTable(ds.Tables("CustomerStyleHistory")))
            End If
            If (Not (ds.Tables("CustomerStyleSummaryDataTable")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerStyleSummaryDataTableDataTable(ds.Tables("CustomerStyleSummaryDataTable")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StyleListing() As StyleListingDataTable
        Get
            Return Me.tableStyleListing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StyleLog() As StyleLogDataTable
        Get
            Return Me.tableStyleLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerStyleHistory() As CustomerStyleHistoryDataTable
        Get
            Return Me.tableCustomerStyleHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomerStyleSummaryDataTable() As CustomerStyleSummaryDataTableDataTable
        Get
            Return Me.tableCustomerStyleSummaryDataTable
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
        Dim cln As StyleListingReportDataSet = CType(MyBase.Clone,StyleListingReportDataSet)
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
            If (Not (ds.Tables("StyleListing")) Is Nothing) Then
                MyBase.Tables.Add(New StyleListingDataTable(ds.Tables("StyleListing")))
            End If
            If (Not (ds.Tables("StyleLog")) Is Nothing) Then
                MyBase.Tables.Add(New StyleLogDataTable(ds.Tables("StyleLog")))
            End If
            If (Not (ds.Tables("CustomerStyleHistory")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerStyleHistoryDataTable(ds.Tables("CustomerStyleHistory")))
            End If
            If (Not (ds.Tables("CustomerStyleSummaryDataTable")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerStyleSummaryDataTableDataTable(ds.Tables("CustomerStyleSummaryDataTable")))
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
        Me.tableStyleListing = CType(MyBase.Tables("StyleListing"),StyleListingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStyleListing) Is Nothing) Then
                Me.tableStyleListing.InitVars
            End If
        End If
        Me.tableStyleLog = CType(MyBase.Tables("StyleLog"),StyleLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStyleLog) Is Nothing) Then
                Me.tableStyleLog.InitVars
            End If
        End If
        Me.tableCustomerStyleHistory = CType(MyBase.Tables("CustomerStyleHistory"),CustomerStyleHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerStyleHistory) Is Nothing) Then
                Me.tableCustomerStyleHistory.InitVars
            End If
        End If
        Me.tableCustomerStyleSummaryDataTable = CType(MyBase.Tables("CustomerStyleSummaryDataTable"),CustomerStyleSummaryDataTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerStyleSummaryDataTable) Is Nothing) Then
                Me.tableCustomerStyleSummaryDataTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "StyleListingReportDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StyleListingReportDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStyleListing = New StyleListingDataTable()
        MyBase.Tables.Add(Me.tableStyleListing)
        Me.tableStyleLog = New StyleLogDataTable()
        MyBase.Tables.Add(Me.tableStyleLog)
        Me.tableCustomerStyleHistory = New CustomerStyleHistoryDataTable()
        MyBase.Tables.Add(Me.tableCustomerStyleHistory)
        Me.tableCustomerStyleSummaryDataTable = New CustomerStyleSummaryDataTableDataTable()
        MyBase.Tables.Add(Me.tableCustomerStyleSummaryDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStyleListing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStyleLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerStyleHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomerStyleSummaryDataTable() As Boolean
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
        Dim ds As StyleListingReportDataSet = New StyleListingReportDataSet()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StyleListingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnStyleDesc As Global.System.Data.DataColumn
        
        Private columnStyleCustPartNumber As Global.System.Data.DataColumn
        
        Private columnStyleCost As Global.System.Data.DataColumn
        
        Private columnStylePrice As Global.System.Data.DataColumn
        
        Private columnOrderPrintStyle As Global.System.Data.DataColumn
        
        Private columnEnteredBy As Global.System.Data.DataColumn
        
        Private columnEnteredDate As Global.System.Data.DataColumn
        
        Private columnStyleID As Global.System.Data.DataColumn
        
        Private columnStyleItem As Global.System.Data.DataColumn
        
        Private columnStyleItemName As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StyleListing"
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
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        Public ReadOnly Property StyleItemNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyleItemName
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
        Public ReadOnly Property Fiber2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F2WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Width
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F2LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF2Length
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StyleListingRow
            Get
                Return CType(Me.Rows(index),StyleListingRow)
            End Get
        End Property
        
        Public Event StyleListingRowChanging As StyleListingRowChangeEventHandler
        
        Public Event StyleListingRowChanged As StyleListingRowChangeEventHandler
        
        Public Event StyleListingRowDeleting As StyleListingRowChangeEventHandler
        
        Public Event StyleListingRowDeleted As StyleListingRowChangeEventHandler
        
    End Class
    
End Class
