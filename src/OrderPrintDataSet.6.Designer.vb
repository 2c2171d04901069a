Option Strict Off
Option Explicit On

Partial Public Class OrderPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrderPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.PolyfoamIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamID' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.PolyfoamIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.FoamNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamName' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.FoamNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.FoamWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamWidth' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.FoamWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamLength() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.FoamLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamLength' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.FoamLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamGrade() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.FoamGradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamGrade' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.FoamGradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamPrintOnFoamORder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.FoamPrintOnFoamORderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamPrintOnFoamORder' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.FoamPrintOnFoamORderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamCostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.FoamCostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamCostPerBF' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.FoamCostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.PolyfoamBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamBF' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.PolyfoamBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.PolyfoamCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamCost' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.PolyfoamCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemTotalCost() As Single
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.StyleItemTotalCostColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemTotalCost' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.StyleItemTotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintBundleLabel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.PrintBundleLabelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintBundleLabel' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.PrintBundleLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyPerBundle() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.QtyPerBundleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyPerBundle' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.QtyPerBundleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.DepartmentIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentID' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.DepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.DepartmentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentName' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.DepartmentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.GlueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glue' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.GlueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippingReportID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShippingReportIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingReportID' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShippingReportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippingReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.ShippingReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingReportName' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.ShippingReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlantID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.PlantIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlantID' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.PlantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.PlantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlantName' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.PlantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NonInventory() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.NonInventoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NonInventory' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.NonInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Upcharge() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrderPrint.UpchargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Upcharge' in table 'OrderPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrderPrint.UpchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerPurchaseOrderNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.CustomerPurchaseOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerPurchaseOrderNull()
            Me(Me.tableOrderPrint.CustomerPurchaseOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableOrderPrint.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermsNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.TermsNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermsNameNull()
            Me(Me.tableOrderPrint.TermsNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableOrderPrint.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderMemoNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.OrderMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderMemoNull()
            Me(Me.tableOrderPrint.OrderMemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.BillToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToNull()
            Me(Me.tableOrderPrint.BillToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToAddress1Null() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.BillToAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToAddress1Null()
            Me(Me.tableOrderPrint.BillToAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToAddress2Null() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.BillToAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToAddress2Null()
            Me(Me.tableOrderPrint.BillToAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToCityNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.BillToCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToCityNull()
            Me(Me.tableOrderPrint.BillToCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToStateNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.BillToStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToStateNull()
            Me(Me.tableOrderPrint.BillToStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToZipNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.BillToZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToZipNull()
            Me(Me.tableOrderPrint.BillToZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToPhoneNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.BillToPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToPhoneNull()
            Me(Me.tableOrderPrint.BillToPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillToFaxNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.BillToFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillToFaxNull()
            Me(Me.tableOrderPrint.BillToFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShipToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToNull()
            Me(Me.tableOrderPrint.ShipToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToAddress1Null() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShipToAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToAddress1Null()
            Me(Me.tableOrderPrint.ShipToAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToAddress2Null() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShipToAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToAddress2Null()
            Me(Me.tableOrderPrint.ShipToAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToCityNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShipToCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToCityNull()
            Me(Me.tableOrderPrint.ShipToCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToStateNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShipToStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToStateNull()
            Me(Me.tableOrderPrint.ShipToStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToZipNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShipToZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToZipNull()
            Me(Me.tableOrderPrint.ShipToZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToPhoneNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShipToPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToPhoneNull()
            Me(Me.tableOrderPrint.ShipToPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipToFaxNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShipToFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipToFaxNull()
            Me(Me.tableOrderPrint.ShipToFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNumberNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ItemNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNumberNull()
            Me(Me.tableOrderPrint.ItemNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleNameNull()
            Me(Me.tableOrderPrint.StyleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.LineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineNull()
            Me(Me.tableOrderPrint.LineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableOrderPrint.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNameNull()
            Me(Me.tableOrderPrint.ItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableOrderPrint.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyPerSetNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.QtyPerSetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyPerSetNull()
            Me(Me.tableOrderPrint.QtyPerSetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceEachNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.PriceEachColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceEachNull()
            Me(Me.tableOrderPrint.PriceEachColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceExtNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.PriceExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceExtNull()
            Me(Me.tableOrderPrint.PriceExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostEachNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.CostEachColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostEachNull()
            Me(Me.tableOrderPrint.CostEachColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostExtNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.CostExtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostExtNull()
            Me(Me.tableOrderPrint.CostExtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderItemMemoNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.OrderItemMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderItemMemoNull()
            Me(Me.tableOrderPrint.OrderItemMemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleDescNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleDescNull()
            Me(Me.tableOrderPrint.StyleDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleCustPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleCustPartNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleCustPartNumberNull()
            Me(Me.tableOrderPrint.StyleCustPartNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleCostNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleCostNull()
            Me(Me.tableOrderPrint.StyleCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStylePriceNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StylePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStylePriceNull()
            Me(Me.tableOrderPrint.StylePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderPrintStyleNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.OrderPrintStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderPrintStyleNull()
            Me(Me.tableOrderPrint.OrderPrintStyleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
