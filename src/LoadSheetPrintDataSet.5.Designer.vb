Option Strict Off
Option Explicit On

Partial Public Class LoadSheetPrintDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LoadSheetPrintDataTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItem() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleItemColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItem' in table 'LoadSheetPrintDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemQty() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleItemQtyColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemQty' in table 'LoadSheetPrintDataTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleItemQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Description1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description1' in table 'LoadSheetPrintDataTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Description1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Description2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description2' in table 'LoadSheetPrintDataTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Description2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description3() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Description3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description3' in table 'LoadSheetPrintDataTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Description3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CutStyle() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.CutStyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutStyle' in table 'LoadSheetPrintDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.CutStyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemCustomerPartNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleItemCustomerPartNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemCustomerPartNumber' in table 'LoadSheetPrintData"& _ 
                            "Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleItemCustomerPartNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemPrice() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleItemPriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemPrice' in table 'LoadSheetPrintDataTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleItemPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Fiber1IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1ID' in table 'LoadSheetPrintDataTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Fiber1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F1NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Name' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F1NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Width() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F1WidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Width' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F1WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Length() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F1LengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Length' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F1LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F1GradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1Grade' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F1GradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1PrintOnFiberOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F1PrintOnFiberOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1PrintOnFiberOrder' in table 'LoadSheetPrintDataTable' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F1PrintOnFiberOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1CostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F1CostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1CostPerBF' in table 'LoadSheetPrintDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F1CostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Fiber1BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1BF' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Fiber1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber1Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Fiber1CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber1Cost' in table 'LoadSheetPrintDataTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Fiber1CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2ID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Fiber2IDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2ID' in table 'LoadSheetPrintDataTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Fiber2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F2NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Name' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F2NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Width() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F2WidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Width' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F2WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Length() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F2LengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Length' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F2LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2Grade() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F2GradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2Grade' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F2GradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2PrintOnFiberOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F2PrintOnFiberOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2PrintOnFiberOrder' in table 'LoadSheetPrintDataTable' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F2PrintOnFiberOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2CostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.F2CostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2CostPerBF' in table 'LoadSheetPrintDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.F2CostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2BF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Fiber2BFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2BF' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Fiber2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fiber2Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.Fiber2CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fiber2Cost' in table 'LoadSheetPrintDataTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.Fiber2CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.PolyfoamIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamID' in table 'LoadSheetPrintDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.PolyfoamIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.FoamNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamName' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.FoamNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamWidth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.FoamWidthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamWidth' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.FoamWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamLength() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.FoamLengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamLength' in table 'LoadSheetPrintDataTable' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.FoamLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamGrade() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.FoamGradeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamGrade' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.FoamGradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamPrintOnFoamORder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.FoamPrintOnFoamORderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamPrintOnFoamORder' in table 'LoadSheetPrintDataTable' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.FoamPrintOnFoamORderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoamCostPerBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.FoamCostPerBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoamCostPerBF' in table 'LoadSheetPrintDataTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.FoamCostPerBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.PolyfoamBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamBF' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.PolyfoamBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PolyfoamCost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.PolyfoamCostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PolyfoamCost' in table 'LoadSheetPrintDataTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.PolyfoamCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StyleItemTotalCost() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.StyleItemTotalCostColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StyleItemTotalCost' in table 'LoadSheetPrintDataTable' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.StyleItemTotalCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintBundleLabel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.PrintBundleLabelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintBundleLabel' in table 'LoadSheetPrintDataTable' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.PrintBundleLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QtyPerBundle() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.QtyPerBundleColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyPerBundle' in table 'LoadSheetPrintDataTable' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.QtyPerBundleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.DepartmentIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentID' in table 'LoadSheetPrintDataTable' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.DepartmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepartmentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.DepartmentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepartmentName' in table 'LoadSheetPrintDataTable' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.DepartmentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glue() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLoadSheetPrintDataTable.GlueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glue' in table 'LoadSheetPrintDataTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoadSheetPrintDataTable.GlueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
