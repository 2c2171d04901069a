' Manages an order's line items and money totals on the order-entry form. It adds a style's
' component items as grid rows, recomputes a row's extensions when its quantity or price cells
' change, and sums the grid into the subtotal, upcharge, cost and total boxes. Choosing a customer
' or ship-to copies address fields into the order record or the ship-to boxes. The up, down and
' preview buttons first call SaveOrder and go on only when it returns True. AddingNew is shared by
' AddStyleToGrid and the CellValueChanged handler, so bulk inserts skip per-cell recalculation and
' UpdateTotals runs once afterwards.
Partial Public Class OrderEntry
  Inherits System.Windows.Forms.Form

#Region "Styles"
  ''' <summary>
  ''' Looks up the style's ID by name, and by customer when that box is checked. It then reads the
  ''' style's StyleItems in StyleItem order and appends one OrdersItems row per item, multiplying
  ''' each item's per-set quantity by Qty.
  ''' </summary>
  Private Sub AddStyleToGrid(ByVal StyleName As String, _
                                       ByVal Qty As Long, _
                                       ByVal Line As String, _
                                       ByVal Comment As String, _
                                       ByVal CustomerID As Long)
    Dim cmd As New SqlClient.SqlCommand()

    Try
      ' Stops CellValueChanged from recalculating and totalling while rows are being added. The
      ' Finally block clears it even when the lookup throws.
      AddingNew = True
      ' Commits pending edits to the order header before item rows are added beneath it.
      OrdersBindingSource.EndEdit()

      ' Opened here and closed in Finally, so the shared connection is closed again whether the
      ' style is found, rejected or fails.
      MDI.DBConn.Open()

      Dim StyleID As Long
      ' When checked, only styles owned by this customer match. The @CustomerID parameter is added
      ' only in this branch.
      If chkCustomerStyles.Checked = True Then
        cmd.CommandText = "SELECT ID FROM Style WHERE Name = @Name AND InActive = 0 AND CustomerID = @CustomerID"
        cmd.Parameters.Add(New SqlClient.SqlParameter("@CustomerID", SqlDbType.BigInt)).Value = CustomerID
      Else
        cmd.CommandText = "SELECT ID FROM Style WHERE Name = @Name AND InActive = 0"
      End If
      cmd.Parameters.Add(New SqlClient.SqlParameter("@Name", SqlDbType.VarChar)).Value = StyleName
      cmd.Connection = MDI.DBConn
      ' ExecuteScalar yields Nothing when no active style matches. CLng turns that into 0, which
      ' the test below treats as inactive or invalid.
      StyleID = CLng(cmd.ExecuteScalar)

      If StyleID <> 0 Then
        cmd.CommandText = "SELECT ID,Name,Qty,Price,TotalCost FROM StyleItems WHERE StyleID = @StyleID ORDER BY StyleItem"
        cmd.Parameters.Add(New SqlClient.SqlParameter("@StyleID", SqlDbType.BigInt)).Value = StyleID

        Dim Reader As SqlClient.SqlDataReader = cmd.ExecuteReader

        Dim NewRow As DataRow

        While Reader.Read = True
          NewRow = OrdersDataSet.OrdersItems.NewRow
          NewRow("OrderID") = CLng(IDTextBox.Text)
          ' Numbered from the grid's row count at the moment each row is added. RenumberGrid later
          ' rewrites column 1 into a plain 1..n sequence anyway.
          NewRow("ItemNumber") = OrdersItemsDataGridView.Rows.Count + 1
          NewRow("StyleName") = StyleName
          NewRow("Line") = Line
          NewRow("ItemID") = Reader.GetInt64(0)
          NewRow("ItemName") = Reader.GetString(1)
          NewRow("Quantity") = Qty
          NewRow("QtyPerSet") = Reader.GetInt64(2)
          NewRow("PriceEach") = Math.Round(Reader.GetFloat(3), 2)
          ' The extension uses the unit price already rounded to cents. For example, price 1.234
          ' becomes 1.23, and with QtyPerSet 4 and Qty 3 the extension is 1.23 × 12 = 14.76. Cost
          ' values below are not rounded.
          NewRow("PriceExt") = Math.Round(Math.Round(Reader.GetFloat(3), 2) * Reader.GetInt64(2) * Qty, 2)
          NewRow("CostEach") = Reader.GetFloat(4)
          NewRow("CostExt") = Reader.GetFloat(4) * Reader.GetInt64(2) * Qty
          NewRow("Memo") = Comment
          OrdersDataSet.OrdersItems.Rows.Add(NewRow)
        End While
        Reader.Close()

        ' Totals are recomputed once after all the style's rows are in, not per row.
        UpdateTotals()
      Else
        MessageBox.Show("This Style is InActive or Invalid, you cannot add it to an order until it is made " & _
                        "Active or Added.", "Inactive/Invalid Sytle", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      End If

    Catch ex As Exception
      MessageBox.Show(ex.ToString)
    Finally
      MDI.DBConn.Close()
      AddingNew = False
    End Try
  End Sub
#End Region

#Region "Updates"
  ''' <summary>
  ''' Sums column 9 into the subtotal and column 11 into the total cost over every grid row,
  ''' skipping null costs. The upcharge is the subtotal times the rate, rounded to cents. The total
  ''' then adds upcharge, freight and misc, with blank boxes counted as 0. For example, subtotal
  ''' 100, rate 0.05 and freight 10 give an upcharge of $5.00 and a total of $115.00.
  ''' </summary>
  Private Sub UpdateTotals()
    Dim i As Integer
    Dim Subtotal As Double = 0
    Dim TotalCost As Double = 0

    For i = 0 To OrdersItemsDataGridView.RowCount - 1
      Subtotal += CDbl(OrdersItemsDataGridView.Rows(i).Cells(9).Value)
      If Not IsDBNull(OrdersItemsDataGridView.Rows(i).Cells(11).Value) Then TotalCost += CDbl(OrdersItemsDataGridView.Rows(i).Cells(11).Value)
    Next

    SubtotalTextBox.Text = Format(Subtotal, "$#,##0.00")
    txtUpcharge.Text = Format(Math.Round(Subtotal * CDbl(txtUpchargeRate.Text), 2), "$#,##0.00")
    TotalCostTextBox.Text = Format(TotalCost, "$#,##0.00")
    ' Reads the subtotal and upcharge back from their formatted text, so this relies on CDbl
    ' accepting the "$#,##0.00" form written just above.
    TotalTextBox.Text = Format(CDbl(SubtotalTextBox.Text) + _
                               CDbl(txtUpcharge.Text) + _
                               CDbl(IIf(FreightTextBox.Text <> "", FreightTextBox.Text, 0)) + _
                               CDbl(IIf(MiscTextBox.Text <> "", MiscTextBox.Text, 0)), "$#,##0.00")
  End Sub

  ''' <summary>
  ''' When column 6, 7 or 8 changes on the current row and all three hold numbers, column 9 becomes
  ''' their product. Column 11 becomes the product of columns 6, 7 and 10 when column 10 is numeric.
  ''' </summary>
  Private Sub OrdersItemsDataGridView_CellValueChanged(ByVal sender As Object, _
                                                       ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                                       Handles OrdersItemsDataGridView.CellValueChanged
    If OrdersItemsDataGridView.CurrentRow IsNot Nothing And AddingNew = False Then
      If e.ColumnIndex = 6 Or e.ColumnIndex = 7 Or e.ColumnIndex = 8 And Processing = False Then
        ' Writing cells 9 and 11 raises this same event again, and the flag marks that this
        ' handler is already running.
        Processing = True
        If IsNumeric(OrdersItemsDataGridView.CurrentRow.Cells(6).Value) And _
           IsNumeric(OrdersItemsDataGridView.CurrentRow.Cells(7).Value) And _
           IsNumeric(OrdersItemsDataGridView.CurrentRow.Cells(8).Value) Then

          If OrdersItemsDataGridView.CurrentRow.Cells(6).Value IsNot DBNull.Value And _
             OrdersItemsDataGridView.CurrentRow.Cells(7).Value IsNot DBNull.Value And _
             OrdersItemsDataGridView.CurrentRow.Cells(8).Value IsNot DBNull.Value Then

            OrdersItemsDataGridView.CurrentRow.Cells(9).Value = OrdersItemsDataGridView.CurrentRow.Cells(6).Value * _
                OrdersItemsDataGridView.CurrentRow.Cells(7).Value * OrdersItemsDataGridView.CurrentRow.Cells(8).Value

            If IsNumeric(OrdersItemsDataGridView.CurrentRow.Cells(10).Value) Then
              OrdersItemsDataGridView.CurrentRow.Cells(11).Value = OrdersItemsDataGridView.CurrentRow.Cells(6).Value * _
              OrdersItemsDataGridView.CurrentRow.Cells(7).Value * OrdersItemsDataGridView.CurrentRow.Cells(10).Value
            End If
          End If
        End If
        Processing = False
      End If
      ' Runs after every edit in any column while rows are not being bulk-added.
      UpdateTotals()
    End If
  End Sub
#End Region

#Region "Enter/Leave"
  Private Sub OrdersItemsDataGridView_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles OrdersItemsDataGridView.Enter
    ' Commits the order header's pending edit as focus moves into the item grid.
    OrdersBindingSource.EndEdit()
  End Sub

  Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
    ' Totals are refreshed first so the boxes saved with the order match the grid.
    UpdateTotals()
    SaveOrder()
  End Sub
#End Region

#Region "Selected Changed"
  ''' <summary>
  ''' Finds the chosen ship-to row by the combo's SelectedValue and copies its fields into the
  ''' ship-to boxes. Null columns become empty text. Nothing happens while the combo text is empty.
  ''' </summary>
  Private Sub LoadShipToInfo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    cmbShipTo.SelectedIndexChanged
    If cmbShipTo.Text <> "" Then
      Dim ShipToInfo As CustomerDataSet.CustomerShipToRow = _
        CustomerDataSet.CustomerShipTo.FindByID(CLng(cmbShipTo.SelectedValue))

      ShipToTextBox.Text = ShipToInfo.ShipTo
      If ShipToInfo.IsShipToAddress1Null = False Then
        ShipToAddress1TextBox.Text = ShipToInfo.ShipToAddress1
      Else
        ShipToAddress1TextBox.Text = ""
      End If
      If ShipToInfo.IsShipToAddress2Null = False Then
        ShipToAddress2TextBox.Text = ShipToInfo.ShipToAddress2
      Else
        ShipToAddress2TextBox.Text = ""
      End If
      If ShipToInfo.IsShipToCityNull = False Then
        ShipToCityTextBox.Text = ShipToInfo.ShipToCity
      Else
        ShipToCityTextBox.Text = ""
      End If
      If ShipToInfo.IsShipToStateNull = False Then
        ShipToStateTextBox.Text = ShipToInfo.ShipToState
      Else
        ShipToStateTextBox.Text = ""
      End If
      If ShipToInfo.IsShipToZipNull = False Then
        ShipToZipTextBox.Text = ShipToInfo.ShipToZip
      Else
        ShipToZipTextBox.Text = ""
      End If
      If ShipToInfo.IsShipToPhoneNull = False Then
        ShipToPhoneMaskedTextBox.Text = ShipToInfo.ShipToPhone
      Else
        ShipToPhoneMaskedTextBox.Text = ""
      End If
      If ShipToInfo.IsShipToFaxNull = False Then
        ShipToFaxMaskedTextBox.Text = ShipToInfo.ShipToFax
      Else
        ShipToFaxMaskedTextBox.Text = ""
      End If
    End If
  End Sub

  ''' <summary>
  ''' Copies the chosen customer's name, address, phone, fax and terms into the current order
  ''' record, with null columns written as empty strings. It also sets the upcharge rate, refreshes
  ''' the bound boxes, reloads the customer's styles and clears the ship-to choice.
  ''' </summary>
  Private Sub LoadCustomerInfo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CustomerIDComboBox.SelectedIndexChanged
    If CustomerIDComboBox.Text <> "" AndAlso OrdersBindingSource.Current IsNot Nothing Then
      Dim CustomerInfo As CustomerDataSet.CustomerRow = _
        CustomerDataSet.Customer.FindByID(CLng(CustomerIDComboBox.SelectedValue))

      ' Ends the pending edit before the fields are set through Current.
      OrdersBindingSource.EndEdit()
      OrdersBindingSource.Current("BillTo") = CustomerInfo.Name
      ' This rate only reaches the upcharge box the next time UpdateTotals runs; nothing here
      ' recalculates.
      txtUpchargeRate.Text = CustomerInfo.Upcharge

      If CustomerInfo.IsAddress1Null = False Then
        OrdersBindingSource.Current("BillToAddress1") = CustomerInfo.Address1
      Else
        OrdersBindingSource.Current("BillToAddress1") = ""
      End If
      If CustomerInfo.IsAddress2Null = False Then
        OrdersBindingSource.Current("BillToAddress2") = CustomerInfo.Address2
      Else
        OrdersBindingSource.Current("BillToAddress2") = ""
      End If
      If CustomerInfo.IsCityNull = False Then
        OrdersBindingSource.Current("BillToCity") = CustomerInfo.City
      Else
        OrdersBindingSource.Current("BillToCity") = ""
      End If
      If CustomerInfo.IsStateNull = False Then
        OrdersBindingSource.Current("BillToState") = CustomerInfo.State
      Else
        OrdersBindingSource.Current("BillToState") = ""
      End If
      If CustomerInfo.IsZipNull = False Then
        OrdersBindingSource.Current("BillToZip") = CustomerInfo.Zip
      Else
        OrdersBindingSource.Current("BillToZip") = ""
      End If
      If CustomerInfo.IsPhoneNull = False Then
        OrdersBindingSource.Current("BillToPhone") = CustomerInfo.Phone
      Else
        OrdersBindingSource.Current("BillToPhone") = ""
      End If
      If CustomerInfo.IsFaxNull = False Then
        OrdersBindingSource.Current("BillToFax") = CustomerInfo.Fax
      Else
        OrdersBindingSource.Current("BillToFax") = ""
      End If
      OrdersBindingSource.Current("TermsID") = CustomerInfo.TermsID
      ' Mono's boxes on a tab already shown keep their old text, which Save writes back.
      For Each Box As Control In TabPage2.Controls
        For Each Bound As Binding In Box.DataBindings
          Bound.ReadValue()
        Next
      Next
      ' Refills the style list with this customer's styles only.
      StyleTableAdapter.FillByCustomerID(StyleEntryDataSet.Style, CLng(CustomerIDComboBox.SelectedValue))
      ' Drops the previous customer's ship-to choice. LoadShipToInfo does nothing when the combo
      ' text is empty.
      cmbShipTo.SelectedIndex = -1
    End If
  End Sub
#End Region

#Region "Item Renumber/Lists Updates"
  ''' <summary>
  ''' Commits item edits, then writes 1, 2, 3… into column 1 in the grid's current display order.
  ''' This keeps item numbers contiguous, which the up and down buttons rely on when they swap
  ''' numbers.
  ''' </summary>
  Private Sub RenumberGrid()
    OrdersItemsBindingSource.EndEdit()
    For i As Long = 0 To OrdersItemsDataGridView.RowCount - 1
      OrdersItemsDataGridView.Rows(CInt(i)).Cells(1).Value = i + 1
    Next
  End Sub

  Private Sub OrdersItemsDataGridView_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
      OrdersItemsDataGridView.Leave
    RenumberGrid()
  End Sub
#End Region

#Region "Total Update"
  ''' <summary>
  ''' Uses the same total formula as UpdateTotals, but takes the subtotal and upcharge already shown
  ''' instead of summing the grid again.
  ''' </summary>
  Private Sub FreightTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        FreightTextBox.TextChanged
    TotalTextBox.Text = Format(CDbl(SubtotalTextBox.Text) + _
                               CDbl(txtUpcharge.Text) + _
                               CDbl(IIf(FreightTextBox.Text <> "", FreightTextBox.Text, 0)) + _
                               CDbl(IIf(MiscTextBox.Text <> "", MiscTextBox.Text, 0)), "$#,##0.00")
  End Sub

  Private Sub MiscTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        MiscTextBox.TextChanged
    TotalTextBox.Text = Format(CDbl(SubtotalTextBox.Text) + _
                               CDbl(txtUpcharge.Text) + _
                               CDbl(IIf(FreightTextBox.Text <> "", FreightTextBox.Text, 0)) + _
                               CDbl(IIf(MiscTextBox.Text <> "", MiscTextBox.Text, 0)), "$#,##0.00")
  End Sub
#End Region

  ''' <summary>
  ''' Shows a message for format errors and for each of the four listed contexts. For a
  ''' ConstraintException it also sets error text on the row and cell and stops the grid from
  ''' rethrowing.
  ''' </summary>
  Private Sub OrdersItemsDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) _
            Handles OrdersItemsDataGridView.DataError
    If TypeOf e.Exception.InnerException Is FormatException Then
      MessageBox.Show("Input in an invalid Format. Please check the data.", "Invalid Format", _
                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End If
    If e.Context = DataGridViewDataErrorContexts.Commit Then
      MessageBox.Show("Commit error")
    End If
    If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
      MessageBox.Show("Cell change")
    End If
    If e.Context = DataGridViewDataErrorContexts.Parsing Then
      MessageBox.Show("parsing error")
    End If
    If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
      MessageBox.Show("leave control error")
    End If
    If TypeOf (e.Exception) Is ConstraintException Then
      Dim view As DataGridView = CType(sender, DataGridView)
      view.Rows(e.RowIndex).ErrorText = "an error"
      view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

      e.ThrowException = False
    End If
  End Sub

  Private Sub OrderEntry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        Me.KeyPress
    ' Enter is turned into Tab, so pressing Enter moves to the next control.
    If e.KeyChar = ControlChars.Cr Then
      SendKeys.Send(vbTab)
    End If
  End Sub

  Private Sub OrdersItemsDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles _
        OrdersItemsDataGridView.UserDeletedRow
    ' Deleting a row changes the sums, so totals are redone.
    UpdateTotals()
  End Sub

  ''' <summary>
  ''' Swaps the column 0 values of the selected row and the row above, then sorts on column 0 so the
  ''' rows trade places. For example, with index 2 selected, row 1 gets 2, row 2 gets 1, and the
  ''' sort puts them back in order.
  ''' </summary>
  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
    Dim index As Short = CShort(OrdersItemsDataGridView.SelectedRows(0).Index)
    If index > 0 Then
      OrdersItemsDataGridView.Rows(index - 1).Cells(0).Value = index
      OrdersItemsDataGridView.Rows(index).Cells(0).Value = index - 1
      OrdersItemsDataGridView.Sort(OrdersItemsDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
    End If
  End Sub

  Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
        Panel3.Paint
  End Sub

  Private Sub OrdersItemsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
  End Sub

  Private Sub OrdersItemsDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
  End Sub

  Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtUpdatePriceExt.TextChanged
  End Sub

  Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
    Dim CurrentRow As Long = OrdersItemsDataGridView.SelectedRows.Item(0).Index
    If CurrentRow > 0 Then
      ' The swap is done in the database, so the order is saved first; nothing moves if the save
      ' fails.
      If SaveOrder() Then

        ' Item numbers are 1-based while grid indexes are 0-based. Selected index 3 swaps item
        ' numbers 4 and 3.
        DBQueries.SwapOrderRow(CShort(CurrentRow + 1), CShort(CurrentRow), CLng(IDTextBox.Text))

        OrdersItemsBindingSource.EndEdit()
        ' The items table is emptied and refilled from the database so the grid shows the swapped
        ' numbers.
        OrdersDataSet.OrdersItems.Clear()
        OrdersItemsTableAdapter.FillByID(OrdersDataSet.OrdersItems, CLng(IDTextBox.Text))
        Me.OrdersItemsDataGridView.CurrentCell.Selected = False
        ' Selection moves up one row to follow the moved item.
        Me.OrdersItemsDataGridView.Rows(CInt(CurrentRow - 1)).Cells(2).Selected = True
        ' Mono's full-row grid does not select the whole row for one cell, so the cell is named.
        Me.OrdersItemsDataGridView.CurrentCell = Me.OrdersItemsDataGridView.Rows(CInt(CurrentRow - 1)).Cells(2)
      End If
    End If
  End Sub

  Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
    Dim CurrentRow As Long = OrdersItemsDataGridView.SelectedRows.Item(0).Index
    ' The last row cannot move down. Otherwise selected index 3 swaps item numbers 4 and 5 after a
    ' successful save.
    If CurrentRow < OrdersItemsDataGridView.RowCount - 1 Then
      If SaveOrder() Then

        DBQueries.SwapOrderRow(CShort(CurrentRow + 1), CShort(CurrentRow + 2), CLng(IDTextBox.Text))

        OrdersItemsBindingSource.EndEdit()
        OrdersDataSet.OrdersItems.Clear()
        OrdersItemsTableAdapter.FillByID(OrdersDataSet.OrdersItems, CLng(IDTextBox.Text))
        Me.OrdersItemsDataGridView.CurrentCell.Selected = False
        ' Selection moves down one row to follow the moved item.
        Me.OrdersItemsDataGridView.Rows(CInt(CurrentRow + 1)).Cells(2).Selected = True
        ' Mono's full-row grid does not select the whole row for one cell, so the cell is named.
        Me.OrdersItemsDataGridView.CurrentCell = Me.OrdersItemsDataGridView.Rows(CInt(CurrentRow + 1)).Cells(2)
      End If
    End If
  End Sub

  Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
    ' The preview is built from the order ID only after a successful save.
    If SaveOrder() Then
      Reports.PrintOrderPreview(CLng(IDTextBox.Text))
    End If
  End Sub

  Private Sub btnRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalc.Click
    UpdateTotals()
  End Sub

  Private Sub btnZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        btnZero.Click
    ' Zeroes the order in the database by its ID, then disposes the form without calling
    ' SaveOrder.
    DBQueries.ZeroOrder(CLng(IDTextBox.Text))
    Me.Dispose()
  End Sub
End Class
