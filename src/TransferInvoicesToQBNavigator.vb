''' <summary>
''' Lists orders in a grid, either all of them or only those not yet transferred to QB, and passes
''' each ticked order to DBQueries.TransferInvoiceToQB. Loading, the Refresh button and a finished
''' transfer all reload the grid through RefreshGrid, which follows the chkShowAll filter.
''' </summary>
Public Class TransferInvoicesToQBNavigator

    Private Sub TransferInvoicesToQBNavigator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshGrid()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        Me.Dispose()
    End Sub

    Private Sub btnTxfr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTxfr.Click
        Me.Cursor = Cursors.WaitCursor
        Dim row As Long
        For row = 0 To OrdersDataGridView.Rows.Count - 1

            ' Column 0 is read as the tick box, and column 1 supplies the value handed to the
            ' transfer.
            If OrdersDataGridView.Rows(row).Cells(0).Value = True Then
                DBQueries.TransferInvoiceToQB(OrdersDataGridView.Rows(row).Cells(1).Value)
            End If
        Next
        ' Refilling happens once after the loop, not inside it, because refilling replaces the
        ' grid rows being iterated.
        RefreshGrid()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        RefreshGrid()
    End Sub

    Private Sub RefreshGrid()
        ' Clearing first makes rows excluded by the current filter disappear instead of lingering
        ' from an earlier fill.
        Me.TransferInvoicesToQBDataSet.Orders.Clear()
        If chkShowAll.Checked = True Then
            Me.OrdersTableAdapter1.Fill(Me.TransferInvoicesToQBDataSet.Orders)
        Else
            Me.OrdersTableAdapter1.FillByNotTransferredToQB(Me.TransferInvoicesToQBDataSet.Orders)
        End If
    End Sub

    Private Sub btnPrintGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintGrid.Click
        PrintDGV.Print_DataGridView(OrdersDataGridView, "QB Sync Report: " & Now())
    End Sub
End Class
