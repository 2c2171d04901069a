' A form for editing a load sheet tied to one order. LoadOrder fills the order fields from Orders
' and Customer, then LoadItemGrid lists the order's items. LoadLoadSheet then fills the sheet
' fields and copies saved quantities into grid rows that already exist, so the grid must be built
' first. NewLoadSheet proposes a load number for the order in txtOrderID. SaveLoadSheet writes the
' sheet row and then rewrites its item rows from the grid, and every method opens and closes the
' shared MDI.DBConn within one call.
Option Explicit On
Imports System.Data.SqlClient

Public Class LoadSheetEntryEdit
  
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing the form closes it with no prompt, so any unsaved grid or field edits are
        ' lost.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Emptying txtLoadSheetID makes the next save an INSERT. Only the grid rows are cleared, so
    ''' the column layout set by LoadItemGrid stays in place.
    ''' </summary>
    Private Sub ClearForm()
        txtCustomer.Text = ""
        txtOrderDate.Text = ""
        txtDeliveryDate.Text = ""
        txtPurchaseOrder.Text = ""
        txtOrderID.Text = ""
        txtLoadSheetID.Text = ""
        dtLoadDate.Value = Now.Date
        txtTrailerNumber.Text = ""
        txtLoadNumber.Text = ""

        dgItems.Rows.Clear()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SaveLoadSheet()
    End Sub

    ''' <summary>
    ''' An empty txtLoadSheetID selects INSERT and a filled one selects UPDATE. After either, all
    ''' LoadSheetItems rows for the sheet are deleted and re-inserted from the grid.
    ''' </summary>
    Public Sub SaveLoadSheet()
        Dim cmd As New SqlCommand
        Dim sql As String
        Dim x As Long
        ' Both fields are required. Without them nothing is written and only the message below is
        ' shown.
        If txtTrailerNumber.Text <> "" And txtLoadNumber.Text <> "" Then
            Try
                Cursor.Current = Cursors.WaitCursor
                cmd.Connection = MDI.DBConn
                ' The shared connection must be closed on entry, because SqlConnection.Open throws
                ' on an open connection. Finally closes it again.
                MDI.DBConn.Open()

                If txtLoadSheetID.Text <> "" Then
                    sql = "UPDATE LoadSheet SET OrderID=@OrderID,LoadDate=@LoadDate,TrailerNumber=@TrailerNumber,LoadNumber=@LoadNumber,EditedDate=GETDATE(),EditedBy=@EditedBy WHERE ID=@ID"
                    ' @ID is added only on this branch because the INSERT text does not reference
                    ' it.
                    cmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.BigInt)).Value = txtLoadSheetID.Text
                    cmd.CommandText = sql
                Else
                    ' The batch ends with SELECT scope_identity(), so ExecuteScalar below returns
                    ' the new row's ID. EditedBy fills both EnteredBy and EditedBy.
                    sql = "INSERT INTO LoadSheet (OrderID,LoadDate,TrailerNumber,LoadNumber,EnteredDate,EnteredBy,EditedDate,EditedBy) " & _
                    "VALUES(@OrderID,@LoadDate,@TrailerNumber,@LoadNumber,GETDATE(),@EditedBy,GETDATE(),@EditedBy);SELECT scope_identity();"
                    cmd.CommandText = sql
                End If

                ' These parameters are shared by both statements, so they are added after the
                ' branch. The text box values are converted to the declared SQL types when the
                ' command runs.
                cmd.Parameters.Add(New SqlParameter("@OrderID", SqlDbType.BigInt)).Value = txtOrderID.Text
                cmd.Parameters.Add(New SqlParameter("@LoadDate", SqlDbType.DateTime)).Value = dtLoadDate.Value
                cmd.Parameters.Add(New SqlParameter("@TrailerNumber", SqlDbType.VarChar)).Value = txtTrailerNumber.Text
                cmd.Parameters.Add(New SqlParameter("@LoadNumber", SqlDbType.VarChar)).Value = txtLoadNumber.Text
                cmd.Parameters.Add(New SqlParameter("@EditedBy", SqlDbType.VarChar)).Value = MDI.CURRENTUSER
                If txtLoadSheetID.Text <> "" Then
                    cmd.ExecuteNonQuery()
                Else
                    ' The new ID is stored in the text box so that the item statements below use
                    ' it. A later save then takes the UPDATE path; for example, a returned 42
                    ' makes the next save run UPDATE ... WHERE ID=42.
                    txtLoadSheetID.Text = (cmd.ExecuteScalar)
                End If

                ' Insert line items
                cmd.CommandText = "DELETE FROM LoadSheetItems WHERE LoadSheetID=@LoadSheetID"
                ' The same command is reused, so earlier parameters stay attached and the DELETE
                ' simply ignores them. Deleting every item first means a row whose quantity is now
                ' 0 drops out of the saved sheet.
                cmd.Parameters.Add(New SqlParameter("@LoadSheetID", SqlDbType.BigInt)).Value = txtLoadSheetID.Text
                cmd.ExecuteNonQuery()

                cmd.CommandText = "INSERT INTO LoadSheetItems (LoadSheetID,OrderID,OrderItemNumber,Quantity) " & _
                        "VALUES (@LoadSheetID,@OrderID,@OrderItemNumber,@Quantity)"
                ' These placeholders are added once and overwritten per row. @LoadSheetID and
                ' @OrderID carry over unchanged from the steps above.
                cmd.Parameters.Add(New SqlParameter("@OrderItemNumber", SqlDbType.BigInt)).Value = 0
                cmd.Parameters.Add(New SqlParameter("@Quantity", SqlDbType.Float)).Value = 0

                For x = 0 To dgItems.Rows.Count - 1
                    ' Only rows whose Qty Loaded (column 6) gives a nonzero GetValue are written.
                    ' For example, quantities 5, 0 and 3 produce two inserts.
                    If DBQueries.GetValue(dgItems.Rows(x).Cells(6).Value) <> 0 Then
                        ' Column 0 holds the ItemNumber from OrdersItems. It is saved as
                        ' OrderItemNumber, the key LoadLoadSheet matches on.
                        cmd.Parameters("@OrderItemNumber").Value = DBQueries.GetValue(dgItems.Rows(x).Cells(0).Value)
                        cmd.Parameters("@Quantity").Value = DBQueries.GetValue(dgItems.Rows(x).Cells(6).Value)
                        cmd.ExecuteNonQuery()
                    End If
                Next

                Cursor.Current = Cursors.Default
            Catch ex As Exception
                ' No transaction wraps these statements, so statements that ran before an
                ' exception stay applied. The full exception text is shown.
                MessageBox.Show(ex.ToString)
            Finally
                MDI.DBConn.Close()
            End Try
        Else
            MessageBox.Show("You must enter a Trailer Number and Load Number before saving.", "Required Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' The LEFT JOIN keeps the order even with no matching customer. CustomerName is then DBNull,
    ''' and ToString turns it into an empty string.
    ''' </summary>
    Public Sub LoadOrder(ByVal ID As String)
        Dim cmd As New SqlCommand
        Try
            Cursor.Current = Cursors.WaitCursor

            cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()

            cmd.CommandText = "SELECT Orders.*,Customer.Name AS CustomerName FROM Orders LEFT JOIN Customer ON Orders.CustomerID=Customer.ID WHERE Orders.ID=@ID"
            cmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.BigInt)).Value = ID
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            If reader.Read Then
                ' ID and the two dates are assigned without ToString, so a DBNull in them throws
                ' and the error is reported by the Catch below.
                txtOrderID.Text = reader.Item("ID")
                txtCustomer.Text = reader.Item("CustomerName").ToString
                txtPurchaseOrder.Text = reader.Item("CustomerPurchaseOrder").ToString
                txtOrderDate.Text = reader.Item("OrderDate")
                txtDeliveryDate.Text = reader.Item("DeliveryDate")
            End If
            reader.Close()

            Cursor.Current = Cursors.Default

            ' The connection is closed here because LoadItemGrid opens the same connection itself.
            ' Closing an already closed SqlConnection in Finally does nothing.
            MDI.DBConn.Close()

            ' This runs after txtOrderID is set because LoadItemGrid reads the order ID from that
            ' box.
            LoadItemGrid()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The inner Try reports errors, and the outer Finally always closes the connection. The ID is
    ''' written to the box before the query, so even if no row is found, a later save takes the
    ''' UPDATE path for this ID.
    ''' </summary>
    Public Sub LoadLoadSheet(ByVal ID As String)
        Dim cmd As New SqlCommand
        Dim reader As SqlDataReader
        Dim x As Long
        Try
            Try
                Cursor.Current = Cursors.WaitCursor

                txtLoadSheetID.Text = ID
                cmd.Connection = MDI.DBConn
                MDI.DBConn.Open()

                cmd.CommandText = "SELECT * FROM LoadSheet WHERE ID=@ID"
                cmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.BigInt)).Value = ID
                reader = cmd.ExecuteReader

                If reader.Read Then
                    txtLoadSheetID.Text = reader.Item("ID")
                    txtLoadNumber.Text = reader.Item("LoadNumber")
                    txtTrailerNumber.Text = reader.Item("TrailerNumber")
                    dtLoadDate.Value = reader.Item("LoadDate")
                End If
                reader.Close()

                ' Update quantity loaded for items
                cmd.CommandText = "SELECT * FROM LoadSheetItems WHERE LoadSheetID=@ID"
                ' The @ID parameter from the first query is reused, now matched against
                ' LoadSheetID.
                reader = cmd.ExecuteReader
                Do While reader.Read
                    For x = 0 To dgItems.Rows.Count - 1
                        ' Each stored item is matched by a linear scan, and the first matching row
                        ' takes the quantity. A stored item with no matching grid row is not
                        ' shown, and because SaveLoadSheet rewrites items from the grid, it is
                        ' dropped on the next save.
                        If DBQueries.GetValue(dgItems.Rows(x).Cells(0).Value) = DBQueries.GetValue(reader.Item("OrderItemNumber")) Then
                            dgItems.Rows(x).Cells(6).Value = reader.Item("Quantity")
                            Exit For
                        End If
                    Next
                Loop
                reader.Close()

                Cursor.Current = Cursors.Default
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Proposes one more than the highest LoadNumber already saved for this order. ISNULL turns "no
    ''' sheets" into 0, so the first sheet gets 1 and sheets with 1 and 2 give 3. txtOrderID must be
    ''' filled first.
    ''' </summary>
    Public Sub NewLoadSheet()
        Dim cmd As New SqlCommand
        Try
            Cursor.Current = Cursors.WaitCursor

            cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()

            cmd.CommandText = "SELECT ISNULL(MAX(LoadNumber),0) AS LN FROM LoadSheet WHERE OrderID=@ID"
            cmd.Parameters.Add(New SqlParameter("@ID", SqlDbType.BigInt)).Value = txtOrderID.Text
            ' The scalar result is converted implicitly to String before GetValue and the
            ' addition.
            Dim str As String = cmd.ExecuteScalar
            Me.txtLoadNumber.Text = DBQueries.GetValue(str) + 1

            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing when txtOrderID is empty. Otherwise it rebuilds the grid columns and rows from
    ''' OrdersItems. SaveLoadSheet and LoadLoadSheet depend on column 0 holding ItemNumber and
    ''' column 6 holding Qty Loaded.
    ''' </summary>
    Public Sub LoadItemGrid()
        Dim cmd As New SqlCommand
        Dim reader As SqlDataReader

        Dim sql As String
        Dim RowNumber As Long

        Try
            Try
                If txtOrderID.Text <> "" Then
                    Cursor.Current = Cursors.WaitCursor

                    cmd.Connection = MDI.DBConn
                    MDI.DBConn.Open()

                    ' Rows are cleared before ColumnCount is set, so repeated calls rebuild the
                    ' grid from scratch instead of appending.
                    dgItems.Rows.Clear()
                    dgItems.ColumnCount = 8

                    dgItems.AllowUserToDeleteRows = False
                    dgItems.AllowUserToOrderColumns = False
                    dgItems.AllowUserToAddRows = False
                    dgItems.SelectionMode = DataGridViewSelectionMode.CellSelect

                    dgItems.Columns(0).HeaderText = "Row"
                    dgItems.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
                    dgItems.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    dgItems.Columns(0).ReadOnly = True
                    dgItems.Columns(0).Frozen = True

                    dgItems.Columns(1).HeaderText = "Line"
                    dgItems.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
                    dgItems.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    dgItems.Columns(1).ReadOnly = True
                    dgItems.Columns(1).Frozen = True

                    dgItems.Columns(2).HeaderText = "Style"
                    dgItems.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
                    dgItems.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    dgItems.Columns(2).ReadOnly = True

                    dgItems.Columns(3).HeaderText = "Item Name"
                    dgItems.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
                    dgItems.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    dgItems.Columns(3).ReadOnly = True

                    dgItems.Columns(4).HeaderText = "Qty Ordered"
                    dgItems.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
                    dgItems.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    dgItems.Columns(4).ReadOnly = True

                    dgItems.Columns(5).HeaderText = "Qty Per Set"
                    dgItems.Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable
                    dgItems.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    dgItems.Columns(5).ReadOnly = True

                    dgItems.Columns(6).HeaderText = "Qty Loaded"
                    dgItems.Columns(6).SortMode = DataGridViewColumnSortMode.NotSortable
                    dgItems.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    ' This is the only editable column, and it is the one SaveLoadSheet reads as
                    ' the loaded quantity.
                    dgItems.Columns(6).ReadOnly = False

                    dgItems.Columns(7).HeaderText = "Memo"
                    dgItems.Columns(7).SortMode = DataGridViewColumnSortMode.NotSortable
                    dgItems.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                    dgItems.Columns(7).ReadOnly = True

                    dgItems.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                    dgItems.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                    dgItems.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                    ' ORDER BY ItemNumber fixes the row order shown in the grid.
                    sql = "SELECT * FROM OrdersItems WHERE OrderID=@OrderID ORDER BY ItemNumber"
                    cmd.Parameters.Add(New SqlParameter("@OrderID", SqlDbType.BigInt)).Value = txtOrderID.Text
                    cmd.CommandText = sql
                    reader = cmd.ExecuteReader

                    Do While reader.Read
                        ' Rows.Add returns the index of the new row, which the cell assignments
                        ' below use.
                        RowNumber = dgItems.Rows.Add

                        dgItems.Rows(RowNumber).Cells.Item(0).Value = reader.Item("ItemNumber")
                        dgItems.Rows(RowNumber).Cells.Item(1).Value = reader.Item("Line")
                        dgItems.Rows(RowNumber).Cells.Item(2).Value = reader.Item("StyleName")
                        dgItems.Rows(RowNumber).Cells.Item(3).Value = reader.Item("ItemName")
                        dgItems.Rows(RowNumber).Cells.Item(4).Value = reader.Item("Quantity")
                        dgItems.Rows(RowNumber).Cells.Item(5).Value = reader.Item("QtyPerSet")
                        ' Qty Loaded starts blank. LoadLoadSheet fills it afterwards when an
                        ' existing sheet is opened.
                        dgItems.Rows(RowNumber).Cells.Item(6).Value = ""       ' QtyLoaded
                        dgItems.Rows(RowNumber).Cells.Item(7).Value = reader.Item("Memo")
                    Loop
                    reader.Close()

                    dgItems.AutoResizeColumns()

                    Cursor.Current = Cursors.Default
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Finally
            MDI.DBConn.Close()
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Printing needs a saved or loaded sheet ID, which CLng converts from the text box.
        If txtLoadSheetID.Text <> "" Then
            Reports.LoadSheetReportPrint(CLng(txtLoadSheetID.Text), True)
        End If
    End Sub

End Class
