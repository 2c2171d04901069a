Partial Public Class StyleListingReportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StyleListingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2PrintOnFiberOrderNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F2PrintOnFiberOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2PrintOnFiberOrderNull()
            Me(Me.tableStyleListing.F2PrintOnFiberOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2CostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F2CostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2CostPerBFNull()
            Me(Me.tableStyleListing.F2CostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2BFNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Fiber2BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2BFNull()
            Me(Me.tableStyleListing.Fiber2BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2CostNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Fiber2CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2CostNull()
            Me(Me.tableStyleListing.Fiber2CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.PolyfoamIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamIDNull()
            Me(Me.tableStyleListing.PolyfoamIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.FoamNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamNameNull()
            Me(Me.tableStyleListing.FoamNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamWidthNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.FoamWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamWidthNull()
            Me(Me.tableStyleListing.FoamWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamLengthNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.FoamLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamLengthNull()
            Me(Me.tableStyleListing.FoamLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamGradeNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.FoamGradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamGradeNull()
            Me(Me.tableStyleListing.FoamGradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamPrintOnFoamORderNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.FoamPrintOnFoamORderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamPrintOnFoamORderNull()
            Me(Me.tableStyleListing.FoamPrintOnFoamORderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFoamCostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.FoamCostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFoamCostPerBFNull()
            Me(Me.tableStyleListing.FoamCostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamBFNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.PolyfoamBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamBFNull()
            Me(Me.tableStyleListing.PolyfoamBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolyfoamCostNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.PolyfoamCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolyfoamCostNull()
            Me(Me.tableStyleListing.PolyfoamCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemTotalCostNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleItemTotalCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemTotalCostNull()
            Me(Me.tableStyleListing.StyleItemTotalCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintBundleLabelNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.PrintBundleLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintBundleLabelNull()
            Me(Me.tableStyleListing.PrintBundleLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyPerBundleNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.QtyPerBundleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyPerBundleNull()
            Me(Me.tableStyleListing.QtyPerBundleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.DepartmentIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentIDNull()
            Me(Me.tableStyleListing.DepartmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.DepartmentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNameNull()
            Me(Me.tableStyleListing.DepartmentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlueNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.GlueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlueNull()
            Me(Me.tableStyleListing.GlueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippingReportIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.ShippingReportIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippingReportIDNull()
            Me(Me.tableStyleListing.ShippingReportIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShippingReportNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.ShippingReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShippingReportNameNull()
            Me(Me.tableStyleListing.ShippingReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlantIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.PlantIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlantIDNull()
            Me(Me.tableStyleListing.PlantIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlantNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.PlantNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlantNameNull()
            Me(Me.tableStyleListing.PlantNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StyleLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableStyleLog As StyleLogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStyleLog = CType(Me.Table,StyleLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StyleIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleID' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StyleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StyleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleName' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StyleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StyleDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleDescription' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StyleDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleCustoemrPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StyleCustoemrPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleCustoemrPartNumber' in table 'StyleLog' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StyleCustoemrPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StyleCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleCost' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StyleCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StylePRice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StylePRiceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StylePRice' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StylePRiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrderPrintStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.OrderPrintStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderPrintStyle' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.OrderPrintStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleNonInventory() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StyleNonInventoryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleNonInventory' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StyleNonInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleEnteredBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StyleEnteredByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleEnteredBy' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StyleEnteredByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleEnteredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.StyleEnteredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleEnteredDate' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.StyleEnteredDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.InActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InActive' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.InActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.SIIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIID' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.SIIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIItem() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.SIItemColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIItem' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.SIItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.QtyColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description2() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Description2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Description2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description3() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Description3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Description3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CutStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.CutStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutStyle' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.CutStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.CustomerPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerPartNumber' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.CustomerPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Single
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.PriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Fiber1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1Name' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Fiber1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Fiber1BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1BF' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Fiber1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Fiber1CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1Cost' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Fiber1CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Fiber2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2Name' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Fiber2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Fiber2BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2BF' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Fiber2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.Fiber2CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2Cost' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.Fiber2CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.PolyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyName' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.PolyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.PolyfoamBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamBF' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.PolyfoamBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleLog.PolyfoamCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamCost' in table 'StyleLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleLog.PolyfoamCostColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
