Partial Public Class LoadSheetPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LoadSheetPrintDataTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderDate() As Date
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.OrderDateColumn),Date)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.OrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeliveryDate() As Date
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.DeliveryDateColumn),Date)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.DeliveryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TermsName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.TermsNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermsName' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.TermsNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.DaysColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.StatusColumn),String)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtotal() As Single
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.SubtotalColumn),Single)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.SubtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Freight() As Single
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.FreightColumn),Single)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.FreightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Misc() As Single
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.MiscColumn),Single)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.MiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Single
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.TotalColumn),Single)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.OrderMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderMemo' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.OrderMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderTotalCost() As Single
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.OrderTotalCostColumn),Single)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.OrderTotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.BillToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillTo' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.BillToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.BillToAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToAddress1' in table 'LoadSheetPrintDataTable' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.BillToAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.BillToAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToAddress2' in table 'LoadSheetPrintDataTable' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.BillToAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.BillToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToCity' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.BillToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToState() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.BillToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToState' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.BillToStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.BillToZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToZip' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.BillToZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.BillToPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToPhone' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.BillToPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillToFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.BillToFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillToFax' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.BillToFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShipToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipTo' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShipToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShipToAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress1' in table 'LoadSheetPrintDataTable' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShipToAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShipToAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToAddress2' in table 'LoadSheetPrintDataTable' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShipToAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShipToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToCity' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShipToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToState() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShipToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToState' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShipToStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShipToZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToZip' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShipToZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShipToPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToPhone' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShipToPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipToFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShipToFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipToFax' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShipToFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredBy() As String
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.EnteredByColumn),String)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.EnteredByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredDate() As Date
            Get
                Return CType(Me(Me.tableLoadSheetPrintDataTable.EnteredDateColumn),Date)
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.EnteredDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNumber() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ItemNumberColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNumber' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleName' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.LineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.LineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ItemIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.QuantityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyPerSet() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.QtyPerSetColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyPerSet' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.QtyPerSetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceEach() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.PriceEachColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceEach' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.PriceEachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceExt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.PriceExtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceExt' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.PriceExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostEach() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.CostEachColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostEach' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.CostEachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostExt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.CostExtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostExt' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.CostExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderItemMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.OrderItemMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderItemMemo' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.OrderItemMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleDesc' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleCustPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleCustPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleCustPartNumber' in table 'LoadSheetPrintDataTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleCustPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleCost' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StylePrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StylePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StylePrice' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StylePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderPrintStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.OrderPrintStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderPrintStyle' in table 'LoadSheetPrintDataTable' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.OrderPrintStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleID' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
