Option Strict Off
Option Explicit On

Partial Public Class OrderPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrderPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnteredDate() As Date
            Get
                Return CType(Me(Me.tableOrderPrint.EnteredDateColumn),Date)
            End Get
            Set
                Me(Me.tableOrderPrint.EnteredDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemNumber() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ItemNumberColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNumber' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ItemNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleName' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.LineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.LineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ItemIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ItemNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ItemNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.QuantityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyPerSet() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.QtyPerSetColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyPerSet' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.QtyPerSetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceEach() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.PriceEachColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceEach' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.PriceEachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriceExt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.PriceExtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceExt' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.PriceExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostEach() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.CostEachColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostEach' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.CostEachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostExt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.CostExtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostExt' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.CostExtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderItemMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.OrderItemMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderItemMemo' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.OrderItemMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleDesc' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleCustPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleCustPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleCustPartNumber' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleCustPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleCost' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StylePrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StylePriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StylePrice' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StylePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderPrintStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.OrderPrintStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderPrintStyle' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.OrderPrintStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleID' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItem() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleItemColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItem' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemQty() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleItemQtyColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemQty' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleItemQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Description2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Description2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description3() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Description3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Description3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CutStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.CutStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutStyle' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.CutStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemCustomerPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleItemCustomerPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemCustomerPartNumber' in table 'OrderPrint' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleItemCustomerPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemPrice() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleItemPriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemPrice' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleItemPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Fiber1IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1ID' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Fiber1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Name' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Width() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F1WidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Width' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F1WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Length() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F1LengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Length' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F1LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F1GradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Grade' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F1GradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1PrintOnFiberOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F1PrintOnFiberOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1PrintOnFiberOrder' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F1PrintOnFiberOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1CostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F1CostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1CostPerBF' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F1CostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Fiber1BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1BF' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Fiber1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Fiber1CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1Cost' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Fiber1CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Fiber2IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2ID' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Fiber2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Name' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Width() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F2WidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Width' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F2WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Length() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F2LengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Length' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F2LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F2GradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Grade' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F2GradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2PrintOnFiberOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F2PrintOnFiberOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2PrintOnFiberOrder' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F2PrintOnFiberOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2CostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.F2CostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2CostPerBF' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.F2CostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Fiber2BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2BF' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Fiber2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.Fiber2CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2Cost' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.Fiber2CostColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
