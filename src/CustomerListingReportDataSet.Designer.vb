'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CustomerListingReportDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class CustomerListingReportDataSet
    Inherits Global.System.Data.DataSet

    Private tableCustomerListing As CustomerListingDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            If (Not (ds.Tables("CustomerListing")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerListingDataTable(ds.Tables("CustomerListing")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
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
    Public ReadOnly Property CustomerListing() As CustomerListingDataTable
        Get
            Return Me.tableCustomerListing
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CustomerListingReportDataSet = CType(MyBase.Clone, CustomerListingReportDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CustomerListing")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerListingDataTable(ds.Tables("CustomerListing")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomerListing = CType(MyBase.Tables("CustomerListing"),CustomerListingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomerListing) Is Nothing) Then
                Me.tableCustomerListing.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "CustomerListingReportDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CustomerListingReportDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCustomerListing = New CustomerListingDataTable()
        MyBase.Tables.Add(Me.tableCustomerListing)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCustomerListing() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CustomerListingReportDataSet = New CustomerListingReportDataSet()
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

    Public Delegate Sub CustomerListingRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerListingRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomerListingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnID As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnAddress1 As Global.System.Data.DataColumn

        Private columnAddress2 As Global.System.Data.DataColumn

        Private columnCity As Global.System.Data.DataColumn

        Private columnState As Global.System.Data.DataColumn

        Private columnZip As Global.System.Data.DataColumn

        Private columnPhone As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnExpr1 As Global.System.Data.DataColumn

        Private columnBillTo As Global.System.Data.DataColumn

        Private columnBillToAddress1 As Global.System.Data.DataColumn

        Private columnBillToAddress2 As Global.System.Data.DataColumn

        Private columnBillToCity As Global.System.Data.DataColumn

        Private columnBillToState As Global.System.Data.DataColumn

        Private columnBillToZip As Global.System.Data.DataColumn

        Private columnBillToPhone As Global.System.Data.DataColumn

        Private columnBillToFax As Global.System.Data.DataColumn

        Private columnEnteredBy As Global.System.Data.DataColumn

        Private columnEnteredDate As Global.System.Data.DataColumn

        Private columnInActive As Global.System.Data.DataColumn

        Private columnExpr2 As Global.System.Data.DataColumn

        Private columnShipTo As Global.System.Data.DataColumn

        Private columnShipToAddress1 As Global.System.Data.DataColumn

        Private columnShipToAddress2 As Global.System.Data.DataColumn

        Private columnShipToCity As Global.System.Data.DataColumn

        Private columnShipToState As Global.System.Data.DataColumn

        Private columnShipToZip As Global.System.Data.DataColumn

        Private columnShipToPhone As Global.System.Data.DataColumn

        Private columnShipToFax As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "CustomerListing"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BillToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillTo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BillToAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BillToAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BillToCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BillToStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BillToZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BillToPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToPhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BillToFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillToFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EnteredByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnteredBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EnteredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnteredDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInActive
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShipToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipTo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShipToAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddress1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShipToAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToAddress2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShipToCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShipToStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShipToZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShipToPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToPhone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShipToFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipToFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomerListingRow
            Get
                Return CType(Me.Rows(index),CustomerListingRow)
            End Get
        End Property

        Public Event CustomerListingRowChanging As CustomerListingRowChangeEventHandler

        Public Event CustomerListingRowChanged As CustomerListingRowChangeEventHandler

        Public Event CustomerListingRowDeleting As CustomerListingRowChangeEventHandler

        Public Event CustomerListingRowDeleted As CustomerListingRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddCustomerListingRow(ByVal row As CustomerListingRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddCustomerListingRow(ByVal Name As String, ByVal Address1 As String, ByVal Address2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal Fax As String, ByVal Email As String, ByVal Expr1 As String, ByVal BillTo As String, ByVal BillToAddress1 As String, ByVal BillToAddress2 As String, ByVal BillToCity As String, ByVal BillToState As String, ByVal BillToZip As String, ByVal BillToPhone As String, ByVal BillToFax As String, ByVal EnteredBy As String, ByVal EnteredDate As Date, ByVal InActive As Boolean, ByVal ShipTo As String, ByVal ShipToAddress1 As String, ByVal ShipToAddress2 As String, ByVal ShipToCity As String, ByVal ShipToState As String, ByVal ShipToZip As String, ByVal ShipToPhone As String, ByVal ShipToFax As String) As CustomerListingRow
            Dim rowCustomerListingRow As CustomerListingRow = CType(Me.NewRow,CustomerListingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Address1, Address2, City, State, Zip, Phone, Fax, Email, Expr1, BillTo, BillToAddress1, BillToAddress2, BillToCity, BillToState, BillToZip, BillToPhone, BillToFax, EnteredBy, EnteredDate, InActive, Nothing, ShipTo, ShipToAddress1, ShipToAddress2, ShipToCity, ShipToState, ShipToZip, ShipToPhone, ShipToFax}
            rowCustomerListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomerListingRow)
            Return rowCustomerListingRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomerListingDataTable = CType(MyBase.Clone, CustomerListingDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomerListingDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnBillTo = MyBase.Columns("BillTo")
            Me.columnBillToAddress1 = MyBase.Columns("BillToAddress1")
            Me.columnBillToAddress2 = MyBase.Columns("BillToAddress2")
            Me.columnBillToCity = MyBase.Columns("BillToCity")
            Me.columnBillToState = MyBase.Columns("BillToState")
            Me.columnBillToZip = MyBase.Columns("BillToZip")
            Me.columnBillToPhone = MyBase.Columns("BillToPhone")
            Me.columnBillToFax = MyBase.Columns("BillToFax")
            Me.columnEnteredBy = MyBase.Columns("EnteredBy")
            Me.columnEnteredDate = MyBase.Columns("EnteredDate")
            Me.columnInActive = MyBase.Columns("InActive")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnShipTo = MyBase.Columns("ShipTo")
            Me.columnShipToAddress1 = MyBase.Columns("ShipToAddress1")
            Me.columnShipToAddress2 = MyBase.Columns("ShipToAddress2")
            Me.columnShipToCity = MyBase.Columns("ShipToCity")
            Me.columnShipToState = MyBase.Columns("ShipToState")
            Me.columnShipToZip = MyBase.Columns("ShipToZip")
            Me.columnShipToPhone = MyBase.Columns("ShipToPhone")
            Me.columnShipToFax = MyBase.Columns("ShipToFax")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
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
            Me.columnEnteredBy = New Global.System.Data.DataColumn("EnteredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredBy)
            Me.columnEnteredDate = New Global.System.Data.DataColumn("EnteredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnteredDate)
            Me.columnInActive = New Global.System.Data.DataColumn("InActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInActive)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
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
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnAddress1.MaxLength = 50
            Me.columnAddress2.MaxLength = 50
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnZip.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnExpr1.MaxLength = 50
            Me.columnBillTo.MaxLength = 50
            Me.columnBillToAddress1.MaxLength = 50
            Me.columnBillToAddress2.MaxLength = 50
            Me.columnBillToCity.MaxLength = 50
            Me.columnBillToState.MaxLength = 50
            Me.columnBillToZip.MaxLength = 50
            Me.columnBillToPhone.MaxLength = 50
            Me.columnBillToFax.MaxLength = 50
            Me.columnEnteredBy.AllowDBNull = false
            Me.columnEnteredBy.MaxLength = 50
            Me.columnEnteredDate.AllowDBNull = false
            Me.columnInActive.AllowDBNull = false
            Me.columnExpr2.AutoIncrement = true
            Me.columnExpr2.ReadOnly = true
            Me.columnShipTo.MaxLength = 250
            Me.columnShipToAddress1.MaxLength = 50
            Me.columnShipToAddress2.MaxLength = 50
            Me.columnShipToCity.MaxLength = 50
            Me.columnShipToState.MaxLength = 50
            Me.columnShipToZip.MaxLength = 50
            Me.columnShipToPhone.MaxLength = 50
            Me.columnShipToFax.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewCustomerListingRow() As CustomerListingRow
            Return CType(Me.NewRow,CustomerListingRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomerListingRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomerListingRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CustomerListingRowChanged(Me, New CustomerListingRowChangeEvent(CType(e.Row,CustomerListingRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CustomerListingRowChanging(Me, New CustomerListingRowChangeEvent(CType(e.Row,CustomerListingRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CustomerListingRowDeleted(Me, New CustomerListingRowChangeEvent(CType(e.Row,CustomerListingRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CustomerListingRowDeleting(Me, New CustomerListingRowChangeEvent(CType(e.Row,CustomerListingRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveCustomerListingRow(ByVal row As CustomerListingRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CustomerListingReportDataSet = New CustomerListingReportDataSet()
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
            attribute2.FixedValue = "CustomerListingDataTable"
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
                            Do While ((s1.Position <> s1.Length) _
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
    Public Class CustomerListingRow
        Inherits Global.System.Data.DataRow

        Private tableCustomerListing As CustomerListingDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomerListing = CType(Me.Table,CustomerListingDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableCustomerListing.IDColumn),Long)
            End Get
            Set
                Me(Me.tableCustomerListing.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCustomerListing.NameColumn),String)
            End Get
            Set
                Me(Me.tableCustomerListing.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address1() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.Address1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Address2() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.Address2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property City() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.CityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property State() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.StateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Zip() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ZipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Phone() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.PhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.FaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Email() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.EmailColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expr1() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.Expr1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BillTo() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.BillToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillTo' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.BillToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BillToAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.BillToAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToAddress1' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.BillToAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BillToAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.BillToAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToAddress2' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.BillToAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BillToCity() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.BillToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToCity' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.BillToCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BillToState() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.BillToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToState' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.BillToStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BillToZip() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.BillToZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToZip' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.BillToZipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BillToPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.BillToPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToPhone' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.BillToPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BillToFax() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.BillToFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToFax' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.BillToFaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnteredBy() As String
            Get
                Return CType(Me(Me.tableCustomerListing.EnteredByColumn),String)
            End Get
            Set
                Me(Me.tableCustomerListing.EnteredByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EnteredDate() As Date
            Get
                Return CType(Me(Me.tableCustomerListing.EnteredDateColumn),Date)
            End Get
            Set
                Me(Me.tableCustomerListing.EnteredDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InActive() As Boolean
            Get
                Return CType(Me(Me.tableCustomerListing.InActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableCustomerListing.InActiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expr2() As Long
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.Expr2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.Expr2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipTo() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ShipToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipTo' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ShipToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipToAddress1() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ShipToAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress1' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ShipToAddress1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipToAddress2() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ShipToAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress2' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ShipToAddress2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipToCity() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ShipToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToCity' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ShipToCityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipToState() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ShipToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToState' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ShipToStateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipToZip() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ShipToZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToZip' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ShipToZipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipToPhone() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ShipToPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToPhone' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ShipToPhoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShipToFax() As String
            Get
                Try
                    Return CType(Me(Me.tableCustomerListing.ShipToFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToFax' in table 'CustomerListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerListing.ShipToFaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.Address1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress1Null()
            Me(Me.tableCustomerListing.Address1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.Address2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress2Null()
            Me(Me.tableCustomerListing.Address2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.CityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCityNull()
            Me(Me.tableCustomerListing.CityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.StateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStateNull()
            Me(Me.tableCustomerListing.StateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZipNull()
            Me(Me.tableCustomerListing.ZipColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.PhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhoneNull()
            Me(Me.tableCustomerListing.PhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.FaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFaxNull()
            Me(Me.tableCustomerListing.FaxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.EmailColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEmailNull()
            Me(Me.tableCustomerListing.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.Expr1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr1Null()
            Me(Me.tableCustomerListing.Expr1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillToNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.BillToColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillToNull()
            Me(Me.tableCustomerListing.BillToColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillToAddress1Null() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.BillToAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillToAddress1Null()
            Me(Me.tableCustomerListing.BillToAddress1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillToAddress2Null() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.BillToAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillToAddress2Null()
            Me(Me.tableCustomerListing.BillToAddress2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillToCityNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.BillToCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillToCityNull()
            Me(Me.tableCustomerListing.BillToCityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillToStateNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.BillToStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillToStateNull()
            Me(Me.tableCustomerListing.BillToStateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillToZipNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.BillToZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillToZipNull()
            Me(Me.tableCustomerListing.BillToZipColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillToPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.BillToPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillToPhoneNull()
            Me(Me.tableCustomerListing.BillToPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBillToFaxNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.BillToFaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBillToFaxNull()
            Me(Me.tableCustomerListing.BillToFaxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.Expr2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpr2Null()
            Me(Me.tableCustomerListing.Expr2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShipToNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ShipToColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShipToNull()
            Me(Me.tableCustomerListing.ShipToColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShipToAddress1Null() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ShipToAddress1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShipToAddress1Null()
            Me(Me.tableCustomerListing.ShipToAddress1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShipToAddress2Null() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ShipToAddress2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShipToAddress2Null()
            Me(Me.tableCustomerListing.ShipToAddress2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShipToCityNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ShipToCityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShipToCityNull()
            Me(Me.tableCustomerListing.ShipToCityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShipToStateNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ShipToStateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShipToStateNull()
            Me(Me.tableCustomerListing.ShipToStateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShipToZipNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ShipToZipColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShipToZipNull()
            Me(Me.tableCustomerListing.ShipToZipColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShipToPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ShipToPhoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShipToPhoneNull()
            Me(Me.tableCustomerListing.ShipToPhoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsShipToFaxNull() As Boolean
            Return Me.IsNull(Me.tableCustomerListing.ShipToFaxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetShipToFaxNull()
            Me(Me.tableCustomerListing.ShipToFaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomerListingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CustomerListingRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As CustomerListingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As CustomerListingRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
