Option Strict Off
Option Explicit On

Partial Public Class StyleListingReportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomerStyleSummaryDataTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustomerStyleSummaryDataTableRow(ByVal StyleName As String, ByVal Quantity As Long) As CustomerStyleSummaryDataTableRow
            Dim rowCustomerStyleSummaryDataTableRow As CustomerStyleSummaryDataTableRow = CType(Me.NewRow,CustomerStyleSummaryDataTableRow)
            Dim columnValuesArray() As Object = New Object() {StyleName, Quantity}
            rowCustomerStyleSummaryDataTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomerStyleSummaryDataTableRow)
            Return rowCustomerStyleSummaryDataTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomerStyleSummaryDataTableDataTable = CType(MyBase.Clone,CustomerStyleSummaryDataTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomerStyleSummaryDataTableDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStyleName = MyBase.Columns("StyleName")
            Me.columnQuantity = MyBase.Columns("Quantity")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStyleName = New Global.System.Data.DataColumn("StyleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyleName)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnStyleName.ReadOnly = true
            Me.columnStyleName.MaxLength = 250
            Me.columnQuantity.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomerStyleSummaryDataTableRow() As CustomerStyleSummaryDataTableRow
            Return CType(Me.NewRow,CustomerStyleSummaryDataTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomerStyleSummaryDataTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomerStyleSummaryDataTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CustomerStyleSummaryDataTableRowChanged(Me, New CustomerStyleSummaryDataTableRowChangeEvent(CType(e.Row,CustomerStyleSummaryDataTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CustomerStyleSummaryDataTableRowChanging(Me, New CustomerStyleSummaryDataTableRowChangeEvent(CType(e.Row,CustomerStyleSummaryDataTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CustomerStyleSummaryDataTableRowDeleted(Me, New CustomerStyleSummaryDataTableRowChangeEvent(CType(e.Row,CustomerStyleSummaryDataTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CustomerStyleSummaryDataTableRowDeleting(Me, New CustomerStyleSummaryDataTableRowChangeEvent(CType(e.Row,CustomerStyleSummaryDataTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomerStyleSummaryDataTableRow(ByVal row As CustomerStyleSummaryDataTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As StyleListingReportDataSet = New StyleListingReportDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomerStyleSummaryDataTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class StyleListingRow
        Inherits Global.System.Data.DataRow
        
        Private tableStyleListing As StyleListingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStyleListing = CType(Me.Table,StyleListingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableStyleListing.IDColumn),Long)
            End Get
            Set
                Me(Me.tableStyleListing.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableStyleListing.NameColumn),String)
            End Get
            Set
                Me(Me.tableStyleListing.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleDesc' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleCustPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleCustPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleCustPartNumber' in table 'StyleListing' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleCustPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleCost' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StylePrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StylePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StylePrice' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StylePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderPrintStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.OrderPrintStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderPrintStyle' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.OrderPrintStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.EnteredByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnteredBy' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.EnteredByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.EnteredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnteredDate' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.EnteredDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleID' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItem() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleItemColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItem' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemName' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemQty() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleItemQtyColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemQty' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleItemQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description2() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Description2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Description2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description3() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Description3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Description3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CutStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.CutStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutStyle' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.CutStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemCustomerPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleItemCustomerPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemCustomerPartNumber' in table 'StyleListing' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleItemCustomerPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemPrice() As Single
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleItemPriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemPrice' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleItemPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Fiber1IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1ID' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Fiber1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Name' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Width() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F1WidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Width' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F1WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Length() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F1LengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Length' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F1LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F1GradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Grade' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F1GradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1PrintOnFiberOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F1PrintOnFiberOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1PrintOnFiberOrder' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F1PrintOnFiberOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1CostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F1CostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1CostPerBF' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F1CostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Fiber1BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1BF' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Fiber1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Fiber1CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1Cost' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Fiber1CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Fiber2IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2ID' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Fiber2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Name' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Width() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F2WidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Width' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F2WidthColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
