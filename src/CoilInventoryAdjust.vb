' A form for counting coil-cushion stock: it lists each distinct coil-cushion style item name with
' its on-hand quantity, lets the user type an adjustment per row, and writes the adjusted totals
' back. LoadGrid fills the grid on load, on Refresh and after Save. CellEndEdit keeps the
' new-quantity column equal to on-hand plus adjustment. Save reads those cells by column position.
' Every method opens and closes the shared MDI connection itself.
Imports System.Data.OleDb
Public Class CoilInventoryAdjust

    Private Sub CoilInventoryAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadGrid()
    End Sub
    Private Sub LoadGrid()
        Dim cmd As New SqlClient.SqlCommand
        Dim Rdr As SqlClient.SqlDataReader
        Dim NewRow As New DataGridViewRow
        Dim RowNum As Long

        Try
            DataGridView1.Rows.Clear()
            ' The LEFT JOIN keeps coil names that have no CoilInventory row, and ISNULL gives them
            ' ID 0 and Qty 0. Save treats that ID 0 as a signal to insert rather than update.
            cmd.CommandText = "SELECT Coils.Name,ISNULL(CoilInventory.ID,0) AS ID,ISNULL(CoilInventory.Qty,0) AS Qty " & _
                                                "FROM (SELECT DISTINCT Name FROM StyleItems WHERE CoilCushion=1) Coils " & _
                                                "LEFT JOIN CoilInventory ON Coils.Name=CoilInventory.Name ORDER BY Coils.Name"

            cmd.Connection = EVRADEX.MDI.DBConn
            ' The Finally block closes this connection even when the query or the grid setup
            ' throws.
            MDI.DBConn.Open()

            Rdr = cmd.ExecuteReader()

            'Set up gridview columns
            DataGridView1.ColumnCount = 5
            DataGridView1.AllowUserToDeleteRows = False
            DataGridView1.AllowUserToOrderColumns = False
            DataGridView1.AllowUserToAddRows = False

            ' The other methods address cells by index: 0 name, 1 on hand, 2 adjustment (the only
            ' editable column), 3 new quantity and 4 the hidden ID.
            DataGridView1.Columns(0).HeaderText = "Coil Name"
            DataGridView1.Columns(0).Width = 200
            DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            DataGridView1.Columns(0).ReadOnly = True

            DataGridView1.Columns(1).Width = 100
            DataGridView1.Columns(1).HeaderText = "Qty On Hand"
            DataGridView1.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(1).ReadOnly = True

            DataGridView1.Columns(2).Width = 100
            DataGridView1.Columns(2).HeaderText = "Adjustment Qty"
            DataGridView1.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(2).ReadOnly = False

            DataGridView1.Columns(3).HeaderText = "New Qty On Hand"
            DataGridView1.Columns(3).Width = 100
            DataGridView1.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(3).ReadOnly = True

            DataGridView1.Columns(4).HeaderText = "ID"
            DataGridView1.Columns(4).Width = 100
            DataGridView1.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(4).ReadOnly = True
            DataGridView1.Columns(4).Visible = False

            DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            While Rdr.Read
                RowNum = DataGridView1.Rows.Add
                DataGridView1.Rows(RowNum).Cells(0).Value = Rdr("Name")
                DataGridView1.Rows(RowNum).Cells(1).Value = Rdr("Qty")
                DataGridView1.Rows(RowNum).Cells(2).Value = 0
                ' New quantity starts at 0 rather than the on-hand value. Save only reads it when
                ' the adjustment is nonzero, and a nonzero adjustment can only come from an edit
                ' that has already filled this cell.
                DataGridView1.Rows(RowNum).Cells(3).Value = 0
                DataGridView1.Rows(RowNum).Cells(4).Value = Rdr("ID")

            End While

            Rdr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            MDI.DBConn.Close()

        End Try

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadGrid()
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim RowNum As Long
        RowNum = e.RowIndex
        ' A blank or non-numeric adjustment is reset to 0. The value may be a number (it starts as
        ' 0, and Mono keeps a typed entry as a number), so it is compared as text.
        If Convert.ToString(DataGridView1.Rows(RowNum).Cells(2).Value) <> "" Then
            If IsNumeric(DataGridView1.Rows(RowNum).Cells(2).Value) Then
                ' For example, an on-hand quantity of 12 with an adjustment of -5 gives 7 here.
                DataGridView1.Rows(RowNum).Cells(3).Value = CDbl(DataGridView1.Rows(RowNum).Cells(1).Value) + CDbl(DataGridView1.Rows(RowNum).Cells(2).Value)
            Else
                ' A non-numeric entry becomes 0 and column 3 keeps its previous value. Save skips
                ' the row because its adjustment is 0.
                DataGridView1.Rows(RowNum).Cells(2).Value = 0
            End If
        Else
            DataGridView1.Rows(RowNum).Cells(2).Value = 0
        End If


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing the form closes it without saving any pending adjustments.
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim cmd As New SqlClient.SqlCommand
        Dim Rdr As SqlClient.SqlDataReader
        Dim NewRow As New DataGridViewRow
        Dim RowNum As Long
        RowNum = 0

        Try
            ' The three parameters are created once with placeholder values and reused for every
            ' row; only CommandText and the values change. UPDATE ignores @Name and INSERT ignores
            ' @ID.
            cmd.Parameters.Add(New SqlClient.SqlParameter("@Qty", SqlDbType.Float)).Value = 0
            cmd.Parameters.Add(New SqlClient.SqlParameter("@ID", SqlDbType.BigInt)).Value = 0
            cmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = ""

            cmd.Connection = MDI.DBConn
            MDI.DBConn.Open()

            'Update the database
            For Each NewRow In DataGridView1.Rows
                ' Rows are read through the RowNum counter, which advances in step with the For
                ' Each. A row is written only if its adjustment is nonzero.
                If CDbl(DataGridView1.Rows(RowNum).Cells(2).Value) <> 0 Then
                    ' An ID of 0 means the LoadGrid query found no inventory row for this name, so
                    ' a new row is inserted with the new quantity.
                    If CLng(DataGridView1.Rows(RowNum).Cells(4).Value) <> 0 Then
                        cmd.CommandText = "UPDATE CoilInventory SET Qty=@Qty WHERE ID=@ID"
                        cmd.Parameters.Item("@Qty").Value = CDbl(DataGridView1.Rows(RowNum).Cells(3).Value)
                        cmd.Parameters.Item("@ID").Value = CLng(DataGridView1.Rows(RowNum).Cells(4).Value)
                    Else
                        cmd.CommandText = "INSERT INTO CoilInventory (Name,Qty) VALUES(@Name,@Qty)"
                        cmd.Parameters.Item("@Qty").Value = CDbl(DataGridView1.Rows(RowNum).Cells(3).Value)
                        cmd.Parameters.Item("@Name").Value = DataGridView1.Rows(RowNum).Cells(0).Value
                    End If

                    cmd.ExecuteNonQuery()

                End If

                RowNum = RowNum + 1
            Next


            ' The connection must be closed before LoadGrid, because LoadGrid opens the same
            ' connection again.
            MDI.DBConn.Close()

            'Refresh the grid
            LoadGrid()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally
            ' This covers the failure path. After a successful save the connection is already
            ' closed, and closing a closed SqlConnection does not throw.
            MDI.DBConn.Close()
        End Try
    End Sub
End Class
