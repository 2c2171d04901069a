''' <summary>
''' A form for entering vendor records: on load it fills the dataset's Vendors table, and the
''' binding source ties the form's boxes to that table. Add is allowed only while the name box has
''' text or the table is empty, and it stamps default values on the new row. Save refuses a blank
''' name, and otherwise commits the edit and writes the table back.
''' </summary>
Public Class VendorEntry

    Private Sub VendorEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VendorsTableAdapter.Fill(Me.VendorDataSet.Vendors)

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If Not NameTextBox.Text = "" Then
            ' Validate comes before EndEdit so the focused box's pending value reaches the row
            ' before it is committed.
            Validate()
            Me.VendorsBindingSource.EndEdit()
            ' Update sends the table's inserted, changed and deleted rows to the database.
            Me.VendorsTableAdapter.Update(Me.VendorDataSet.Vendors)
            Me.VendorsBindingSource.ResetBindings(False) ' Mono's bound boxes miss the ID the insert reads back
        Else
            MessageBox.Show("You must enter a Vendor Name before saving.", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NameTextBox.Focus()
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The empty-table case lets the first vendor be added while the name box is still blank.
        If Not NameTextBox.Text = "" Or Me.VendorDataSet.Vendors.Rows.Count = 0 Then
            ' The defaults are set just before AddNew, so the new row gets this click's time and
            ' the current user.
            Me.VendorDataSet.Vendors.EnteredDateColumn.DefaultValue = Now
            Me.VendorDataSet.Vendors.EnteredByColumn.DefaultValue = MDI.CURRENTUSER
            Me.VendorDataSet.Vendors.InActiveColumn.DefaultValue = False
            VendorsBindingSource.AddNew()
            VendorsBindingSource.MoveLast() ' Mono's AddNew leaves Position on the row shown
            NameTextBox.Focus()
        Else
            NameTextBox.Focus()
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing closes the form, and edits that were not saved are not written.
        Me.Dispose()
    End Sub
End Class
