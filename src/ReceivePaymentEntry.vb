Public Class ReceivePaymentEntry

    Private Sub ReceivePaymentEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerTableAdapter.Fill(Me.CustomerDataSet.Customer)
        ' Setting -1 leaves no customer chosen. CLng of the empty SelectedValue then gives 0 in
        ' the handler below.
        ComboBox1.SelectedIndex = -1
        DateTimePicker1.Value = Now
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' Mono lets the focus leave a refused payment; its edit must end before the rows go.
        InvoicePaymentsDataGridView.CancelEdit()
        InvoicePaymentsDataSet.InvoicePayments.Clear()
        txtPaymentApplied.Text = Format(0, "$#,##0.00")
        InvoicePaymentsTableAdapter.FillByCustomerAndOpen(InvoicePaymentsDataSet.InvoicePayments, CLng(ComboBox1.SelectedValue))
    End Sub

    Private Sub InvoicePaymentsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicePaymentsDataGridView.CellContentClick

    End Sub

    Private Sub InvoicePaymentsDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InvoicePaymentsDataGridView.CellValueChanged
        ' Index 7 is the Payment column, so only payment edits recompute the applied total.
        If e.ColumnIndex = 7 Then
            Dim paymentTotal As Double = 0
            For i As Integer = 0 To InvoicePaymentsDataGridView.RowCount - 1
                If Not IsDBNull(InvoicePaymentsDataGridView.Rows(i).Cells(7).Value) Then paymentTotal = paymentTotal + CDbl(InvoicePaymentsDataGridView.Rows(i).Cells(7).Value)
            Next
            ' A total of 1234.5 shows as "$1,234.50". The dollar sign here is fixed text, unlike
            ' the grid's "C2" columns.
            txtPaymentApplied.Text = Format(paymentTotal, "$#,##0.00")
        End If

    End Sub

    Private Sub InvoicePaymentsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles InvoicePaymentsDataGridView.DataError
        If TypeOf (e.Exception.InnerException) Is FormatException Then
            MessageBox.Show( _
                    "Input in an invalid Format. Please check the data.", _
                    "Invalid Format", _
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

        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = _
                "an error"

            ' Constraint errors are only flagged on the row and cell, not thrown.
            e.ThrowException = False
        End If
    End Sub

    ' Mono's grid raises no RowValidating and never marks a row dirty; it raises CellValidating with the
    ' edited payment (not yet in the cell) when the user leaves the row or presses Save. .NET gives the
    ' typed text there, so text that is no number counts as 0 here and is left to DataError.
    Private Sub ValidateRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles InvoicePaymentsDataGridView.CellValidating
        'displays error message in the error column  and stops from exiting the field.
        Dim errorMessage As String = "Invalid Input:"
        If Me.InvoicePaymentsDataGridView.IsCurrentCellInEditMode And Me.InvoicePaymentsDataGridView.CurrentRow IsNot Nothing Then
            If (CDbl(Me.InvoicePaymentsDataGridView.CurrentRow.Cells(6).Value) > 0) Then
                ' Column 6 is InvoiceBalance and column 7 is Payment. On a positive balance, the
                ' payment may not exceed it.
                If (GetValue(Convert.ToString(e.FormattedValue)) > CDbl(Me.InvoicePaymentsDataGridView.CurrentRow.Cells(6).Value)) Then
                    errorMessage = errorMessage + vbCrLf + "Payment Amount cannot be greater than the Invoice Balance."

                End If
            Else
                ' On a zero or negative balance, the payment may not be more negative than the
                ' balance. For example, with a balance of -50, a payment of -60 is rejected and
                ' -30 passes.
                If (CDbl(Me.InvoicePaymentsDataGridView.CurrentRow.Cells(6).Value) > GetValue(Convert.ToString(e.FormattedValue))) Then
                    errorMessage = errorMessage + vbCrLf + "Payment Amount cannot be greater than the Invoice Balance."

                End If

            End If
            If Not errorMessage = "Invalid Input:" Then
                Me.InvoicePaymentsDataGridView.CurrentRow.ErrorText = errorMessage
                ' Cancelling keeps the user on the row until the payment fits the balance.
                e.Cancel = True
            Else
                Me.InvoicePaymentsDataGridView.CurrentRow.ErrorText = Nothing
            End If
        End If
    End Sub

    Private Sub btnSaveNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNew.Click
        ' Mono clicks Save although the grid refused the payment being edited; .NET keeps the focus there.
        If Not InvoicePaymentsDataGridView.EndEdit() Then Return

        If ComboBox1.Text <> "" Then
            ' Every loaded row is visited, but empty and zero payments are skipped. All saved rows
            ' share one date and memo.
            For Each incomingPayment As InvoicePaymentsDataSet.InvoicePaymentsRow In Me.InvoicePaymentsDataSet.InvoicePayments
                If Not incomingPayment.IsPaymentNull AndAlso Convert.ToDouble(incomingPayment.Payment) <> 0 Then
                    DBQueries.CreateInvoicePayment(incomingPayment.ID, DateTimePicker1.Value, incomingPayment.InvoiceNumber, Convert.ToDouble(incomingPayment.Payment), txtMemo.Text)
                End If
            Next

            ' Clearing the selection fires SelectedIndexChanged, which refills the grid for the
            ' now empty selection.
            ComboBox1.SelectedIndex = -1
            ComboBox1.Focus()

        Else
            MessageBox.Show("You must select a customer before saving.", "No Customer Selected", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
End Class
