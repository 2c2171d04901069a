'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StyleEntryDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class StyleEntryDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableStyle As StyleDataTable

    Private tableStyleItems As StyleItemsDataTable

    Private relationFK_Style_StyleItems As Global.System.Data.DataRelation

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
            If (Not (ds.Tables("Style")) Is Nothing) Then
                MyBase.Tables.Add(New StyleDataTable(ds.Tables("Style")))
            End If
            If (Not (ds.Tables("StyleItems")) Is Nothing) Then
                MyBase.Tables.Add(New StyleItemsDataTable(ds.Tables("StyleItems")))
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
    Public ReadOnly Property Style() As StyleDataTable
        Get
            Return Me.tableStyle
        End Get
    End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.ComponentModel.Browsable(false),  _
 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StyleItems() As StyleItemsDataTable
        Get
            Return Me.tableStyleItems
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
        Dim cln As StyleEntryDataSet = CType(MyBase.Clone,StyleEntryDataSet)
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
            If (Not (ds.Tables("Style")) Is Nothing) Then
                MyBase.Tables.Add(New StyleDataTable(ds.Tables("Style")))
            End If
            If (Not (ds.Tables("StyleItems")) Is Nothing) Then
                MyBase.Tables.Add(New StyleItemsDataTable(ds.Tables("StyleItems")))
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
        Me.tableStyle = CType(MyBase.Tables("Style"),StyleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStyle) Is Nothing) Then
                Me.tableStyle.InitVars
            End If
        End If
        Me.tableStyleItems = CType(MyBase.Tables("StyleItems"),StyleItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStyleItems) Is Nothing) Then
                Me.tableStyleItems.InitVars
            End If
        End If
        Me.relationFK_Style_StyleItems = Me.Relations("FK_Style_StyleItems")
    End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "StyleEntryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StyleEntryDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStyle = New StyleDataTable()
        MyBase.Tables.Add(Me.tableStyle)
        Me.tableStyleItems = New StyleItemsDataTable()
        MyBase.Tables.Add(Me.tableStyleItems)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Style_StyleItems", New Global.System.Data.DataColumn() {Me.tableStyle.IDColumn}, New Global.System.Data.DataColumn() {Me.tableStyleItems.StyleIDColumn})
        Me.tableStyleItems.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Style_StyleItems = New Global.System.Data.DataRelation("FK_Style_StyleItems", New Global.System.Data.DataColumn() {Me.tableStyle.IDColumn}, New Global.System.Data.DataColumn() {Me.tableStyleItems.StyleIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Style_StyleItems)
    End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStyle() As Boolean
        Return false
    End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStyleItems() As Boolean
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
        Dim ds As StyleEntryDataSet = New StyleEntryDataSet()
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

    Public Delegate Sub StyleRowChangeEventHandler(ByVal sender As Object, ByVal e As StyleRowChangeEvent)

    Public Delegate Sub StyleItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As StyleItemsRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StyleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn

        Private columnCustomerPartNumber As Global.System.Data.DataColumn

        Private columnCustomerID As Global.System.Data.DataColumn

        Private columnCost As Global.System.Data.DataColumn

        Private columnPrice As Global.System.Data.DataColumn

        Private columnOrderPrintStyle As Global.System.Data.DataColumn

        Private columnNonInventory As Global.System.Data.DataColumn

        Private columnEnteredBy As Global.System.Data.DataColumn

        Private columnEnteredDate As Global.System.Data.DataColumn

        Private columnInActive As Global.System.Data.DataColumn

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Style"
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerPartNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerPartNumber
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderPrintStyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderPrintStyle
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NonInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonInventory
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
        Public ReadOnly Property InActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInActive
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StyleRow
            Get
                Return CType(Me.Rows(index),StyleRow)
            End Get
        End Property

        Public Event StyleRowChanging As StyleRowChangeEventHandler

        Public Event StyleRowChanged As StyleRowChangeEventHandler

        Public Event StyleRowDeleting As StyleRowChangeEventHandler

        Public Event StyleRowDeleted As StyleRowChangeEventHandler

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStyleRow(ByVal row As StyleRow)
            Me.Rows.Add(row)
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStyleRow( _
                    ByVal Name As String,  _
                    ByVal Description As String,  _
                    ByVal CustomerPartNumber As String,  _
                    ByVal CustomerID As Long,  _
                    ByVal Cost As Double,  _
                    ByVal Price As Double,  _
                    ByVal OrderPrintStyle As String,  _
                    ByVal NonInventory As Boolean,  _
                    ByVal EnteredBy As String,  _
                    ByVal EnteredDate As Date,  _
                    ByVal InActive As Boolean) As StyleRow
            Dim rowStyleRow As StyleRow = CType(Me.NewRow,StyleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Description, CustomerPartNumber, CustomerID, Cost, Price, OrderPrintStyle, NonInventory, EnteredBy, EnteredDate, InActive}
            rowStyleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStyleRow)
            Return rowStyleRow
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As StyleRow
            Return CType(Me.Rows.Find(New Object() {ID}),StyleRow)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StyleDataTable = CType(MyBase.Clone,StyleDataTable)
            cln.InitVars
            Return cln
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StyleDataTable()
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCustomerPartNumber = MyBase.Columns("CustomerPartNumber")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnOrderPrintStyle = MyBase.Columns("OrderPrintStyle")
            Me.columnNonInventory = MyBase.Columns("NonInventory")
            Me.columnEnteredBy = MyBase.Columns("EnteredBy")
            Me.columnEnteredDate = MyBase.Columns("EnteredDate")
            Me.columnInActive = MyBase.Columns("InActive")
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnCustomerPartNumber = New Global.System.Data.DataColumn("CustomerPartNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerPartNumber)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnOrderPrintStyle = New Global.System.Data.DataColumn("OrderPrintStyle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderPrintStyle)
            Me.columnNonInventory = New Global.System.Data.DataColumn("NonInventory", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonInventory)
            Me.columnEnteredBy = New Global.System.Data.DataColumn("EnteredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredBy)
            Me.columnEnteredDate = New Global.System.Data.DataColumn("EnteredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredDate)
            Me.columnInActive = New Global.System.Data.DataColumn("InActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInActive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnDescription.MaxLength = 50
            Me.columnCustomerPartNumber.MaxLength = 50
            Me.columnCustomerID.AllowDBNull = false
            Me.columnCost.AllowDBNull = false
            Me.columnCost.DefaultValue = CType(0,Double)
            Me.columnPrice.AllowDBNull = false
            Me.columnPrice.DefaultValue = CType(0,Double)
            Me.columnOrderPrintStyle.AllowDBNull = false
            Me.columnOrderPrintStyle.MaxLength = 50
            Me.columnNonInventory.AllowDBNull = false
            Me.columnNonInventory.DefaultValue = CType(True,Boolean)
            Me.columnEnteredBy.AllowDBNull = false
            Me.columnEnteredBy.MaxLength = 50
            Me.columnEnteredDate.AllowDBNull = false
            Me.columnInActive.AllowDBNull = false
            Me.columnInActive.DefaultValue = CType(false,Boolean)
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStyleRow() As StyleRow
            Return CType(Me.NewRow,StyleRow)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StyleRow(builder)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StyleRow)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StyleRowChanged(Me, New StyleRowChangeEvent(CType(e.Row,StyleRow), e.Action))
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StyleRowChanging(Me, New StyleRowChangeEvent(CType(e.Row,StyleRow), e.Action))
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StyleRowDeleted(Me, New StyleRowChangeEvent(CType(e.Row,StyleRow), e.Action))
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StyleRowDeleting(Me, New StyleRowChangeEvent(CType(e.Row,StyleRow), e.Action))
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStyleRow(ByVal row As StyleRow)
            Me.Rows.Remove(row)
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StyleEntryDataSet = New StyleEntryDataSet()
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
            attribute2.FixedValue = "StyleDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StyleItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID As Global.System.Data.DataColumn

        Private columnStyleID As Global.System.Data.DataColumn

        Private columnStyleItem As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnDescription1 As Global.System.Data.DataColumn

        Private columnDescription2 As Global.System.Data.DataColumn

        Private columnDescription3 As Global.System.Data.DataColumn

        Private columnCutStyle As Global.System.Data.DataColumn

        Private columnCustomerPartNumber As Global.System.Data.DataColumn

        Private columnPrice As Global.System.Data.DataColumn

        Private columnFiber1ID As Global.System.Data.DataColumn

        Private columnFiber1BF As Global.System.Data.DataColumn

        Private columnFiber1Cost As Global.System.Data.DataColumn

        Private columnFiber2ID As Global.System.Data.DataColumn

        Private columnFiber2BF As Global.System.Data.DataColumn

        Private columnFiber2Cost As Global.System.Data.DataColumn

        Private columnPolyfoamID As Global.System.Data.DataColumn

        Private columnPolyfoamBF As Global.System.Data.DataColumn

        Private columnPolyfoamCost As Global.System.Data.DataColumn

        Private columnPrintBundleLabel As Global.System.Data.DataColumn

        Private columnQtyPerBundle As Global.System.Data.DataColumn

        Private columnDepartmentID As Global.System.Data.DataColumn

        Private columnGlue As Global.System.Data.DataColumn

        Private columnShippingReportID As Global.System.Data.DataColumn

        Private columnPlantID As Global.System.Data.DataColumn

        Private columnNonInventory As Global.System.Data.DataColumn

        Private columnEnteredBy As Global.System.Data.DataColumn

        Private columnEnteredDate As Global.System.Data.DataColumn

        Private columnQty As Global.System.Data.DataColumn

        Private columnTotalCost As Global.System.Data.DataColumn

        Private columnCoilCushion As Global.System.Data.DataColumn

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StyleItems"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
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
        Public ReadOnly Property Fiber1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiber1ID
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
        Public ReadOnly Property PlantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlantID
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NonInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonInventory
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
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCost
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoilCushionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoilCushion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StyleItemsRow
            Get
                Return CType(Me.Rows(index),StyleItemsRow)
            End Get
        End Property

        Public Event StyleItemsRowChanging As StyleItemsRowChangeEventHandler

        Public Event StyleItemsRowChanged As StyleItemsRowChangeEventHandler

        Public Event StyleItemsRowDeleting As StyleItemsRowChangeEventHandler

        Public Event StyleItemsRowDeleted As StyleItemsRowChangeEventHandler

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddStyleItemsRow(ByVal row As StyleItemsRow)
            Me.Rows.Add(row)
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddStyleItemsRow( _
                    ByVal parentStyleRowByFK_Style_StyleItems As StyleRow,  _
                    ByVal StyleItem As Long,  _
                    ByVal Name As String,  _
                    ByVal Description1 As String,  _
                    ByVal Description2 As String,  _
                    ByVal Description3 As String,  _
                    ByVal CutStyle As String,  _
                    ByVal CustomerPartNumber As String,  _
                    ByVal Price As Single,  _
                    ByVal Fiber1ID As Long,  _
                    ByVal Fiber1BF As Double,  _
                    ByVal Fiber1Cost As Double,  _
                    ByVal Fiber2ID As Long,  _
                    ByVal Fiber2BF As Double,  _
                    ByVal Fiber2Cost As Double,  _
                    ByVal PolyfoamID As Long,  _
                    ByVal PolyfoamBF As Double,  _
                    ByVal PolyfoamCost As Double,  _
                    ByVal PrintBundleLabel As Boolean,  _
                    ByVal QtyPerBundle As Long,  _
                    ByVal DepartmentID As Long,  _
                    ByVal Glue As Boolean,  _
                    ByVal ShippingReportID As Long,  _
                    ByVal PlantID As Long,  _
                    ByVal NonInventory As Boolean,  _
                    ByVal EnteredBy As String,  _
                    ByVal EnteredDate As Date,  _
                    ByVal Qty As Long,  _
                    ByVal TotalCost As Single,  _
                    ByVal CoilCushion As Boolean) As StyleItemsRow
            Dim rowStyleItemsRow As StyleItemsRow = CType(Me.NewRow,StyleItemsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, StyleItem, Name, Description1, Description2, Description3, CutStyle, CustomerPartNumber, Price, Fiber1ID, Fiber1BF, Fiber1Cost, Fiber2ID, Fiber2BF, Fiber2Cost, PolyfoamID, PolyfoamBF, PolyfoamCost, PrintBundleLabel, QtyPerBundle, DepartmentID, Glue, ShippingReportID, PlantID, NonInventory, EnteredBy, EnteredDate, Qty, TotalCost, CoilCushion}
            If (Not (parentStyleRowByFK_Style_StyleItems) Is Nothing) Then
                columnValuesArray(1) = parentStyleRowByFK_Style_StyleItems(0)
            End If
            rowStyleItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStyleItemsRow)
            Return rowStyleItemsRow
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As StyleItemsRow
            Return CType(Me.Rows.Find(New Object() {ID}),StyleItemsRow)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StyleItemsDataTable = CType(MyBase.Clone,StyleItemsDataTable)
            cln.InitVars
            Return cln
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StyleItemsDataTable()
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnStyleID = MyBase.Columns("StyleID")
            Me.columnStyleItem = MyBase.Columns("StyleItem")
            Me.columnName = MyBase.Columns("Name")
            Me.columnDescription1 = MyBase.Columns("Description1")
            Me.columnDescription2 = MyBase.Columns("Description2")
            Me.columnDescription3 = MyBase.Columns("Description3")
            Me.columnCutStyle = MyBase.Columns("CutStyle")
            Me.columnCustomerPartNumber = MyBase.Columns("CustomerPartNumber")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnFiber1ID = MyBase.Columns("Fiber1ID")
            Me.columnFiber1BF = MyBase.Columns("Fiber1BF")
            Me.columnFiber1Cost = MyBase.Columns("Fiber1Cost")
            Me.columnFiber2ID = MyBase.Columns("Fiber2ID")
            Me.columnFiber2BF = MyBase.Columns("Fiber2BF")
            Me.columnFiber2Cost = MyBase.Columns("Fiber2Cost")
            Me.columnPolyfoamID = MyBase.Columns("PolyfoamID")
            Me.columnPolyfoamBF = MyBase.Columns("PolyfoamBF")
            Me.columnPolyfoamCost = MyBase.Columns("PolyfoamCost")
            Me.columnPrintBundleLabel = MyBase.Columns("PrintBundleLabel")
            Me.columnQtyPerBundle = MyBase.Columns("QtyPerBundle")
            Me.columnDepartmentID = MyBase.Columns("DepartmentID")
            Me.columnGlue = MyBase.Columns("Glue")
            Me.columnShippingReportID = MyBase.Columns("ShippingReportID")
            Me.columnPlantID = MyBase.Columns("PlantID")
            Me.columnNonInventory = MyBase.Columns("NonInventory")
            Me.columnEnteredBy = MyBase.Columns("EnteredBy")
            Me.columnEnteredDate = MyBase.Columns("EnteredDate")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnTotalCost = MyBase.Columns("TotalCost")
            Me.columnCoilCushion = MyBase.Columns("CoilCushion")
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnStyleID = New Global.System.Data.DataColumn("StyleID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleID)
            Me.columnStyleItem = New Global.System.Data.DataColumn("StyleItem", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleItem)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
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
            Me.columnFiber1ID = New Global.System.Data.DataColumn("Fiber1ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1ID)
            Me.columnFiber1BF = New Global.System.Data.DataColumn("Fiber1BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1BF)
            Me.columnFiber1Cost = New Global.System.Data.DataColumn("Fiber1Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber1Cost)
            Me.columnFiber2ID = New Global.System.Data.DataColumn("Fiber2ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2ID)
            Me.columnFiber2BF = New Global.System.Data.DataColumn("Fiber2BF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2BF)
            Me.columnFiber2Cost = New Global.System.Data.DataColumn("Fiber2Cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiber2Cost)
            Me.columnPolyfoamID = New Global.System.Data.DataColumn("PolyfoamID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyfoamID)
            Me.columnPolyfoamBF = New Global.System.Data.DataColumn("PolyfoamBF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyfoamBF)
            Me.columnPolyfoamCost = New Global.System.Data.DataColumn("PolyfoamCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolyfoamCost)
            Me.columnPrintBundleLabel = New Global.System.Data.DataColumn("PrintBundleLabel", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintBundleLabel)
            Me.columnQtyPerBundle = New Global.System.Data.DataColumn("QtyPerBundle", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyPerBundle)
            Me.columnDepartmentID = New Global.System.Data.DataColumn("DepartmentID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmentID)
            Me.columnGlue = New Global.System.Data.DataColumn("Glue", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlue)
            Me.columnShippingReportID = New Global.System.Data.DataColumn("ShippingReportID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingReportID)
            Me.columnPlantID = New Global.System.Data.DataColumn("PlantID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantID)
            Me.columnNonInventory = New Global.System.Data.DataColumn("NonInventory", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonInventory)
            Me.columnEnteredBy = New Global.System.Data.DataColumn("EnteredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredBy)
            Me.columnEnteredDate = New Global.System.Data.DataColumn("EnteredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredDate)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnTotalCost = New Global.System.Data.DataColumn("TotalCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCost)
            Me.columnCoilCushion = New Global.System.Data.DataColumn("CoilCushion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoilCushion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnStyleID.AllowDBNull = false
            Me.columnStyleItem.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 250
            Me.columnDescription1.AllowDBNull = false
            Me.columnDescription1.MaxLength = 250
            Me.columnDescription2.MaxLength = 250
            Me.columnDescription3.MaxLength = 250
            Me.columnCutStyle.MaxLength = 250
            Me.columnCustomerPartNumber.MaxLength = 250
            Me.columnPrice.AllowDBNull = false
            Me.columnPrice.DefaultValue = CType(0,Single)
            Me.columnFiber1BF.DefaultValue = CType(0,Double)
            Me.columnFiber1Cost.DefaultValue = CType(0,Double)
            Me.columnFiber2BF.DefaultValue = CType(0,Double)
            Me.columnFiber2Cost.DefaultValue = CType(0,Double)
            Me.columnPolyfoamBF.DefaultValue = CType(0,Double)
            Me.columnPolyfoamCost.DefaultValue = CType(0,Double)
            Me.columnPrintBundleLabel.AllowDBNull = false
            Me.columnPrintBundleLabel.DefaultValue = CType(false,Boolean)
            Me.columnQtyPerBundle.AllowDBNull = false
            Me.columnQtyPerBundle.DefaultValue = CType(0,Long)
            Me.columnDepartmentID.AllowDBNull = false
            Me.columnGlue.AllowDBNull = false
            Me.columnGlue.DefaultValue = CType(false,Boolean)
            Me.columnShippingReportID.AllowDBNull = false
            Me.columnPlantID.AllowDBNull = false
            Me.columnNonInventory.AllowDBNull = false
            Me.columnNonInventory.DefaultValue = CType(True,Boolean)
            Me.columnEnteredBy.AllowDBNull = false
            Me.columnEnteredBy.MaxLength = 50
            Me.columnEnteredDate.AllowDBNull = false
            Me.columnQty.AllowDBNull = false
            Me.columnQty.DefaultValue = CType(1,Long)
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewStyleItemsRow() As StyleItemsRow
            Return CType(Me.NewRow,StyleItemsRow)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StyleItemsRow(builder)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StyleItemsRow)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StyleItemsRowChanged(Me, New StyleItemsRowChangeEvent(CType(e.Row,StyleItemsRow), e.Action))
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StyleItemsRowChanging(Me, New StyleItemsRowChangeEvent(CType(e.Row,StyleItemsRow), e.Action))
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StyleItemsRowDeleted(Me, New StyleItemsRowChangeEvent(CType(e.Row,StyleItemsRow), e.Action))
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StyleItemsRowDeleting(Me, New StyleItemsRowChangeEvent(CType(e.Row,StyleItemsRow), e.Action))
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveStyleItemsRow(ByVal row As StyleItemsRow)
            Me.Rows.Remove(row)
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StyleEntryDataSet = New StyleEntryDataSet()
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
            attribute2.FixedValue = "StyleItemsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StyleRow
        Inherits Global.System.Data.DataRow

        Private tableStyle As StyleDataTable

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStyle = CType(Me.Table,StyleDataTable)
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableStyle.IDColumn),Long)
            End Get
            Set
                Me(Me.tableStyle.IDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableStyle.NameColumn),String)
            End Get
            Set
                Me(Me.tableStyle.NameColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyle.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Style' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyle.DescriptionColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyle.CustomerPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerPartNumber' in table 'Style' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyle.CustomerPartNumberColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As Long
            Get
                Return CType(Me(Me.tableStyle.CustomerIDColumn),Long)
            End Get
            Set
                Me(Me.tableStyle.CustomerIDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As Double
            Get
                Return CType(Me(Me.tableStyle.CostColumn),Double)
            End Get
            Set
                Me(Me.tableStyle.CostColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Double
            Get
                Return CType(Me(Me.tableStyle.PriceColumn),Double)
            End Get
            Set
                Me(Me.tableStyle.PriceColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderPrintStyle() As String
            Get
                Return CType(Me(Me.tableStyle.OrderPrintStyleColumn),String)
            End Get
            Set
                Me(Me.tableStyle.OrderPrintStyleColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NonInventory() As Boolean
            Get
                Return CType(Me(Me.tableStyle.NonInventoryColumn),Boolean)
            End Get
            Set
                Me(Me.tableStyle.NonInventoryColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredBy() As String
            Get
                Return CType(Me(Me.tableStyle.EnteredByColumn),String)
            End Get
            Set
                Me(Me.tableStyle.EnteredByColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredDate() As Date
            Get
                Return CType(Me(Me.tableStyle.EnteredDateColumn),Date)
            End Get
            Set
                Me(Me.tableStyle.EnteredDateColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InActive() As Boolean
            Get
                Return CType(Me(Me.tableStyle.InActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableStyle.InActiveColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableStyle.DescriptionColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableStyle.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableStyle.CustomerPartNumberColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerPartNumberNull()
            Me(Me.tableStyle.CustomerPartNumberColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetStyleItemsRows() As StyleItemsRow()
            If (Me.Table.ChildRelations("FK_Style_StyleItems") Is Nothing) Then
                Return New StyleItemsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Style_StyleItems")),StyleItemsRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StyleItemsRow
        Inherits Global.System.Data.DataRow

        Private tableStyleItems As StyleItemsDataTable

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStyleItems = CType(Me.Table,StyleItemsDataTable)
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableStyleItems.IDColumn),Long)
            End Get
            Set
                Me(Me.tableStyleItems.IDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleID() As Long
            Get
                Return CType(Me(Me.tableStyleItems.StyleIDColumn),Long)
            End Get
            Set
                Me(Me.tableStyleItems.StyleIDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItem() As Long
            Get
                Return CType(Me(Me.tableStyleItems.StyleItemColumn),Long)
            End Get
            Set
                Me(Me.tableStyleItems.StyleItemColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableStyleItems.NameColumn),String)
            End Get
            Set
                Me(Me.tableStyleItems.NameColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description1() As String
            Get
                Return CType(Me(Me.tableStyleItems.Description1Column),String)
            End Get
            Set
                Me(Me.tableStyleItems.Description1Column) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description2() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.Description2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.Description2Column) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description3() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.Description3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.Description3Column) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CutStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.CutStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutStyle' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.CutStyleColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.CustomerPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerPartNumber' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.CustomerPartNumberColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Single
            Get
                Return CType(Me(Me.tableStyleItems.PriceColumn),Single)
            End Get
            Set
                Me(Me.tableStyleItems.PriceColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.Fiber1IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1ID' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.Fiber1IDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.Fiber1BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1BF' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.Fiber1BFColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.Fiber1CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1Cost' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.Fiber1CostColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.Fiber2IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2ID' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.Fiber2IDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.Fiber2BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2BF' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.Fiber2BFColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.Fiber2CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2Cost' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.Fiber2CostColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.PolyfoamIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamID' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.PolyfoamIDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.PolyfoamBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamBF' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.PolyfoamBFColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.PolyfoamCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamCost' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.PolyfoamCostColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintBundleLabel() As Boolean
            Get
                Return CType(Me(Me.tableStyleItems.PrintBundleLabelColumn),Boolean)
            End Get
            Set
                Me(Me.tableStyleItems.PrintBundleLabelColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyPerBundle() As Long
            Get
                Return CType(Me(Me.tableStyleItems.QtyPerBundleColumn),Long)
            End Get
            Set
                Me(Me.tableStyleItems.QtyPerBundleColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentID() As Long
            Get
                Return CType(Me(Me.tableStyleItems.DepartmentIDColumn),Long)
            End Get
            Set
                Me(Me.tableStyleItems.DepartmentIDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glue() As Boolean
            Get
                Return CType(Me(Me.tableStyleItems.GlueColumn),Boolean)
            End Get
            Set
                Me(Me.tableStyleItems.GlueColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippingReportID() As Long
            Get
                Return CType(Me(Me.tableStyleItems.ShippingReportIDColumn),Long)
            End Get
            Set
                Me(Me.tableStyleItems.ShippingReportIDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlantID() As Long
            Get
                Return CType(Me(Me.tableStyleItems.PlantIDColumn),Long)
            End Get
            Set
                Me(Me.tableStyleItems.PlantIDColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NonInventory() As Boolean
            Get
                Return CType(Me(Me.tableStyleItems.NonInventoryColumn),Boolean)
            End Get
            Set
                Me(Me.tableStyleItems.NonInventoryColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredBy() As String
            Get
                Return CType(Me(Me.tableStyleItems.EnteredByColumn),String)
            End Get
            Set
                Me(Me.tableStyleItems.EnteredByColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredDate() As Date
            Get
                Return CType(Me(Me.tableStyleItems.EnteredDateColumn),Date)
            End Get
            Set
                Me(Me.tableStyleItems.EnteredDateColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Long
            Get
                Return CType(Me(Me.tableStyleItems.QtyColumn),Long)
            End Get
            Set
                Me(Me.tableStyleItems.QtyColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCost() As Single
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.TotalCostColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCost' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.TotalCostColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoilCushion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleItems.CoilCushionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoilCushion' in table 'StyleItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleItems.CoilCushionColumn) = value
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleRow() As StyleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Style_StyleItems")),StyleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Style_StyleItems"))
            End Set
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription2Null() As Boolean
            Return Me.IsNull(Me.tableStyleItems.Description2Column)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription2Null()
            Me(Me.tableStyleItems.Description2Column) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription3Null() As Boolean
            Return Me.IsNull(Me.tableStyleItems.Description3Column)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription3Null()
            Me(Me.tableStyleItems.Description3Column) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCutStyleNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.CutStyleColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCutStyleNull()
            Me(Me.tableStyleItems.CutStyleColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.CustomerPartNumberColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerPartNumberNull()
            Me(Me.tableStyleItems.CustomerPartNumberColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1IDNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.Fiber1IDColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1IDNull()
            Me(Me.tableStyleItems.Fiber1IDColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1BFNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.Fiber1BFColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1BFNull()
            Me(Me.tableStyleItems.Fiber1BFColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1CostNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.Fiber1CostColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1CostNull()
            Me(Me.tableStyleItems.Fiber1CostColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2IDNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.Fiber2IDColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2IDNull()
            Me(Me.tableStyleItems.Fiber2IDColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2BFNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.Fiber2BFColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2BFNull()
            Me(Me.tableStyleItems.Fiber2BFColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2CostNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.Fiber2CostColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2CostNull()
            Me(Me.tableStyleItems.Fiber2CostColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.PolyfoamIDColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamIDNull()
            Me(Me.tableStyleItems.PolyfoamIDColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamBFNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.PolyfoamBFColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamBFNull()
            Me(Me.tableStyleItems.PolyfoamBFColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamCostNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.PolyfoamCostColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamCostNull()
            Me(Me.tableStyleItems.PolyfoamCostColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalCostNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.TotalCostColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalCostNull()
            Me(Me.tableStyleItems.TotalCostColumn) = Global.System.Convert.DBNull
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoilCushionNull() As Boolean
            Return Me.IsNull(Me.tableStyleItems.CoilCushionColumn)
        End Function

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoilCushionNull()
            Me(Me.tableStyleItems.CoilCushionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StyleRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As StyleRow

        Private eventAction As Global.System.Data.DataRowAction

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StyleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StyleRow
            Get
                Return Me.eventRow
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StyleItemsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As StyleItemsRow

        Private eventAction As Global.System.Data.DataRowAction

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StyleItemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StyleItemsRow
            Get
                Return Me.eventRow
            End Get
        End Property

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
