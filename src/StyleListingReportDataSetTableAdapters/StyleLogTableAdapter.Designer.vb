Option Strict Off
Option Explicit On

Namespace StyleListingReportDataSetTableAdapters

    '''<summary>
    '''Reads the StyleLog backups of a style for the style edit history report.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class StyleLogTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "StyleLog"
            tableMapping.ColumnMappings.Add("StyleID", "StyleID")
            tableMapping.ColumnMappings.Add("StyleName", "StyleName")
            tableMapping.ColumnMappings.Add("StyleDescription", "StyleDescription")
            tableMapping.ColumnMappings.Add("StyleCustoemrPartNumber", "StyleCustoemrPartNumber")
            tableMapping.ColumnMappings.Add("StyleCost", "StyleCost")
            tableMapping.ColumnMappings.Add("StylePRice", "StylePRice")
            tableMapping.ColumnMappings.Add("OrderPrintStyle", "OrderPrintStyle")
            tableMapping.ColumnMappings.Add("StyleNonInventory", "StyleNonInventory")
            tableMapping.ColumnMappings.Add("StyleEnteredBy", "StyleEnteredBy")
            tableMapping.ColumnMappings.Add("StyleEnteredDate", "StyleEnteredDate")
            tableMapping.ColumnMappings.Add("InActive", "InActive")
            tableMapping.ColumnMappings.Add("SIID", "SIID")
            tableMapping.ColumnMappings.Add("SIItem", "SIItem")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Qty", "Qty")
            tableMapping.ColumnMappings.Add("Description1", "Description1")
            tableMapping.ColumnMappings.Add("Description2", "Description2")
            tableMapping.ColumnMappings.Add("Description3", "Description3")
            tableMapping.ColumnMappings.Add("CutStyle", "CutStyle")
            tableMapping.ColumnMappings.Add("CustomerPartNumber", "CustomerPartNumber")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("Fiber1Name", "Fiber1Name")
            tableMapping.ColumnMappings.Add("Fiber1BF", "Fiber1BF")
            tableMapping.ColumnMappings.Add("Fiber1Cost", "Fiber1Cost")
            tableMapping.ColumnMappings.Add("Fiber2Name", "Fiber2Name")
            tableMapping.ColumnMappings.Add("Fiber2BF", "Fiber2BF")
            tableMapping.ColumnMappings.Add("Fiber2Cost", "Fiber2Cost")
            tableMapping.ColumnMappings.Add("PolyName", "PolyName")
            tableMapping.ColumnMappings.Add("PolyfoamBF", "PolyfoamBF")
            tableMapping.ColumnMappings.Add("PolyfoamCost", "PolyfoamCost")
            tableMapping.ColumnMappings.Add("TotalCost", "TotalCost")
            tableMapping.ColumnMappings.Add("PrintBundleLabel", "PrintBundleLabel")
            tableMapping.ColumnMappings.Add("QtyPerBundle", "QtyPerBundle")
            tableMapping.ColumnMappings.Add("DeptName", "DeptName")
            tableMapping.ColumnMappings.Add("Glue", "Glue")
            tableMapping.ColumnMappings.Add("ShipReportName", "ShipReportName")
            tableMapping.ColumnMappings.Add("NonInventory", "NonInventory")
            tableMapping.ColumnMappings.Add("EditedDate", "EditedDate")
            tableMapping.ColumnMappings.Add("EditedBy", "EditedBy")
            tableMapping.ColumnMappings.Add("ID", "ID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.EVRADEX.My.MySettings.Default.LJConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     StyleID, StyleName, StyleDescription, StyleCustomerPartNumber AS StyleCustoemrPartNumber, StyleCost, StylePRice, OrderPrintStyle,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleNonInventory, StyleEnteredBy, StyleEnteredDate, InActive, SIID, SIItem, Name, Qty, Description1, Description2, Description3, CutStyle,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      CustomerPartNumber, Price, Fiber1Name, Fiber1BF, Fiber1Cost, Fiber2Name, Fiber2BF, Fiber2Cost, PolyName, PolyfoamBF, PolyfoamCost,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      TotalCost, PrintBundleLabel, QtyPerBundle, DeptName, Glue, ShipReportName, NonInventory, EditedDate, EditedBy, ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         StyleLog"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (StyleID = @StyleID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY EditedDate, ID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StyleID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        '''<summary>
        '''Fills the backups (BackupStyle rows) of one style, oldest first.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByStyleID(ByVal dataTable As StyleListingReportDataSet.StyleLogDataTable, ByVal StyleID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StyleID, Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
