Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

#Region "Order Methods"

    Public Sub LoadOrder(ByVal ID As Long)
        ' Both tables are cleared first so rows from the previously shown order do not remain
        ' alongside the loaded one.
        OrdersDataSet.Orders.Clear()
        OrdersDataSet.OrdersItems.Clear()

        OrdersTableAdapter.FillByID(OrdersDataSet.Orders, ID)
        OrdersItemsTableAdapter.FillByID(OrdersDataSet.OrdersItems, ID)
        BindItemsGrid()
        ' Marks the freshly filled rows as unchanged so HasChanges stays False and closing or
        ' starting a new order right after loading does not prompt to save.
        OrdersDataSet.AcceptChanges()

        'This seems to be the only way to reset the column styles
        'Therefore the column styles were changed in design view
        'Then return it to the original values right after
        TabControl1.SelectedIndex = 2
        TabControl1.SelectedIndex = 0
    End Sub

    Public Sub NewOrder()
        'Disable the button so the user can't press it while
        'an unsaved order is active (or the program will crash)
        btnNew.Enabled = False

        'Re-set the default values
        OrdersDataSet.Orders.OrderDateColumn.DefaultValue = Now()
        ' DefaultValue is read when AddNew creates the row, so these must be set first; Now() is
        ' evaluated here, so each new order gets the current time rather than the time of the
        ' first call.
        OrdersDataSet.Orders.DeliveryDateColumn.DefaultValue = Now()
        OrdersDataSet.Orders.StatusColumn.DefaultValue = MDI.ORDERSTATUSDEFAULT
        OrdersDataSet.Orders.EnteredDateColumn.DefaultValue = Now()
        OrdersDataSet.Orders.EnteredByColumn.DefaultValue = MDI.CURRENTUSER

        'Add a new order to the Binding Source
        OrdersBindingSource.AddNew()
        ' Mono's AddNew stays on the order shown; .NET moves to the new row.
        OrdersBindingSource.MoveLast()
        BindItemsGrid()

        'Clear the selection
        CustomerIDComboBox.SelectedIndex = -1

        CustomerIDComboBox.Focus()
    End Sub

    ''' <summary>
    ''' Mono's BindingSource drops a relation DataMember set while its parent is initializing, so the
    ''' items grid is bound to the order's lines again once the order row is there.
    ''' </summary>
    Private Sub BindItemsGrid()
        OrdersItemsDataGridView.DataSource = Nothing
        ' Mono's BindingSource keeps its old list when the same DataMember is set again.
        OrdersItemsBindingSource.DataMember = ""
        OrdersItemsBindingSource.DataMember = "FK_Orders_OrdersItems"
        OrdersItemsDataGridView.DataSource = OrdersItemsBindingSource
    End Sub

    Private Function SaveOrder() As Boolean
        'This error checking is awesome :-)
        If (CustomerIDComboBox.Text <> "") And _
           (CustomerIDComboBox.SelectedValue IsNot Nothing) And _
           (ShipToTextBox.Text <> "") Then

            'Everything checks out, save the Order.
            Validate()

            ' Mono's EndEdit does not take the bound boxes' values (ship-to, totals) as .NET's does,
            ' nor parse amounts such as "$1,234.50" (.NET parses them with NumberStyles.Any).
            For Each Bound As Binding In OrdersBindingSource.CurrencyManager.Bindings
                Try
                    Bound.WriteValue()
                Catch ex As ArgumentException
                    OrdersBindingSource.Current(Bound.BindingMemberInfo.BindingField) = Double.Parse(Bound.Control.Text, Globalization.NumberStyles.Any)
                End Try
            Next
            OrdersBindingSource.EndEdit()
            OrdersItemsBindingSource.EndEdit()

            ' The order row is written before its items, and EndEdit above commits any edit still
            ' pending in the current rows so Update sees it.
            OrdersTableAdapter.Update(OrdersDataSet.Orders)
            OrdersItemsTableAdapter.Update(OrdersDataSet.OrdersItems)
            ' Mono's bindings miss the new order ID the insert brought back; this shows it.
            IDTextBox.DataBindings("Text").ReadValue()
            ' Mono's items grid keeps following the order's old (-1) key.
            BindItemsGrid()

            ' Re-enabled only after a successful save, undoing the disable in NewOrder.
            btnNew.Enabled = True

            'This resets the items in coil/cushions tab to match the items in the items tab
            DBQueries.CoilCushionsDeleteOrder(CLng(IDTextBox.Text))
            DBQueries.CoilCushionsAddOrder(CLng(IDTextBox.Text))

            Return True
        Else
            MessageBox.Show("You must select a Customer and Ship To before saving the Order.", "Not Enough Information", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
    End Function

#End Region

    Private Sub OrderEntry_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Only users with edit permission are prompted; read-only users close without a check.
        If DBQueries.ValidatePermission("Order Entry/Edit") Then
            Dim msgBoxResult As DialogResult

            'Check for new orders that don't have a CustomerID or Ship To yet
            If CustomerIDComboBox.Text <> "" Then
                OrdersBindingSource.EndEdit()
                OrdersItemsBindingSource.EndEdit()

                If OrdersDataSet.HasChanges Then
                    msgBoxResult = MessageBox.Show("This Order has been edited, but not saved. Would you like to save it now?", "Order Not Saved", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    If msgBoxResult = Windows.Forms.DialogResult.Yes Then
                        If Not SaveOrder() Then
                            ' A failed save keeps the form open so the missing Customer or Ship To
                            ' can be filled in; choosing No lets the close continue and discards
                            ' changes.
                            e.Cancel = True
                        End If

                    ElseIf msgBoxResult = Windows.Forms.DialogResult.Cancel Then
                            e.Cancel = True

                    End If
                End If
            End If
        End If

    End Sub

    Private Sub OrderEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Left and Top of the form AREN'T reset to 0 when the mdiParent is set
        Me.Top = 0
        Me.Left = 0

        ' The integer is converted to the text "0", giving a zero upcharge rate until the user
        ' changes it.
        txtUpchargeRate.Text = 0

        ' Mono's BindingSource drops a relation DataMember set while its parent is initializing.
        CustomerShipToBindingSource.DataMember = "FK_Customer_CustomerShipTo"

        'Load the terms here instead of in the constructor
        'because the constructor for this form was messing up the VS designer
        TermsTableAdapter.Fill(TermsDataSet.Terms)

        'Get the Customer and Ship To
        CustomerTableAdapter.FillByActive(CustomerDataSet.Customer)
        CustomerShipToTableAdapter.FillByActive(CustomerDataSet.CustomerShipTo)

        'Start with nothing selected in the ComboBoxes
        cmbStyle.SelectedIndex = -1

        'Users who have no business here should not be allowed to make changes
        If DBQueries.ValidatePermission("Order Entry/Edit") Then
            ' Every editing and preview button follows the same permission check, so a new button
            ' of this kind belongs in both branches.
            btnPreview.Enabled = True
            btnSave.Enabled = True
            btnNew.Enabled = True
            btnInsert.Enabled = True
            btnDown.Enabled = True
            btnUp.Enabled = True
        Else
            btnPreview.Enabled = False
            btnSave.Enabled = False
            btnNew.Enabled = False
            btnInsert.Enabled = False
            btnDown.Enabled = False
            btnUp.Enabled = False
        End If


    End Sub

#Region "Toolbar"

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'This is a precaution in case a new order has been partially entered and not saved
        Dim msgBoxResult As DialogResult

        If DBQueries.ValidatePermission("Order Entry/Edit") Then
            OrdersBindingSource.EndEdit()
            OrdersItemsBindingSource.EndEdit()

            If OrdersDataSet.HasChanges Then
                msgBoxResult = MessageBox.Show("This Order has been edited, but not saved. Would you like to save it now?", "Order Not Saved", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                If msgBoxResult = Windows.Forms.DialogResult.Yes Then
                    ' The form is disposed only after a successful save or when the user chooses
                    ' No; Cancel or a failed save leaves it open.
                    If SaveOrder() Then
                        Me.Dispose()
                    End If

                ElseIf msgBoxResult = Windows.Forms.DialogResult.No Then
                        Me.Dispose()
                End If

            Else
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim msgBoxResult As DialogResult

        OrdersBindingSource.EndEdit()
        OrdersItemsBindingSource.EndEdit()

        If OrdersDataSet.HasChanges Then
            msgBoxResult = MessageBox.Show("This Order has been edited, but not saved. Would you like to save it now?", "Order Not Saved", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If msgBoxResult = Windows.Forms.DialogResult.Yes Then
                If SaveOrder() Then
                    NewOrder()
                    ' The grid is made editable only once a new order row exists.
                    OrdersItemsDataGridView.ReadOnly = False
                End If
            ElseIf msgBoxResult = Windows.Forms.DialogResult.No Then
                ' Choosing No discards the pending order changes before a new order is added.
                OrdersDataSet.RejectChanges()
                NewOrder()
                OrdersItemsDataGridView.ReadOnly = False
            End If
        Else
            NewOrder()
            OrdersItemsDataGridView.ReadOnly = False
        End If
    End Sub

#End Region

    Private Sub btnInsert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        If cmbStyle.Text <> "" And _
           txtQty.Text <> "" And IsNumeric(txtQty.Text) Then

            ' Quantity must be numeric and a customer must be selected, since both values pass
            ' through CLng.
            AddStyleToGrid(cmbStyle.Text, CLng(txtQty.Text), txtLine.Text, txtComment.Text, CLng(CustomerIDComboBox.SelectedValue))

            ' Clears the style and quantity for the next line but keeps Line and Comment as
            ' entered.
            cmbStyle.SelectedIndex = -1
            txtQty.Text = ""
            cmbStyle.Focus()
        Else
            MessageBox.Show("You must select a style and quantity before inserting into the order.", "Not Enough Information", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

End Class
