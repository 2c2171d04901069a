Partial Public Class LoadSheetPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LoadSheetPrintDataTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1GradeNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F1GradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1GradeNull()
            Me(Me.tableLoadSheetPrintDataTable.F1GradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1PrintOnFiberOrderNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F1PrintOnFiberOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1PrintOnFiberOrderNull()
            Me(Me.tableLoadSheetPrintDataTable.F1PrintOnFiberOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1CostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F1CostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1CostPerBFNull()
            Me(Me.tableLoadSheetPrintDataTable.F1CostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1BFNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Fiber1BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1BFNull()
            Me(Me.tableLoadSheetPrintDataTable.Fiber1BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1CostNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Fiber1CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1CostNull()
            Me(Me.tableLoadSheetPrintDataTable.Fiber1CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2IDNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Fiber2IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2IDNull()
            Me(Me.tableLoadSheetPrintDataTable.Fiber2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2NameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2NameNull()
            Me(Me.tableLoadSheetPrintDataTable.F2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2WidthNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F2WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2WidthNull()
            Me(Me.tableLoadSheetPrintDataTable.F2WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2LengthNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F2LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2LengthNull()
            Me(Me.tableLoadSheetPrintDataTable.F2LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2GradeNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F2GradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2GradeNull()
            Me(Me.tableLoadSheetPrintDataTable.F2GradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2PrintOnFiberOrderNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F2PrintOnFiberOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2PrintOnFiberOrderNull()
            Me(Me.tableLoadSheetPrintDataTable.F2PrintOnFiberOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2CostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.F2CostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2CostPerBFNull()
            Me(Me.tableLoadSheetPrintDataTable.F2CostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2BFNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Fiber2BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2BFNull()
            Me(Me.tableLoadSheetPrintDataTable.Fiber2BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2CostNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.Fiber2CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2CostNull()
            Me(Me.tableLoadSheetPrintDataTable.Fiber2CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamIDNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.PolyfoamIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamIDNull()
            Me(Me.tableLoadSheetPrintDataTable.PolyfoamIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamNameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.FoamNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamNameNull()
            Me(Me.tableLoadSheetPrintDataTable.FoamNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamWidthNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.FoamWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamWidthNull()
            Me(Me.tableLoadSheetPrintDataTable.FoamWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamLengthNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.FoamLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamLengthNull()
            Me(Me.tableLoadSheetPrintDataTable.FoamLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamGradeNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.FoamGradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamGradeNull()
            Me(Me.tableLoadSheetPrintDataTable.FoamGradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamPrintOnFoamORderNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.FoamPrintOnFoamORderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamPrintOnFoamORderNull()
            Me(Me.tableLoadSheetPrintDataTable.FoamPrintOnFoamORderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamCostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.FoamCostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamCostPerBFNull()
            Me(Me.tableLoadSheetPrintDataTable.FoamCostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamBFNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.PolyfoamBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamBFNull()
            Me(Me.tableLoadSheetPrintDataTable.PolyfoamBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamCostNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.PolyfoamCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamCostNull()
            Me(Me.tableLoadSheetPrintDataTable.PolyfoamCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemTotalCostNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.StyleItemTotalCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemTotalCostNull()
            Me(Me.tableLoadSheetPrintDataTable.StyleItemTotalCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintBundleLabelNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.PrintBundleLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintBundleLabelNull()
            Me(Me.tableLoadSheetPrintDataTable.PrintBundleLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyPerBundleNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.QtyPerBundleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyPerBundleNull()
            Me(Me.tableLoadSheetPrintDataTable.QtyPerBundleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentIDNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.DepartmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentIDNull()
            Me(Me.tableLoadSheetPrintDataTable.DepartmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.DepartmentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNameNull()
            Me(Me.tableLoadSheetPrintDataTable.DepartmentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlueNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.GlueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlueNull()
            Me(Me.tableLoadSheetPrintDataTable.GlueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippingReportIDNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShippingReportIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippingReportIDNull()
            Me(Me.tableLoadSheetPrintDataTable.ShippingReportIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippingReportNameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.ShippingReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippingReportNameNull()
            Me(Me.tableLoadSheetPrintDataTable.ShippingReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlantIDNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.PlantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlantIDNull()
            Me(Me.tableLoadSheetPrintDataTable.PlantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlantNameNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.PlantNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlantNameNull()
            Me(Me.tableLoadSheetPrintDataTable.PlantNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNonInventoryNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.NonInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNonInventoryNull()
            Me(Me.tableLoadSheetPrintDataTable.NonInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpchargeNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.UpchargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpchargeNull()
            Me(Me.tableLoadSheetPrintDataTable.UpchargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadDateNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.LoadDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadDateNull()
            Me(Me.tableLoadSheetPrintDataTable.LoadDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadNumberNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.LoadNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadNumberNull()
            Me(Me.tableLoadSheetPrintDataTable.LoadNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrailerNumberNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.TrailerNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrailerNumberNull()
            Me(Me.tableLoadSheetPrintDataTable.TrailerNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLSQtyNull() As Boolean
            Return Me.IsNull(Me.tableLoadSheetPrintDataTable.LSQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLSQtyNull()
            Me(Me.tableLoadSheetPrintDataTable.LSQtyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LoadSheetPrintDataTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LoadSheetPrintDataTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LoadSheetPrintDataTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LoadSheetPrintDataTableRow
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
    
    Public Delegate Sub LoadSheetPrintDataTableRowChangeEventHandler(ByVal sender As Object, ByVal e As LoadSheetPrintDataTableRowChangeEvent)
End Class
