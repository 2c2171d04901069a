Option Strict Off
Option Explicit On

Partial Public Class OrderPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoamFiberTotalDataTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddFoamFiberTotalDataTableRow(ByVal row As FoamFiberTotalDataTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddFoamFiberTotalDataTableRow(ByVal GroupName As String, ByVal Name As String, ByVal Qty As Double) As FoamFiberTotalDataTableRow
            Dim rowFoamFiberTotalDataTableRow As FoamFiberTotalDataTableRow = CType(Me.NewRow, FoamFiberTotalDataTableRow)
            Dim columnValuesArray() As Object = New Object() {GroupName, Name, Qty}
            rowFoamFiberTotalDataTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoamFiberTotalDataTableRow)
            Return rowFoamFiberTotalDataTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoamFiberTotalDataTableDataTable = CType(MyBase.Clone, FoamFiberTotalDataTableDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoamFiberTotalDataTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnGroupName = MyBase.Columns("GroupName")
            Me.columnName = MyBase.Columns("Name")
            Me.columnQty = MyBase.Columns("Qty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnGroupName = New Global.System.Data.DataColumn("GroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnGroupName.ReadOnly = true
            Me.columnGroupName.MaxLength = 8
            Me.columnName.MaxLength = 50
            Me.columnQty.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewFoamFiberTotalDataTableRow() As FoamFiberTotalDataTableRow
            Return CType(Me.NewRow, FoamFiberTotalDataTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoamFiberTotalDataTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoamFiberTotalDataTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FoamFiberTotalDataTableRowChanged(Me, New FoamFiberTotalDataTableRowChangeEvent(CType(e.Row,FoamFiberTotalDataTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FoamFiberTotalDataTableRowChanging(Me, New FoamFiberTotalDataTableRowChangeEvent(CType(e.Row,FoamFiberTotalDataTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FoamFiberTotalDataTableRowDeleted(Me, New FoamFiberTotalDataTableRowChangeEvent(CType(e.Row,FoamFiberTotalDataTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FoamFiberTotalDataTableRowDeleting(Me, New FoamFiberTotalDataTableRowChangeEvent(CType(e.Row,FoamFiberTotalDataTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveFoamFiberTotalDataTableRow(ByVal row As FoamFiberTotalDataTableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "FoamFiberTotalDataTableDataTable"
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
    Partial Public Class OrderPrintRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrderPrint As OrderPrintDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrderPrint = CType(Me.Table,OrderPrintDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderID() As Long
            Get
                Return CType(Me(Me.tableOrderPrint.OrderIDColumn),Long)
            End Get
            Set
                Me(Me.tableOrderPrint.OrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerPurchaseOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.CustomerPurchaseOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerPurchaseOrder' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.CustomerPurchaseOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerID() As Long
            Get
                Return CType(Me(Me.tableOrderPrint.CustomerIDColumn),Long)
            End Get
            Set
                Me(Me.tableOrderPrint.CustomerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderDate() As Date
            Get
                Return CType(Me(Me.tableOrderPrint.OrderDateColumn),Date)
            End Get
            Set
                Me(Me.tableOrderPrint.OrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeliveryDate() As Date
            Get
                Return CType(Me(Me.tableOrderPrint.DeliveryDateColumn),Date)
            End Get
            Set
                Me(Me.tableOrderPrint.DeliveryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TermsName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.TermsNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermsName' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.TermsNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.DaysColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableOrderPrint.StatusColumn),String)
            End Get
            Set
                Me(Me.tableOrderPrint.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As Single
            Get
                Return CType(Me(Me.tableOrderPrint.SubtotalColumn),Single)
            End Get
            Set
                Me(Me.tableOrderPrint.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Freight() As Single
            Get
                Return CType(Me(Me.tableOrderPrint.FreightColumn),Single)
            End Get
            Set
                Me(Me.tableOrderPrint.FreightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Misc() As Single
            Get
                Return CType(Me(Me.tableOrderPrint.MiscColumn),Single)
            End Get
            Set
                Me(Me.tableOrderPrint.MiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Single
            Get
                Return CType(Me(Me.tableOrderPrint.TotalColumn),Single)
            End Get
            Set
                Me(Me.tableOrderPrint.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.OrderMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderMemo' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.OrderMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderTotalCost() As Single
            Get
                Return CType(Me(Me.tableOrderPrint.OrderTotalCostColumn),Single)
            End Get
            Set
                Me(Me.tableOrderPrint.OrderTotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.BillToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillTo' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.BillToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.BillToAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToAddress1' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.BillToAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.BillToAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToAddress2' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.BillToAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.BillToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToCity' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.BillToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToState() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.BillToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToState' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.BillToStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.BillToZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToZip' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.BillToZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.BillToPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToPhone' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.BillToPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.BillToFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToFax' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.BillToFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShipToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipTo' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShipToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShipToAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress1' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShipToAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShipToAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress2' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShipToAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShipToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToCity' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShipToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToState() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShipToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToState' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShipToStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShipToZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToZip' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShipToZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShipToPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToPhone' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShipToPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShipToFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToFax' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShipToFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredBy() As String
            Get
                Return CType(Me(Me.tableOrderPrint.EnteredByColumn),String)
            End Get
            Set
                Me(Me.tableOrderPrint.EnteredByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
