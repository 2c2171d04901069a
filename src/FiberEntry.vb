''' <summary>
''' Form for entering fiber records. On load it fills the vendor and fiber tables, and Save and New
''' then work on the bound fiber rows. Both need a non-empty name, so a blank row is never saved or
''' followed by another new row, and Exit closes the form without writing pending edits.
''' </summary>
Public Class FiberEntry

    Private Sub FiberBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.FiberBindingSource.EndEdit()
        Me.FiberTableAdapter.Update(Me.FiberDataSet.Fiber)

    End Sub


    Private Sub FiberEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VendorsTableAdapter.Fill(Me.VendorDataSet.Vendors)
        Me.FiberTableAdapter.Fill(Me.FiberDataSet.Fiber)

    End Sub


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Me.NameTextBox.Text <> "" Then
            ' Validate and EndEdit push the control's pending edit into the row before Update
            ' writes the changed rows to the database.
            Me.Validate()
            Me.FiberBindingSource.EndEdit()
            Me.FiberTableAdapter.Update(Me.FiberDataSet.Fiber)
        Else
            MessageBox.Show("You must enter a Fiber Name before saving.", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.NameTextBox.Focus()
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        If Me.NameTextBox.Text <> "" Or Me.FiberDataSet.Fiber.Rows.Count = 0 Then
            ' Defaults are set before AddNew so the new row picks up the current user and the
            ' click time.
            Me.FiberDataSet.Fiber.EnteredByColumn.DefaultValue = MDI.CURRENTUSER
            Me.FiberDataSet.Fiber.EnteredDateColumn.DefaultValue = Now
            Me.FiberBindingSource.AddNew()
            Me.FiberBindingSource.MoveLast() ' Mono's AddNew leaves Position on the row shown
            Me.NameTextBox.Focus()
        Else
            Me.NameTextBox.Focus()
        End If
    End Sub

End Class
