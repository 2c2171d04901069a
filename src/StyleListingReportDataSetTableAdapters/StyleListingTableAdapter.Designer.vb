Namespace StyleListingReportDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class StyleListingTableAdapter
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
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
            tableMapping.DataSetTable = "StyleListing"
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("StyleDesc", "StyleDesc")
            tableMapping.ColumnMappings.Add("StyleCustPartNumber", "StyleCustPartNumber")
            tableMapping.ColumnMappings.Add("StyleCost", "StyleCost")
            tableMapping.ColumnMappings.Add("StylePrice", "StylePrice")
            tableMapping.ColumnMappings.Add("OrderPrintStyle", "OrderPrintStyle")
            tableMapping.ColumnMappings.Add("EnteredBy", "EnteredBy")
            tableMapping.ColumnMappings.Add("EnteredDate", "EnteredDate")
            tableMapping.ColumnMappings.Add("StyleID", "StyleID")
            tableMapping.ColumnMappings.Add("StyleItem", "StyleItem")
            tableMapping.ColumnMappings.Add("StyleItemName", "StyleItemName")
            tableMapping.ColumnMappings.Add("StyleItemQty", "StyleItemQty")
            tableMapping.ColumnMappings.Add("Description1", "Description1")
            tableMapping.ColumnMappings.Add("Description2", "Description2")
            tableMapping.ColumnMappings.Add("Description3", "Description3")
            tableMapping.ColumnMappings.Add("CutStyle", "CutStyle")
            tableMapping.ColumnMappings.Add("StyleItemCustomerPartNumber", "StyleItemCustomerPartNumber")
            tableMapping.ColumnMappings.Add("StyleItemPrice", "StyleItemPrice")
            tableMapping.ColumnMappings.Add("Fiber1ID", "Fiber1ID")
            tableMapping.ColumnMappings.Add("F1Name", "F1Name")
            tableMapping.ColumnMappings.Add("F1Width", "F1Width")
            tableMapping.ColumnMappings.Add("F1Length", "F1Length")
            tableMapping.ColumnMappings.Add("F1Grade", "F1Grade")
            tableMapping.ColumnMappings.Add("F1PrintOnFiberOrder", "F1PrintOnFiberOrder")
            tableMapping.ColumnMappings.Add("F1CostPerBF", "F1CostPerBF")
            tableMapping.ColumnMappings.Add("Fiber1BF", "Fiber1BF")
            tableMapping.ColumnMappings.Add("Fiber1Cost", "Fiber1Cost")
            tableMapping.ColumnMappings.Add("Fiber2ID", "Fiber2ID")
            tableMapping.ColumnMappings.Add("F2Name", "F2Name")
            tableMapping.ColumnMappings.Add("F2Width", "F2Width")
            tableMapping.ColumnMappings.Add("F2Length", "F2Length")
            tableMapping.ColumnMappings.Add("F2Grade", "F2Grade")
            tableMapping.ColumnMappings.Add("F2PrintOnFiberOrder", "F2PrintOnFiberOrder")
            tableMapping.ColumnMappings.Add("F2CostPerBF", "F2CostPerBF")
            tableMapping.ColumnMappings.Add("Fiber2BF", "Fiber2BF")
            tableMapping.ColumnMappings.Add("Fiber2Cost", "Fiber2Cost")
            tableMapping.ColumnMappings.Add("PolyfoamID", "PolyfoamID")
            tableMapping.ColumnMappings.Add("FoamName", "FoamName")
            tableMapping.ColumnMappings.Add("FoamWidth", "FoamWidth")
            tableMapping.ColumnMappings.Add("FoamLength", "FoamLength")
            tableMapping.ColumnMappings.Add("FoamGrade", "FoamGrade")
            tableMapping.ColumnMappings.Add("FoamPrintOnFoamORder", "FoamPrintOnFoamORder")
            tableMapping.ColumnMappings.Add("FoamCostPerBF", "FoamCostPerBF")
            tableMapping.ColumnMappings.Add("PolyfoamBF", "PolyfoamBF")
            tableMapping.ColumnMappings.Add("PolyfoamCost", "PolyfoamCost")
            tableMapping.ColumnMappings.Add("StyleItemTotalCost", "StyleItemTotalCost")
            tableMapping.ColumnMappings.Add("PrintBundleLabel", "PrintBundleLabel")
            tableMapping.ColumnMappings.Add("QtyPerBundle", "QtyPerBundle")
            tableMapping.ColumnMappings.Add("DepartmentID", "DepartmentID")
            tableMapping.ColumnMappings.Add("DepartmentName", "DepartmentName")
            tableMapping.ColumnMappings.Add("Glue", "Glue")
            tableMapping.ColumnMappings.Add("ShippingReportID", "ShippingReportID")
            tableMapping.ColumnMappings.Add("ShippingReportName", "ShippingReportName")
            tableMapping.ColumnMappings.Add("PlantID", "PlantID")
            tableMapping.ColumnMappings.Add("PlantName", "PlantName")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.EVRADEX.My.MySettings.Default.LJConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Customer.Name AS CustomerName, Style.ID, Style.Name, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Cost AS StyleCost, Style.Price AS StylePrice, Style.OrderPrintStyle, Style.EnteredBy, Style.EnteredDate, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Name AS StyleItemName, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Style LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON Style.ID = StyleItems.StyleID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Style.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "Where Style.InActive = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY CustomerName, Style.Name, Style.ID, StyleItems.StyleItem"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     Customer.Name AS CustomerName, Style.ID, Style.Name, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Cost AS StyleCost, Style.Price AS StylePrice, Style.OrderPrintStyle, Style.EnteredBy, Style.EnteredDate, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Name AS StyleItemName, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Style LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON Style.ID = StyleItems.StyleID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Style.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE Customer.ID = @CustomerID and style.inactive = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY CustomerName, Style.Name, Style.ID, StyleItems.StyleItem"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     Customer.Name AS CustomerName, Style.ID, Style.Name, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Cost AS StyleCost, Style.Price + (Style.Price*@Change) AS StylePrice, Style.OrderPrintStyle, Style.EnteredBy, Style.EnteredDate, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Name AS StyleItemName, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price + (StyleItems.Price*@Change) AS StyleItemPrice, StyleItems.Fiber1ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Style LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON Style.ID = StyleItems.StyleID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Style.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE Customer.ID = @CustomerID and style.inactive = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY CustomerName, Style.Name, Style.ID, StyleItems.StyleItem"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Change", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     Customer.Name AS CustomerName, Style.ID, Style.Name, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Cost AS StyleCost, Style.Price AS StylePrice, Style.OrderPrintStyle, Style.EnteredBy, Style.EnteredDate, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Name AS StyleItemName, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Style LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON Style.ID = StyleItems.StyleID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Style.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE Customer.ID = @CustomerID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY CustomerName, StyleItems.CustomerPartNumber, Style.Name, Style.ID, StyleItems.StyleItem"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     Customer.Name AS CustomerName, Style.ID, Style.Name, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Cost AS StyleCost, Style.Price AS StylePrice, Style.OrderPrintStyle, Style.EnteredBy, Style.EnteredDate, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Name AS StyleItemName, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Style LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON Style.ID = StyleItems.StyleID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Style.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "Where Style.InActive = 1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY CustomerName, Style.Name, Style.ID, StyleItems.StyleItem"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     Customer.Name AS CustomerName, Style.ID, Style.Name, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Cost AS StyleCost, Style.Price AS StylePrice, Style.OrderPrintStyle, Style.EnteredBy, Style.EnteredDate, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Name AS StyleItemName, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price AS StyleItemPrice, StyleItems.Fiber1ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Style LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON Style.ID = StyleItems.StyleID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Style.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE Style.ID = @ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY CustomerName, Style.Name, Style.ID, StyleItems.StyleItem"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT     Customer.Name AS CustomerName, Style.ID, Style.Name, Style.Description AS StyleDesc, Style.CustomerPartNumber AS StyleCustPartNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Style.Cost AS StyleCost, Style.Price + (Style.Price*@Change) AS StylePrice, Style.OrderPrintStyle, Style.EnteredBy, Style.EnteredDate, StyleItems.StyleID, StyleItems.StyleItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Name AS StyleItemName, StyleItems.Qty AS StyleItemQty, StyleItems.Description1, StyleItems.Description2, StyleItems.Description3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.CutStyle, StyleItems.CustomerPartNumber AS StyleItemCustomerPartNumber, StyleItems.Price + (StyleItems.Price*@Change) AS StyleItemPrice, StyleItems.Fiber1ID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.Name AS F1Name, F1.Width AS F1Width, F1.Lenth AS F1Length, F1.Grade AS F1Grade, F1.PrintOnFiberOrder AS F1PrintOnFiberOrder, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F1.CostPerBF AS F1CostPerBF, StyleItems.Fiber1BF, StyleItems.Fiber1Cost, StyleItems.Fiber2ID, F2.Name AS F2Name, F2.Width AS F2Width, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      F2.Lenth AS F2Length, F2.Grade AS F2Grade, F2.PrintOnFiberOrder AS F2PrintOnFiberOrder, F2.CostPerBF AS F2CostPerBF, StyleItems.Fiber2BF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.Fiber2Cost, StyleItems.PolyfoamID, Polyfoam.Name AS FoamName, Polyfoam.Width AS FoamWidth, Polyfoam.Length AS FoamLength, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam.Grade AS FoamGrade, Polyfoam.PrintOnFoamOrder AS FoamPrintOnFoamORder, Polyfoam.CostPerBF AS FoamCostPerBF, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.PolyfoamBF, StyleItems.PolyfoamCost, StyleItems.TotalCost AS StyleItemTotalCost, StyleItems.PrintBundleLabel, StyleItems.QtyPerBundle, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems.DepartmentID, Department.Name AS DepartmentName, StyleItems.Glue, StyleItems.ShippingReportID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport.Name AS ShippingReportName, StyleItems.PlantID, Plants.Name AS PlantName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM         Style LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      StyleItems ON Style.ID = StyleItems.StyleID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Customer ON Style.CustomerID = Customer.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F1 ON StyleItems.Fiber1ID = F1.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Fiber AS F2 ON StyleItems.Fiber2ID = F2.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Polyfoam ON StyleItems.PolyfoamID = Polyfoam.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Department ON StyleItems.DepartmentID = Department.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      ShippingReport ON StyleItems.ShippingReportID = ShippingReport.ID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                      Plants ON StyleItems.PlantID = Plants.ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE Style.ID = @ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ORDER BY CustomerName, Style.Name, Style.ID, StyleItems.StyleItem"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Change", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As StyleListingReportDataSet.StyleListingDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As StyleListingReportDataSet.StyleListingDataTable = New StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustomerID(ByVal dataTable As StyleListingReportDataSet.StyleListingDataTable, ByVal CustomerID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCustomerID(ByVal CustomerID As Long) As StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerID,Long)
            Dim dataTable As StyleListingReportDataSet.StyleListingDataTable = New StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustomerIDNewRate(ByVal dataTable As StyleListingReportDataSet.StyleListingDataTable, ByVal Change As Double, ByVal CustomerID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Change,Double)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCustomerIDNewRate(ByVal Change As Double, ByVal CustomerID As Long) As StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Change,Double)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerID,Long)
            Dim dataTable As StyleListingReportDataSet.StyleListingDataTable = New StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustomerIDSortByPartNumber(ByVal dataTable As StyleListingReportDataSet.StyleListingDataTable, ByVal CustomerID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCustomerIDSortByPartNumber(ByVal CustomerID As Long) As StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerID,Long)
            Dim dataTable As StyleListingReportDataSet.StyleListingDataTable = New StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInActive(ByVal dataTable As StyleListingReportDataSet.StyleListingDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByInActive() As StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As StyleListingReportDataSet.StyleListingDataTable = New StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByStyleID(ByVal dataTable As StyleListingReportDataSet.StyleListingDataTable, ByVal ID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByStyleID(ByVal ID As Long) As StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID,Long)
            Dim dataTable As StyleListingReportDataSet.StyleListingDataTable = New StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByStyleIDNewRate(ByVal dataTable As StyleListingReportDataSet.StyleListingDataTable, ByVal Change As Double, ByVal ID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Change,Double)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByStyleIDNewRate(ByVal Change As Double, ByVal ID As Long) As StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Change,Double)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ID,Long)
            Dim dataTable As StyleListingReportDataSet.StyleListingDataTable = New StyleListingReportDataSet.StyleListingDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
