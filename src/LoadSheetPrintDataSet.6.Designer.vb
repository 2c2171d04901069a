Option Strict Off
Option Explicit On

Partial Public Class LoadSheetPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LoadSheetPrintDataTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippingReportID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShippingReportIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingReportID' in table 'LoadSheetPrintDataTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShippingReportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippingReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.ShippingReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingReportName' in table 'LoadSheetPrintDataTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.ShippingReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlantID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.PlantIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlantID' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.PlantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.PlantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlantName' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.PlantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NonInventory() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.NonInventoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NonInventory' in table 'LoadSheetPrintDataTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.NonInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Upcharge() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.UpchargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Upcharge' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.UpchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.LoadDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadDate' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.LoadDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadNumber() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.LoadNumberColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadNumber' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.LoadNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrailerNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.TrailerNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrailerNumber' in table 'LoadSheetPrintDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.TrailerNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LSQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.LSQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LSQty' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.LSQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerPurchaseOrderNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.CustomerPurchaseOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerPurchaseOrderNull()
            Me(Me.tableLoadSheetPrintDataTable.CustomerPurchaseOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableLoadSheetPrintDataTable.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermsNameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.TermsNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermsNameNull()
            Me(Me.tableLoadSheetPrintDataTable.TermsNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableLoadSheetPrintDataTable.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderMemoNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.OrderMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderMemoNull()
            Me(Me.tableLoadSheetPrintDataTable.OrderMemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.BillToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToNull()
            Me(Me.tableLoadSheetPrintDataTable.BillToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToAddress1Null() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.BillToAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToAddress1Null()
            Me(Me.tableLoadSheetPrintDataTable.BillToAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToAddress2Null() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.BillToAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToAddress2Null()
            Me(Me.tableLoadSheetPrintDataTable.BillToAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToCityNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.BillToCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToCityNull()
            Me(Me.tableLoadSheetPrintDataTable.BillToCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToStateNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.BillToStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToStateNull()
            Me(Me.tableLoadSheetPrintDataTable.BillToStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToZipNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.BillToZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToZipNull()
            Me(Me.tableLoadSheetPrintDataTable.BillToZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToPhoneNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.BillToPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToPhoneNull()
            Me(Me.tableLoadSheetPrintDataTable.BillToPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToFaxNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.BillToFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToFaxNull()
            Me(Me.tableLoadSheetPrintDataTable.BillToFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShipToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToNull()
            Me(Me.tableLoadSheetPrintDataTable.ShipToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToAddress1Null() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShipToAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToAddress1Null()
            Me(Me.tableLoadSheetPrintDataTable.ShipToAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToAddress2Null() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShipToAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToAddress2Null()
            Me(Me.tableLoadSheetPrintDataTable.ShipToAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToCityNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShipToCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToCityNull()
            Me(Me.tableLoadSheetPrintDataTable.ShipToCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToStateNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShipToStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToStateNull()
            Me(Me.tableLoadSheetPrintDataTable.ShipToStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToZipNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShipToZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToZipNull()
            Me(Me.tableLoadSheetPrintDataTable.ShipToZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToPhoneNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShipToPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToPhoneNull()
            Me(Me.tableLoadSheetPrintDataTable.ShipToPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToFaxNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShipToFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToFaxNull()
            Me(Me.tableLoadSheetPrintDataTable.ShipToFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNumberNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ItemNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNumberNull()
            Me(Me.tableLoadSheetPrintDataTable.ItemNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleNameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleNameNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.LineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineNull()
            Me(Me.tableLoadSheetPrintDataTable.LineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableLoadSheetPrintDataTable.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tableLoadSheetPrintDataTable.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableLoadSheetPrintDataTable.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyPerSetNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.QtyPerSetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyPerSetNull()
            Me(Me.tableLoadSheetPrintDataTable.QtyPerSetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceEachNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.PriceEachColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceEachNull()
            Me(Me.tableLoadSheetPrintDataTable.PriceEachColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceExtNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.PriceExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceExtNull()
            Me(Me.tableLoadSheetPrintDataTable.PriceExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostEachNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.CostEachColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostEachNull()
            Me(Me.tableLoadSheetPrintDataTable.CostEachColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostExtNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.CostExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostExtNull()
            Me(Me.tableLoadSheetPrintDataTable.CostExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderItemMemoNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.OrderItemMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderItemMemoNull()
            Me(Me.tableLoadSheetPrintDataTable.OrderItemMemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleDescNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleDescNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleCustPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleCustPartNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleCustPartNumberNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleCustPartNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleCostNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleCostNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStylePriceNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StylePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStylePriceNull()
            Me(Me.tableLoadSheetPrintDataTable.StylePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderPrintStyleNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.OrderPrintStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderPrintStyleNull()
            Me(Me.tableLoadSheetPrintDataTable.OrderPrintStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleIDNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleIDNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemQtyNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleItemQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemQtyNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleItemQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription1Null() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Description1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription1Null()
            Me(Me.tableLoadSheetPrintDataTable.Description1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription2Null() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Description2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription2Null()
            Me(Me.tableLoadSheetPrintDataTable.Description2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription3Null() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Description3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription3Null()
            Me(Me.tableLoadSheetPrintDataTable.Description3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCutStyleNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.CutStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCutStyleNull()
            Me(Me.tableLoadSheetPrintDataTable.CutStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemCustomerPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleItemCustomerPartNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemCustomerPartNumberNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleItemCustomerPartNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemPriceNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleItemPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemPriceNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleItemPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1IDNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Fiber1IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1IDNull()
            Me(Me.tableLoadSheetPrintDataTable.Fiber1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1NameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1NameNull()
            Me(Me.tableLoadSheetPrintDataTable.F1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1WidthNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F1WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1WidthNull()
            Me(Me.tableLoadSheetPrintDataTable.F1WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1LengthNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F1LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1LengthNull()
            Me(Me.tableLoadSheetPrintDataTable.F1LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
