' Lists orders and their items for a date range, optionally narrowed to one style, and shows the
' load sheets of the order the user clicks. Load fills the style list and both grids for the past
' week, and RefreshGrid later refills them from the date pickers and the chosen style. Clicking an
' order row reads its load sheets directly from the database into a separate unbound grid. Buttons
' and double-clicks check a permission, then pass the selected order or load sheet ID to other MDI
' child forms. The style query and the load sheet query both use the connection held on MDI; each
' opens it and closes it in a Finally block.
Imports System.Data.SqlClient
Imports System.Data.SqlDbType

Public Class OrderNavigator

    Private Sub OrderNavigator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FillStyleComboBox runs first and opens and closes MDI.DBConn on its own, so the style
        ' list is ready before any refresh.
        FillStyleComboBox()
        ' The start is set seven days back at 00:00:00 and the end to today at 23:59:59, so whole
        ' days are covered. Run on a Friday, the list spans the previous Friday through today.
        dtStart.Value = Strings.Format(DateAdd(DateInterval.Day, -7, Now()), "MM/dd/yyyy") & " 00:00:00"
        dtEnd.Value = Strings.Format(Now(), "MM/dd/yyyy") & " 23:59:59"
        ' Both adapters get the same bounds, so the item rows match the order rows that the
        ' relation below links them to.
        Me.OrdersTableAdapter.FillByOrderDate(Me.OrderNavigatorDataSet.Orders, dtStart.Value, dtEnd.Value)
        Me.OrdersItemsTableAdapter.FillByOrderDate(Me.OrderNavigatorDataSet.OrdersItems, dtStart.Value, dtEnd.Value)
        ' Mono's BindingSource drops a relation DataMember set while its parent is initializing.
        OrdersItemsDataGridView.DataSource = Nothing
        ' Once this is set, the items grid shows only the items of the order that is current in
        ' the orders binding source.
        OrdersItemsBindingSource.DataMember = "FK_Orders_OrdersItems"
        OrdersItemsDataGridView.DataSource = OrdersItemsBindingSource
    End Sub

    Private Sub OrdersDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OrdersDataGridView.CellClick
        ' RowIndex is -1 when a column header is clicked, so that case clears the load sheet grid
        ' instead of looking up an order.
        Dim thisRow As Long = e.RowIndex
        If thisRow >= 0 Then
            ' Cell 0 holds the order ID. It arrives as a String, and LoadLoadSheets binds it as a
            ' BigInt parameter.
            LoadLoadSheets(OrdersDataGridView.Rows(thisRow).Cells(0).Value)
        Else
            dgLoadSheets.Rows.Clear()
        End If
    End Sub

    Private Sub OrdersDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OrdersDataGridView.CellDoubleClick
        ' Either permission is enough to open the order form; the Or evaluates both checks.
        If ValidatePermission("Order Entry/Edit") Or ValidatePermission("Order View") Then
            OrderEntry.MdiParent = MDI
            OrderEntry.Show()
            ' DirectCast needs the cell's boxed value to already be a Long, or it throws.
            OrderEntry.LoadOrder(DirectCast(OrdersDataGridView.CurrentRow.Cells(0).Value, Long))
        Else
            MessageBox.Show("You do not have permission to view this screen or report.", "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshGrid()
    End Sub

    ''' <summary>
    ''' Item rows are cleared before order rows so no item is left without its order. An empty style
    ''' text selects the date-only queries; otherwise both tables are filtered by style name and
    ''' date.
    ''' </summary>
    Private Sub RefreshGrid()
        Me.Cursor = Cursors.WaitCursor
        Me.OrderNavigatorDataSet.OrdersItems.Clear()
        Me.OrderNavigatorDataSet.Orders.Clear()
        ' The blank first entry that FillStyleComboBox adds gives an empty Text, which here means
        ' all styles.
        If cmbStyle.Text <> "" Then
            Me.OrdersTableAdapter.FillByStyleNameANDOrderDate(Me.OrderNavigatorDataSet.Orders, dtStart.Value, dtEnd.Value, cmbStyle.Text)
            Me.OrdersItemsTableAdapter.FillByStyleNameAndOrderDate(Me.OrderNavigatorDataSet.OrdersItems, dtStart.Value, dtEnd.Value, cmbStyle.Text)
        Else
            Me.OrdersTableAdapter.FillByOrderDate(Me.OrderNavigatorDataSet.Orders, dtStart.Value, dtEnd.Value)
            Me.OrdersItemsTableAdapter.FillByOrderDate(Me.OrderNavigatorDataSet.OrdersItems, dtStart.Value, dtEnd.Value)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCloseOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseOrder.Click
        If ValidatePermission("Close Order") Then
            ' Only an order whose cell 5 status equals MDI.ORDERSTATUSDEFAULT can be closed. For
            ' any other status, or with no current row, the click does nothing, and AndAlso stops
            ' the cell read when there is no row.
            If OrdersDataGridView.CurrentRow IsNot Nothing AndAlso OrdersDataGridView.CurrentRow.Cells(5).Value.ToString = MDI.ORDERSTATUSDEFAULT Then
                Dim result As DialogResult = MessageBox.Show("Are you sure you want to close the selected Order?", "Close Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = Windows.Forms.DialogResult.Yes Then
                    CloseOrder(OrdersDataGridView.CurrentRow.Cells(0).Value)
                    ' The grid is refilled so the closed order's changed state shows.
                    RefreshGrid()
                End If
            End If
        Else
            MessageBox.Show("You do not have permission to close an Order.", "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub btnDeleteOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteOrder.Click
        If ValidatePermission("Delete Order") Then
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to DELETE the selected Order? This will also delete the invoice and payments. This operation cannot be undone.", "DELETE Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' The confirmation is asked before the row check, so with no current row a Yes answer
            ' does nothing.
            If result = Windows.Forms.DialogResult.Yes AndAlso OrdersDataGridView.CurrentRow IsNot Nothing Then
                ' The order's coil cushion records are deleted through DBQueries before
                ' DeleteOrder removes the order itself.
                DBQueries.CoilCushionsDeleteOrder(OrdersDataGridView.CurrentRow.Cells(0).Value)
                DeleteOrder(OrdersDataGridView.CurrentRow.Cells(0).Value)
                RefreshGrid()
            End If
        Else
            MessageBox.Show("You do not have permission to DELETE an Order.", "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If ValidatePermission("Print Order") Then
            If OrdersDataGridView.CurrentRow IsNot Nothing Then
                OrderPrintScreen.MdiParent = MDI
                OrderPrintScreen.Show()
                OrderPrintScreen.SetOrderID(DirectCast(OrdersDataGridView.CurrentRow.Cells(0).Value, Long))
                ' Disables this navigator so it cannot be used while the print screen is open.
                Enabled = False
            End If
        Else
            MessageBox.Show("You do not have permission to Print an Order.", "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub btnPrintGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintGrid.Click
        ' Now() is concatenated as text, so the report title carries the current date and time.
        PrintDGV.Print_DataGridView(OrdersDataGridView, "Order Navigator Report: " & Now())
    End Sub

    ''' <summary>
    ''' Reads every style name in alphabetical order into cmbStyle, after a blank first entry that
    ''' RefreshGrid treats as no style filter. Any exception is shown in full in a message box, and
    ''' the connection is closed in Finally either way.
    ''' </summary>
    Private Sub FillStyleComboBox()
        Dim StyleNamesCmd As New SqlClient.SqlCommand
        Try
            MDI.DBConn.Open()
            StyleNamesCmd.CommandText = "SELECT [Name] FROM Style ORDER BY [Name]"
            StyleNamesCmd.Connection = MDI.DBConn
            Dim Reader As SqlClient.SqlDataReader = StyleNamesCmd.ExecuteReader
            cmbStyle.Items.Add("")
            While Reader.Read
                cmbStyle.Items.Add(Reader.GetString(0))
            End While
            Reader.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub

    Private Sub OrdersDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OrdersDataGridView.CellContentClick

    End Sub

    Private Sub OrdersItemsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrdersItemsBindingSource.CurrentChanged

    End Sub

    ''' <summary>
    ''' Opens the load sheet form for the selected order and starts a new load sheet. LoadOrder runs
    ''' before NewLoadSheet.
    ''' </summary>
    Private Sub btnLoadSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadSheet.Click
        If ValidatePermission("Load Sheet Entry/Edit") Then
            LoadSheetEntryEdit.MdiParent = MDI
            LoadSheetEntryEdit.Show()
            LoadSheetEntryEdit.LoadOrder(DirectCast(OrdersDataGridView.CurrentRow.Cells(0).Value, Long))
            ' NewLoadSheet is called only after LoadOrder has given the form its order.
            LoadSheetEntryEdit.NewLoadSheet()
        Else
            MessageBox.Show("You do not have permission to Print an Order.", "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the unbound load sheet grid on each call. It clears the rows, configures seven
    ''' columns, then adds one row per LoadSheet record of the order, sorted by load number and then
    ''' ID. A null cell value arrives as Nothing, which VB treats as equal to an empty string, so
    ''' that case skips the whole load just as "" does.
    ''' </summary>
    Private Sub LoadLoadSheets(ByVal OrderID As String)
        Dim LoadSheetsCmd As New SqlClient.SqlCommand
        Try
            If OrderID <> "" Then
                Cursor.Current = Cursors.WaitCursor
                LoadSheetsCmd.Connection = MDI.DBConn
                Dim LoadSheetsReader As SqlClient.SqlDataReader
                MDI.DBConn.Open()
                dgLoadSheets.Rows.Clear()

                ' Setting ColumnCount to 7 when the grid already has seven keeps those columns, so
                ' each call reapplies the settings below to the same columns.
                dgLoadSheets.ColumnCount = 7

                dgLoadSheets.AllowUserToDeleteRows = False
                dgLoadSheets.AllowUserToOrderColumns = False
                dgLoadSheets.AllowUserToAddRows = False

                dgLoadSheets.SelectionMode = DataGridViewSelectionMode.CellSelect

                dgLoadSheets.Columns(0).HeaderText = "ID"
                dgLoadSheets.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
                dgLoadSheets.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgLoadSheets.Columns(0).ReadOnly = True
                ' Column 0 holds the load sheet ID. It is hidden but is read when a row is
                ' double-clicked or printed.
                dgLoadSheets.Columns(0).Visible = False


                dgLoadSheets.Columns(1).HeaderText = "Load Date"
                dgLoadSheets.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
                dgLoadSheets.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                dgLoadSheets.Columns(1).ReadOnly = True
                ' The date format only affects cells whose value is a date type; a text value is
                ' shown as it is.
                dgLoadSheets.Columns(1).DefaultCellStyle.Format = "MM/dd/yyyy"

                dgLoadSheets.Columns(2).HeaderText = "Trailer Number"
                dgLoadSheets.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
                dgLoadSheets.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                dgLoadSheets.Columns(2).ReadOnly = True

                dgLoadSheets.Columns(3).HeaderText = "Load Number"
                dgLoadSheets.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
                dgLoadSheets.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                dgLoadSheets.Columns(3).ReadOnly = True

                dgLoadSheets.Columns(4).HeaderText = "Entered"
                dgLoadSheets.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
                dgLoadSheets.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                dgLoadSheets.Columns(4).ReadOnly = True

                dgLoadSheets.Columns(5).HeaderText = "Edited"
                dgLoadSheets.Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable
                dgLoadSheets.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                dgLoadSheets.Columns(5).ReadOnly = True

                ' Column 6 keeps the order ID hidden, so the double-click handler can pass it to
                ' LoadOrder.
                dgLoadSheets.Columns(6).HeaderText = "OrderID"
                dgLoadSheets.Columns(6).SortMode = DataGridViewColumnSortMode.NotSortable
                dgLoadSheets.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                dgLoadSheets.Columns(6).Visible = False

                dgLoadSheets.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                dgLoadSheets.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                dgLoadSheets.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                Dim LoadSheetsSQL As String = "SELECT * FROM LoadSheet WHERE OrderID=@OrderID ORDER BY LoadNumber,ID"

                ' The string ID is converted to BigInt when the command runs. A non-numeric ID
                ' therefore fails at ExecuteReader, and the Catch below reports it.
                LoadSheetsCmd.Parameters.Add(New SqlParameter("@OrderID", SqlDbType.BigInt)).Value = OrderID

                LoadSheetsCmd.CommandText = LoadSheetsSQL
                LoadSheetsReader = LoadSheetsCmd.ExecuteReader

                Dim newRowIndex As Long
                While LoadSheetsReader.Read
                    ' Rows.Add with no arguments appends an empty row and returns its index, and
                    ' the cells are then filled by position.
                    newRowIndex = dgLoadSheets.Rows.Add()
                    dgLoadSheets.Rows(newRowIndex).Cells(0).Value = LoadSheetsReader.Item("ID")
                    dgLoadSheets.Rows(newRowIndex).Cells(1).Value = LoadSheetsReader.Item("LoadDate")
                    dgLoadSheets.Rows(newRowIndex).Cells(2).Value = LoadSheetsReader.Item("TrailerNumber")
                    dgLoadSheets.Rows(newRowIndex).Cells(3).Value = LoadSheetsReader.Item("LoadNumber")
                    ' The Entered and Edited columns each join a user and a date with " - " into
                    ' one text, shaped like "name - date".
                    dgLoadSheets.Rows(newRowIndex).Cells(4).Value = LoadSheetsReader.Item("EnteredBy") & " - " & LoadSheetsReader.Item("EnteredDate")
                    dgLoadSheets.Rows(newRowIndex).Cells(5).Value = LoadSheetsReader.Item("EditedBy") & " - " & LoadSheetsReader.Item("EditedDate")
                    dgLoadSheets.Rows(newRowIndex).Cells(6).Value = LoadSheetsReader.Item("OrderID")
                End While

                LoadSheetsReader.Close()

                ' Columns are resized after all rows are added, so their widths fit the new
                ' content.
                dgLoadSheets.AutoResizeColumns()

                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            ' This close also runs when the ID is empty and the connection was never opened in
            ' this call.
            MDI.DBConn.Close()
        End Try
    End Sub

    Private Sub dgLoadSheets_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgLoadSheets.CellContentClick

    End Sub

    Private Sub dgLoadSheets_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgLoadSheets.CellDoubleClick
        If ValidatePermission("Load Sheet Entry/Edit") Then
            ' The header row, at -1, is ignored, as in the orders grid.
            Dim thisRow As Long = e.RowIndex
            If thisRow >= 0 Then
                LoadSheetEntryEdit.MdiParent = MDI
                LoadSheetEntryEdit.Show()
                ' Restores the load sheet form from minimized or maximized before loading into it.
                LoadSheetEntryEdit.WindowState = FormWindowState.Normal
                ' The order comes from hidden column 6 and is loaded first; then the load sheet is
                ' loaded by its ID from hidden column 0.
                LoadSheetEntryEdit.LoadOrder(dgLoadSheets.Rows(thisRow).Cells(6).Value)
                LoadSheetEntryEdit.LoadLoadSheet(dgLoadSheets.Rows(thisRow).Cells(0).Value)
                LoadSheetEntryEdit.BringToFront()
            End If
        Else
            MessageBox.Show("You do not have permission to view this screen or report.", "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub btnPrintLoadSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintLoadSheet.Click
        If ValidatePermission("Load Sheet Entry/Edit") Then
            ' CurrentRow is Nothing when the grid has no rows, for example before any order has
            ' been clicked.
            If Not dgLoadSheets.CurrentRow Is Nothing Then
                Dim thisRow As Long = dgLoadSheets.CurrentRow.Index
                If thisRow >= 0 Then
                    ' The load sheet ID from hidden column 0 is passed with True to
                    ' Reports.LoadSheetReportPrint.
                    Reports.LoadSheetReportPrint(dgLoadSheets.Rows(thisRow).Cells(0).Value, True)
                End If
            End If
        Else
            MessageBox.Show("You do not have permission to view this screen or report.", "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
End Class
