Partial Public Class OrderPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub OrderPrintRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderPrintRowChangeEvent)
    
    Public Delegate Sub FoamFiberTotalDataTableRowChangeEventHandler(ByVal sender As Object, ByVal e As FoamFiberTotalDataTableRowChangeEvent)
    
    Partial Public Class OrderPrintRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleIDNull()
            Me(Me.tableOrderPrint.StyleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemNull()
            Me(Me.tableOrderPrint.StyleItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemQtyNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleItemQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemQtyNull()
            Me(Me.tableOrderPrint.StyleItemQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription1Null() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Description1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription1Null()
            Me(Me.tableOrderPrint.Description1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription2Null() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Description2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription2Null()
            Me(Me.tableOrderPrint.Description2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription3Null() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Description3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription3Null()
            Me(Me.tableOrderPrint.Description3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCutStyleNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.CutStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCutStyleNull()
            Me(Me.tableOrderPrint.CutStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemCustomerPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleItemCustomerPartNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemCustomerPartNumberNull()
            Me(Me.tableOrderPrint.StyleItemCustomerPartNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemPriceNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleItemPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemPriceNull()
            Me(Me.tableOrderPrint.StyleItemPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1IDNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Fiber1IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1IDNull()
            Me(Me.tableOrderPrint.Fiber1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1NameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1NameNull()
            Me(Me.tableOrderPrint.F1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1WidthNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F1WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1WidthNull()
            Me(Me.tableOrderPrint.F1WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1LengthNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F1LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1LengthNull()
            Me(Me.tableOrderPrint.F1LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1GradeNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F1GradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1GradeNull()
            Me(Me.tableOrderPrint.F1GradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1PrintOnFiberOrderNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F1PrintOnFiberOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1PrintOnFiberOrderNull()
            Me(Me.tableOrderPrint.F1PrintOnFiberOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1CostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F1CostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1CostPerBFNull()
            Me(Me.tableOrderPrint.F1CostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1BFNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Fiber1BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1BFNull()
            Me(Me.tableOrderPrint.Fiber1BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1CostNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Fiber1CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1CostNull()
            Me(Me.tableOrderPrint.Fiber1CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2IDNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Fiber2IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2IDNull()
            Me(Me.tableOrderPrint.Fiber2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2NameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2NameNull()
            Me(Me.tableOrderPrint.F2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2WidthNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F2WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2WidthNull()
            Me(Me.tableOrderPrint.F2WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2LengthNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F2LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2LengthNull()
            Me(Me.tableOrderPrint.F2LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2GradeNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F2GradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2GradeNull()
            Me(Me.tableOrderPrint.F2GradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2PrintOnFiberOrderNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F2PrintOnFiberOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2PrintOnFiberOrderNull()
            Me(Me.tableOrderPrint.F2PrintOnFiberOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2CostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.F2CostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2CostPerBFNull()
            Me(Me.tableOrderPrint.F2CostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2BFNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Fiber2BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2BFNull()
            Me(Me.tableOrderPrint.Fiber2BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2CostNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.Fiber2CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2CostNull()
            Me(Me.tableOrderPrint.Fiber2CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.PolyfoamIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamIDNull()
            Me(Me.tableOrderPrint.PolyfoamIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.FoamNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamNameNull()
            Me(Me.tableOrderPrint.FoamNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamWidthNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.FoamWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamWidthNull()
            Me(Me.tableOrderPrint.FoamWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamLengthNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.FoamLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamLengthNull()
            Me(Me.tableOrderPrint.FoamLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamGradeNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.FoamGradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamGradeNull()
            Me(Me.tableOrderPrint.FoamGradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamPrintOnFoamORderNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.FoamPrintOnFoamORderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamPrintOnFoamORderNull()
            Me(Me.tableOrderPrint.FoamPrintOnFoamORderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamCostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.FoamCostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamCostPerBFNull()
            Me(Me.tableOrderPrint.FoamCostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamBFNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.PolyfoamBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamBFNull()
            Me(Me.tableOrderPrint.PolyfoamBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamCostNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.PolyfoamCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamCostNull()
            Me(Me.tableOrderPrint.PolyfoamCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemTotalCostNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.StyleItemTotalCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemTotalCostNull()
            Me(Me.tableOrderPrint.StyleItemTotalCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintBundleLabelNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.PrintBundleLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintBundleLabelNull()
            Me(Me.tableOrderPrint.PrintBundleLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyPerBundleNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.QtyPerBundleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyPerBundleNull()
            Me(Me.tableOrderPrint.QtyPerBundleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.DepartmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentIDNull()
            Me(Me.tableOrderPrint.DepartmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.DepartmentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNameNull()
            Me(Me.tableOrderPrint.DepartmentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlueNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.GlueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlueNull()
            Me(Me.tableOrderPrint.GlueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippingReportIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShippingReportIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippingReportIDNull()
            Me(Me.tableOrderPrint.ShippingReportIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippingReportNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.ShippingReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippingReportNameNull()
            Me(Me.tableOrderPrint.ShippingReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlantIDNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.PlantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlantIDNull()
            Me(Me.tableOrderPrint.PlantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlantNameNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.PlantNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlantNameNull()
            Me(Me.tableOrderPrint.PlantNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNonInventoryNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.NonInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNonInventoryNull()
            Me(Me.tableOrderPrint.NonInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpchargeNull() As Boolean
            Return Me.IsNull(Me.tableOrderPrint.UpchargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpchargeNull()
            Me(Me.tableOrderPrint.UpchargeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FoamFiberTotalDataTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoamFiberTotalDataTable As FoamFiberTotalDataTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoamFiberTotalDataTable = CType(Me.Table,FoamFiberTotalDataTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoamFiberTotalDataTable.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'FoamFiberTotalDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoamFiberTotalDataTable.GroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFoamFiberTotalDataTable.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'FoamFiberTotalDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoamFiberTotalDataTable.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFoamFiberTotalDataTable.QtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'FoamFiberTotalDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFoamFiberTotalDataTable.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableFoamFiberTotalDataTable.GroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupNameNull()
            Me(Me.tableFoamFiberTotalDataTable.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableFoamFiberTotalDataTable.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableFoamFiberTotalDataTable.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableFoamFiberTotalDataTable.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tableFoamFiberTotalDataTable.QtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OrderPrintRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OrderPrintRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OrderPrintRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OrderPrintRow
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
    Public Class FoamFiberTotalDataTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FoamFiberTotalDataTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FoamFiberTotalDataTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FoamFiberTotalDataTableRow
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
