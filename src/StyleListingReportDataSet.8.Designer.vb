Partial Public Class StyleListingReportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StyleLogRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCost() As Single
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.TotalCostColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCost' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.TotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintBundleLabel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.PrintBundleLabelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintBundleLabel' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.PrintBundleLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyPerBundle() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.QtyPerBundleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyPerBundle' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.QtyPerBundleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeptName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.DeptNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptName' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.DeptNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.GlueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glue' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.GlueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.ShipReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipReportName' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.ShipReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NonInventory() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.NonInventoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NonInventory' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.NonInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.EditedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditedDate' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.EditedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.EditedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditedBy' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.EditedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StyleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleIDNull()
            Me(Me.tableStyleLog.StyleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StyleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleNameNull()
            Me(Me.tableStyleLog.StyleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StyleDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleDescriptionNull()
            Me(Me.tableStyleLog.StyleDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleCustoemrPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StyleCustoemrPartNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleCustoemrPartNumberNull()
            Me(Me.tableStyleLog.StyleCustoemrPartNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleCostNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StyleCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleCostNull()
            Me(Me.tableStyleLog.StyleCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStylePRiceNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StylePRiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStylePRiceNull()
            Me(Me.tableStyleLog.StylePRiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderPrintStyleNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.OrderPrintStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderPrintStyleNull()
            Me(Me.tableStyleLog.OrderPrintStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleNonInventoryNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StyleNonInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleNonInventoryNull()
            Me(Me.tableStyleLog.StyleNonInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleEnteredByNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StyleEnteredByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleEnteredByNull()
            Me(Me.tableStyleLog.StyleEnteredByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleEnteredDateNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.StyleEnteredDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleEnteredDateNull()
            Me(Me.tableStyleLog.StyleEnteredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInActiveNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.InActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInActiveNull()
            Me(Me.tableStyleLog.InActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.SIIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIIDNull()
            Me(Me.tableStyleLog.SIIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIItemNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.SIItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIItemNull()
            Me(Me.tableStyleLog.SIItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableStyleLog.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tableStyleLog.QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription1Null() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Description1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription1Null()
            Me(Me.tableStyleLog.Description1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription2Null() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Description2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription2Null()
            Me(Me.tableStyleLog.Description2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription3Null() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Description3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription3Null()
            Me(Me.tableStyleLog.Description3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCutStyleNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.CutStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCutStyleNull()
            Me(Me.tableStyleLog.CutStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.CustomerPartNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerPartNumberNull()
            Me(Me.tableStyleLog.CustomerPartNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableStyleLog.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1NameNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Fiber1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1NameNull()
            Me(Me.tableStyleLog.Fiber1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1BFNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Fiber1BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1BFNull()
            Me(Me.tableStyleLog.Fiber1BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1CostNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Fiber1CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1CostNull()
            Me(Me.tableStyleLog.Fiber1CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2NameNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Fiber2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2NameNull()
            Me(Me.tableStyleLog.Fiber2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2BFNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Fiber2BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2BFNull()
            Me(Me.tableStyleLog.Fiber2BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2CostNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.Fiber2CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2CostNull()
            Me(Me.tableStyleLog.Fiber2CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.PolyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyNameNull()
            Me(Me.tableStyleLog.PolyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamBFNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.PolyfoamBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamBFNull()
            Me(Me.tableStyleLog.PolyfoamBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamCostNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.PolyfoamCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamCostNull()
            Me(Me.tableStyleLog.PolyfoamCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalCostNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.TotalCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalCostNull()
            Me(Me.tableStyleLog.TotalCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintBundleLabelNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.PrintBundleLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintBundleLabelNull()
            Me(Me.tableStyleLog.PrintBundleLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyPerBundleNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.QtyPerBundleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyPerBundleNull()
            Me(Me.tableStyleLog.QtyPerBundleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.DeptNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNameNull()
            Me(Me.tableStyleLog.DeptNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlueNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.GlueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlueNull()
            Me(Me.tableStyleLog.GlueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipReportNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.ShipReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipReportNameNull()
            Me(Me.tableStyleLog.ShipReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNonInventoryNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.NonInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNonInventoryNull()
            Me(Me.tableStyleLog.NonInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditedDateNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.EditedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditedDateNull()
            Me(Me.tableStyleLog.EditedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditedByNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.EditedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditedByNull()
            Me(Me.tableStyleLog.EditedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleLog.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableStyleLog.IDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CustomerStyleHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomerStyleHistory As CustomerStyleHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomerStyleHistory = CType(Me.Table,CustomerStyleHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerStyleHistory.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'CustomerStyleHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerStyleHistory.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCustomerStyleHistory.IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'CustomerStyleHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerStyleHistory.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerStyleHistory.StyleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleName' in table 'CustomerStyleHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerStyleHistory.StyleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomerStyleHistory.OrderDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderDate' in table 'CustomerStyleHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerStyleHistory.OrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerPurchaseOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerStyleHistory.CustomerPurchaseOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerPurchaseOrder' in table 'CustomerStyleHistory' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerStyleHistory.CustomerPurchaseOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCustomerStyleHistory.QuantityColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'CustomerStyleHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerStyleHistory.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomerStyleHistory.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableCustomerStyleHistory.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableCustomerStyleHistory.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableCustomerStyleHistory.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomerStyleHistory.StyleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleNameNull()
            Me(Me.tableCustomerStyleHistory.StyleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableCustomerStyleHistory.OrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderDateNull()
            Me(Me.tableCustomerStyleHistory.OrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerPurchaseOrderNull() As Boolean
            Return Me.IsNull(Me.tableCustomerStyleHistory.CustomerPurchaseOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerPurchaseOrderNull()
            Me(Me.tableCustomerStyleHistory.CustomerPurchaseOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableCustomerStyleHistory.QuantityColumn)
        End Function
        
    End Class
    
End Class
