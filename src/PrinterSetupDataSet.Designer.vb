Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PrinterSetupDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PrinterSetupDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablePrinterSetup As PrinterSetupDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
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
            If (Not (ds.Tables("PrinterSetup")) Is Nothing) Then
                Me.Tables.Add(New PrinterSetupDataTable(ds.Tables("PrinterSetup")))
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
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrinterSetup() As PrinterSetupDataTable
        Get
            Return Me.tablePrinterSetup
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
        Dim cln As PrinterSetupDataSet = CType(MyBase.Clone,PrinterSetupDataSet)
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
            If (Not (ds.Tables("PrinterSetup")) Is Nothing) Then
                Me.Tables.Add(New PrinterSetupDataTable(ds.Tables("PrinterSetup")))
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
        Me.tablePrinterSetup = CType(Me.Tables("PrinterSetup"),PrinterSetupDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrinterSetup) Is Nothing) Then
                Me.tablePrinterSetup.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PrinterSetupDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PrinterSetupDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePrinterSetup = New PrinterSetupDataTable()
        Me.Tables.Add(Me.tablePrinterSetup)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrinterSetup() As Boolean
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
        Dim ds As PrinterSetupDataSet = New PrinterSetupDataSet()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PrinterSetupRowChangeEventHandler(ByVal sender As Object, ByVal e As PrinterSetupRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PrinterSetupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCSAllQty As Global.System.Data.DataColumn
        
        Private columnCSAllPrinter As Global.System.Data.DataColumn
        
        Private columnCSCushionQty As Global.System.Data.DataColumn
        
        Private columnCSCushionPrinter As Global.System.Data.DataColumn
        
        Private columnCSGlueQty As Global.System.Data.DataColumn
        
        Private columnCSGluePrinter As Global.System.Data.DataColumn
        
        Private columnCSFiberQty As Global.System.Data.DataColumn
        
        Private columnCSFiberPrinter As Global.System.Data.DataColumn
        
        Private columnCSPartsQty As Global.System.Data.DataColumn
        
        Private columnCSPartsPrinter As Global.System.Data.DataColumn
        
        Private columnPSCushionQty As Global.System.Data.DataColumn
        
        Private columnPSCushionPrinter As Global.System.Data.DataColumn
        
        Private columnPSPartsQty As Global.System.Data.DataColumn
        
        Private columnPSPartsPrinter As Global.System.Data.DataColumn
        
        Private columnSFCushionQty As Global.System.Data.DataColumn
        
        Private columnSFCushionPrinter As Global.System.Data.DataColumn
        
        Private columnSFPartsQty As Global.System.Data.DataColumn
        
        Private columnSFPartsPrinter As Global.System.Data.DataColumn
        
        Private columnLFiberQty As Global.System.Data.DataColumn
        
        Private columnLFiberPrinter As Global.System.Data.DataColumn
        
        Private columnLPartsQty As Global.System.Data.DataColumn
        
        Private columnLPartsPrinter As Global.System.Data.DataColumn
        
        Private columnLGlueQty As Global.System.Data.DataColumn
        
        Private columnLGluePrinter As Global.System.Data.DataColumn
        
        Private columnInvoiceQty As Global.System.Data.DataColumn
        
        Private columnInvoicePrinter As Global.System.Data.DataColumn
        
        Private columnPCName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PrinterSetup"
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
        Public ReadOnly Property CSAllQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSAllQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSAllPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSAllPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSCushionQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSCushionQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSCushionPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSCushionPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSGlueQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSGlueQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSGluePrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSGluePrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSFiberQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSFiberQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSFiberPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSFiberPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSPartsQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSPartsQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CSPartsPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCSPartsPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSCushionQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSCushionQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSCushionPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSCushionPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSPartsQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSPartsQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSPartsPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSPartsPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFCushionQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFCushionQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFCushionPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFCushionPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFPartsQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFPartsQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SFPartsPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSFPartsPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LFiberQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLFiberQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LFiberPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLFiberPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LPartsQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPartsQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LPartsPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLPartsPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LGlueQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLGlueQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LGluePrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLGluePrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoicePrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoicePrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrinterSetupRow
            Get
                Return CType(Me.Rows(index),PrinterSetupRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event PrinterSetupRowChanging As PrinterSetupRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event PrinterSetupRowChanged As PrinterSetupRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event PrinterSetupRowDeleting As PrinterSetupRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event PrinterSetupRowDeleted As PrinterSetupRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPrinterSetupRow(ByVal row As PrinterSetupRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPrinterSetupRow(ByVal CSAllQty As Integer, ByVal CSAllPrinter As String, ByVal CSCushionQty As Integer, ByVal CSCushionPrinter As String, ByVal CSGlueQty As Integer, ByVal CSGluePrinter As String, ByVal CSFiberQty As Integer, ByVal CSFiberPrinter As String, ByVal CSPartsQty As Integer, ByVal CSPartsPrinter As String, ByVal PSCushionQty As Integer, ByVal PSCushionPrinter As String, ByVal PSPartsQty As Integer, ByVal PSPartsPrinter As String, ByVal SFCushionQty As Integer, ByVal SFCushionPrinter As String, ByVal SFPartsQty As Integer, ByVal SFPartsPrinter As String, ByVal LFiberQty As Integer, ByVal LFiberPrinter As String, ByVal LPartsQty As Integer, ByVal LPartsPrinter As String, ByVal LGlueQty As Integer, ByVal LGluePrinter As String, ByVal InvoiceQty As Integer, ByVal InvoicePrinter As String, ByVal PCName As String) As PrinterSetupRow
            Dim rowPrinterSetupRow As PrinterSetupRow = CType(Me.NewRow,PrinterSetupRow)
            Dim columnValuesArray() As Object = New Object() {CSAllQty, CSAllPrinter, CSCushionQty, CSCushionPrinter, CSGlueQty, CSGluePrinter, CSFiberQty, CSFiberPrinter, CSPartsQty, CSPartsPrinter, PSCushionQty, PSCushionPrinter, PSPartsQty, PSPartsPrinter, SFCushionQty, SFCushionPrinter, SFPartsQty, SFPartsPrinter, LFiberQty, LFiberPrinter, LPartsQty, LPartsPrinter, LGlueQty, LGluePrinter, InvoiceQty, InvoicePrinter, PCName}
            rowPrinterSetupRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrinterSetupRow)
            Return rowPrinterSetupRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrinterSetupDataTable = CType(MyBase.Clone,PrinterSetupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrinterSetupDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCSAllQty = MyBase.Columns("CSAllQty")
            Me.columnCSAllPrinter = MyBase.Columns("CSAllPrinter")
            Me.columnCSCushionQty = MyBase.Columns("CSCushionQty")
            Me.columnCSCushionPrinter = MyBase.Columns("CSCushionPrinter")
            Me.columnCSGlueQty = MyBase.Columns("CSGlueQty")
            Me.columnCSGluePrinter = MyBase.Columns("CSGluePrinter")
            Me.columnCSFiberQty = MyBase.Columns("CSFiberQty")
            Me.columnCSFiberPrinter = MyBase.Columns("CSFiberPrinter")
            Me.columnCSPartsQty = MyBase.Columns("CSPartsQty")
            Me.columnCSPartsPrinter = MyBase.Columns("CSPartsPrinter")
            Me.columnPSCushionQty = MyBase.Columns("PSCushionQty")
            Me.columnPSCushionPrinter = MyBase.Columns("PSCushionPrinter")
            Me.columnPSPartsQty = MyBase.Columns("PSPartsQty")
            Me.columnPSPartsPrinter = MyBase.Columns("PSPartsPrinter")
            Me.columnSFCushionQty = MyBase.Columns("SFCushionQty")
            Me.columnSFCushionPrinter = MyBase.Columns("SFCushionPrinter")
            Me.columnSFPartsQty = MyBase.Columns("SFPartsQty")
            Me.columnSFPartsPrinter = MyBase.Columns("SFPartsPrinter")
            Me.columnLFiberQty = MyBase.Columns("LFiberQty")
            Me.columnLFiberPrinter = MyBase.Columns("LFiberPrinter")
            Me.columnLPartsQty = MyBase.Columns("LPartsQty")
            Me.columnLPartsPrinter = MyBase.Columns("LPartsPrinter")
            Me.columnLGlueQty = MyBase.Columns("LGlueQty")
            Me.columnLGluePrinter = MyBase.Columns("LGluePrinter")
            Me.columnInvoiceQty = MyBase.Columns("InvoiceQty")
            Me.columnInvoicePrinter = MyBase.Columns("InvoicePrinter")
            Me.columnPCName = MyBase.Columns("PCName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCSAllQty = New Global.System.Data.DataColumn("CSAllQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSAllQty)
            Me.columnCSAllPrinter = New Global.System.Data.DataColumn("CSAllPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSAllPrinter)
            Me.columnCSCushionQty = New Global.System.Data.DataColumn("CSCushionQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSCushionQty)
            Me.columnCSCushionPrinter = New Global.System.Data.DataColumn("CSCushionPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSCushionPrinter)
            Me.columnCSGlueQty = New Global.System.Data.DataColumn("CSGlueQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSGlueQty)
            Me.columnCSGluePrinter = New Global.System.Data.DataColumn("CSGluePrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSGluePrinter)
            Me.columnCSFiberQty = New Global.System.Data.DataColumn("CSFiberQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSFiberQty)
            Me.columnCSFiberPrinter = New Global.System.Data.DataColumn("CSFiberPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSFiberPrinter)
            Me.columnCSPartsQty = New Global.System.Data.DataColumn("CSPartsQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSPartsQty)
            Me.columnCSPartsPrinter = New Global.System.Data.DataColumn("CSPartsPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCSPartsPrinter)
            Me.columnPSCushionQty = New Global.System.Data.DataColumn("PSCushionQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSCushionQty)
            Me.columnPSCushionPrinter = New Global.System.Data.DataColumn("PSCushionPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSCushionPrinter)
            Me.columnPSPartsQty = New Global.System.Data.DataColumn("PSPartsQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSPartsQty)
            Me.columnPSPartsPrinter = New Global.System.Data.DataColumn("PSPartsPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSPartsPrinter)
            Me.columnSFCushionQty = New Global.System.Data.DataColumn("SFCushionQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFCushionQty)
            Me.columnSFCushionPrinter = New Global.System.Data.DataColumn("SFCushionPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFCushionPrinter)
            Me.columnSFPartsQty = New Global.System.Data.DataColumn("SFPartsQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFPartsQty)
            Me.columnSFPartsPrinter = New Global.System.Data.DataColumn("SFPartsPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFPartsPrinter)
            Me.columnLFiberQty = New Global.System.Data.DataColumn("LFiberQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFiberQty)
            Me.columnLFiberPrinter = New Global.System.Data.DataColumn("LFiberPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFiberPrinter)
            Me.columnLPartsQty = New Global.System.Data.DataColumn("LPartsQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPartsQty)
            Me.columnLPartsPrinter = New Global.System.Data.DataColumn("LPartsPrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLPartsPrinter)
            Me.columnLGlueQty = New Global.System.Data.DataColumn("LGlueQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLGlueQty)
            Me.columnLGluePrinter = New Global.System.Data.DataColumn("LGluePrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLGluePrinter)
            Me.columnInvoiceQty = New Global.System.Data.DataColumn("InvoiceQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceQty)
            Me.columnInvoicePrinter = New Global.System.Data.DataColumn("InvoicePrinter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoicePrinter)
            Me.columnPCName = New Global.System.Data.DataColumn("PCName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnPCName}, false))
            Me.columnCSAllPrinter.MaxLength = 250
            Me.columnCSCushionPrinter.MaxLength = 250
            Me.columnCSGluePrinter.MaxLength = 250
            Me.columnCSFiberPrinter.MaxLength = 250
            Me.columnCSPartsPrinter.MaxLength = 250
            Me.columnPSCushionPrinter.MaxLength = 250
            Me.columnPSPartsPrinter.MaxLength = 250
            Me.columnSFCushionPrinter.MaxLength = 250
            Me.columnSFPartsPrinter.MaxLength = 250
            Me.columnLFiberPrinter.MaxLength = 250
            Me.columnLPartsPrinter.MaxLength = 250
            Me.columnLGluePrinter.MaxLength = 250
            Me.columnInvoicePrinter.MaxLength = 250
            Me.columnPCName.AllowDBNull = false
            Me.columnPCName.Unique = true
            Me.columnPCName.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPrinterSetupRow() As PrinterSetupRow
            Return CType(Me.NewRow,PrinterSetupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrinterSetupRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrinterSetupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PrinterSetupRowChanged(Me, New PrinterSetupRowChangeEvent(CType(e.Row,PrinterSetupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PrinterSetupRowChanging(Me, New PrinterSetupRowChangeEvent(CType(e.Row,PrinterSetupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PrinterSetupRowDeleted(Me, New PrinterSetupRowChangeEvent(CType(e.Row,PrinterSetupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PrinterSetupRowDeleting(Me, New PrinterSetupRowChangeEvent(CType(e.Row,PrinterSetupRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePrinterSetupRow(ByVal row As PrinterSetupRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PrinterSetupDataSet = New PrinterSetupDataSet()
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
            attribute2.FixedValue = "PrinterSetupDataTable"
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
    Public Partial Class PrinterSetupRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrinterSetup As PrinterSetupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrinterSetup = CType(Me.Table,PrinterSetupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSAllQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSAllQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSAllQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSAllQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSAllPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSAllPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSAllPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSAllPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSCushionQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSCushionQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSCushionQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSCushionQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSCushionPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSCushionPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSCushionPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSCushionPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSGlueQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSGlueQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSGlueQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSGlueQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSGluePrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSGluePrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSGluePrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSGluePrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSFiberQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSFiberQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSFiberQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSFiberQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSFiberPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSFiberPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSFiberPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSFiberPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSPartsQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSPartsQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSPartsQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSPartsQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CSPartsPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.CSPartsPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CSPartsPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.CSPartsPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSCushionQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.PSCushionQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSCushionQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.PSCushionQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSCushionPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.PSCushionPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSCushionPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.PSCushionPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSPartsQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.PSPartsQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSPartsQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.PSPartsQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSPartsPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.PSPartsPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSPartsPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.PSPartsPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFCushionQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.SFCushionQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFCushionQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.SFCushionQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFCushionPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.SFCushionPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFCushionPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.SFCushionPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFPartsQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.SFPartsQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFPartsQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.SFPartsQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SFPartsPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.SFPartsPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SFPartsPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.SFPartsPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LFiberQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.LFiberQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LFiberQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.LFiberQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LFiberPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.LFiberPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LFiberPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.LFiberPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LPartsQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.LPartsQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LPartsQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.LPartsQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LPartsPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.LPartsPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LPartsPrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.LPartsPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LGlueQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.LGlueQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LGlueQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.LGlueQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LGluePrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.LGluePrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LGluePrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.LGluePrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.InvoiceQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceQty' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.InvoiceQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoicePrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrinterSetup.InvoicePrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoicePrinter' in table 'PrinterSetup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrinterSetup.InvoicePrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCName() As String
            Get
                Return CType(Me(Me.tablePrinterSetup.PCNameColumn),String)
            End Get
            Set
                Me(Me.tablePrinterSetup.PCNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSAllQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSAllQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSAllQtyNull()
            Me(Me.tablePrinterSetup.CSAllQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSAllPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSAllPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSAllPrinterNull()
            Me(Me.tablePrinterSetup.CSAllPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSCushionQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSCushionQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSCushionQtyNull()
            Me(Me.tablePrinterSetup.CSCushionQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSCushionPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSCushionPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSCushionPrinterNull()
            Me(Me.tablePrinterSetup.CSCushionPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSGlueQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSGlueQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSGlueQtyNull()
            Me(Me.tablePrinterSetup.CSGlueQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSGluePrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSGluePrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSGluePrinterNull()
            Me(Me.tablePrinterSetup.CSGluePrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSFiberQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSFiberQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSFiberQtyNull()
            Me(Me.tablePrinterSetup.CSFiberQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSFiberPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSFiberPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSFiberPrinterNull()
            Me(Me.tablePrinterSetup.CSFiberPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSPartsQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSPartsQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSPartsQtyNull()
            Me(Me.tablePrinterSetup.CSPartsQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCSPartsPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.CSPartsPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCSPartsPrinterNull()
            Me(Me.tablePrinterSetup.CSPartsPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSCushionQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.PSCushionQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSCushionQtyNull()
            Me(Me.tablePrinterSetup.PSCushionQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSCushionPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.PSCushionPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSCushionPrinterNull()
            Me(Me.tablePrinterSetup.PSCushionPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSPartsQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.PSPartsQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSPartsQtyNull()
            Me(Me.tablePrinterSetup.PSPartsQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSPartsPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.PSPartsPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSPartsPrinterNull()
            Me(Me.tablePrinterSetup.PSPartsPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFCushionQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.SFCushionQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFCushionQtyNull()
            Me(Me.tablePrinterSetup.SFCushionQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFCushionPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.SFCushionPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFCushionPrinterNull()
            Me(Me.tablePrinterSetup.SFCushionPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFPartsQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.SFPartsQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFPartsQtyNull()
            Me(Me.tablePrinterSetup.SFPartsQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSFPartsPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.SFPartsPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSFPartsPrinterNull()
            Me(Me.tablePrinterSetup.SFPartsPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLFiberQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.LFiberQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLFiberQtyNull()
            Me(Me.tablePrinterSetup.LFiberQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLFiberPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.LFiberPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLFiberPrinterNull()
            Me(Me.tablePrinterSetup.LFiberPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLPartsQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.LPartsQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLPartsQtyNull()
            Me(Me.tablePrinterSetup.LPartsQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLPartsPrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.LPartsPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLPartsPrinterNull()
            Me(Me.tablePrinterSetup.LPartsPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLGlueQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.LGlueQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLGlueQtyNull()
            Me(Me.tablePrinterSetup.LGlueQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLGluePrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.LGluePrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLGluePrinterNull()
            Me(Me.tablePrinterSetup.LGluePrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceQtyNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.InvoiceQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceQtyNull()
            Me(Me.tablePrinterSetup.InvoiceQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoicePrinterNull() As Boolean
            Return Me.IsNull(Me.tablePrinterSetup.InvoicePrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoicePrinterNull()
            Me(Me.tablePrinterSetup.InvoicePrinterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PrinterSetupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PrinterSetupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PrinterSetupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PrinterSetupRow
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
