Option Strict Off
Option Explicit On

Partial Public Class StyleListingReportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StyleListingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Length() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F2LengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Length' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F2LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F2GradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Grade' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F2GradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2PrintOnFiberOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F2PrintOnFiberOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2PrintOnFiberOrder' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F2PrintOnFiberOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2CostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.F2CostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2CostPerBF' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.F2CostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Fiber2BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2BF' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Fiber2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.Fiber2CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2Cost' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.Fiber2CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.PolyfoamIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamID' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.PolyfoamIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.FoamNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamName' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.FoamNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.FoamWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamWidth' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.FoamWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamLength() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.FoamLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamLength' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.FoamLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamGrade() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.FoamGradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamGrade' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.FoamGradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamPrintOnFoamORder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.FoamPrintOnFoamORderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamPrintOnFoamORder' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.FoamPrintOnFoamORderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamCostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.FoamCostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamCostPerBF' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.FoamCostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.PolyfoamBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamBF' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.PolyfoamBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.PolyfoamCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamCost' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.PolyfoamCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemTotalCost() As Single
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.StyleItemTotalCostColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemTotalCost' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.StyleItemTotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintBundleLabel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.PrintBundleLabelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintBundleLabel' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.PrintBundleLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyPerBundle() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.QtyPerBundleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyPerBundle' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.QtyPerBundleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.DepartmentIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentID' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.DepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.DepartmentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentName' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.DepartmentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.GlueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glue' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.GlueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippingReportID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.ShippingReportIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingReportID' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.ShippingReportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShippingReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.ShippingReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingReportName' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.ShippingReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlantID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.PlantIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlantID' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.PlantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableStyleListing.PlantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlantName' in table 'StyleListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStyleListing.PlantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableStyleListing.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleDescNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleDescNull()
            Me(Me.tableStyleListing.StyleDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleCustPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleCustPartNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleCustPartNumberNull()
            Me(Me.tableStyleListing.StyleCustPartNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleCostNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleCostNull()
            Me(Me.tableStyleListing.StyleCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStylePriceNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StylePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStylePriceNull()
            Me(Me.tableStyleListing.StylePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderPrintStyleNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.OrderPrintStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderPrintStyleNull()
            Me(Me.tableStyleListing.OrderPrintStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnteredByNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.EnteredByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnteredByNull()
            Me(Me.tableStyleListing.EnteredByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnteredDateNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.EnteredDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnteredDateNull()
            Me(Me.tableStyleListing.EnteredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleIDNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleIDNull()
            Me(Me.tableStyleListing.StyleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemNull()
            Me(Me.tableStyleListing.StyleItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemNameNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleItemNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemNameNull()
            Me(Me.tableStyleListing.StyleItemNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemQtyNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleItemQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemQtyNull()
            Me(Me.tableStyleListing.StyleItemQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription1Null() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Description1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription1Null()
            Me(Me.tableStyleListing.Description1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription2Null() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Description2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription2Null()
            Me(Me.tableStyleListing.Description2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescription3Null() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Description3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescription3Null()
            Me(Me.tableStyleListing.Description3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCutStyleNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.CutStyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCutStyleNull()
            Me(Me.tableStyleListing.CutStyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemCustomerPartNumberNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleItemCustomerPartNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemCustomerPartNumberNull()
            Me(Me.tableStyleListing.StyleItemCustomerPartNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleItemPriceNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.StyleItemPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleItemPriceNull()
            Me(Me.tableStyleListing.StyleItemPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1IDNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Fiber1IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1IDNull()
            Me(Me.tableStyleListing.Fiber1IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1NameNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F1NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1NameNull()
            Me(Me.tableStyleListing.F1NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1WidthNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F1WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1WidthNull()
            Me(Me.tableStyleListing.F1WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1LengthNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F1LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1LengthNull()
            Me(Me.tableStyleListing.F1LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1GradeNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F1GradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1GradeNull()
            Me(Me.tableStyleListing.F1GradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1PrintOnFiberOrderNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F1PrintOnFiberOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1PrintOnFiberOrderNull()
            Me(Me.tableStyleListing.F1PrintOnFiberOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1CostPerBFNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F1CostPerBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1CostPerBFNull()
            Me(Me.tableStyleListing.F1CostPerBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1BFNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Fiber1BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1BFNull()
            Me(Me.tableStyleListing.Fiber1BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber1CostNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Fiber1CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber1CostNull()
            Me(Me.tableStyleListing.Fiber1CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiber2IDNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.Fiber2IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiber2IDNull()
            Me(Me.tableStyleListing.Fiber2IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2NameNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F2NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2NameNull()
            Me(Me.tableStyleListing.F2NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2WidthNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F2WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2WidthNull()
            Me(Me.tableStyleListing.F2WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2LengthNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F2LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2LengthNull()
            Me(Me.tableStyleListing.F2LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2GradeNull() As Boolean
            Return Me.IsNull(Me.tableStyleListing.F2GradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2GradeNull()
            Me(Me.tableStyleListing.F2GradeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
