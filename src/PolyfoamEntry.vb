''' <summary>
''' Loads the vendor and polyfoam tables into their datasets when the form opens, then lets the user
''' add and save polyfoam rows through the bound controls. New rows take the current user and time
''' as defaults. Saving is refused while the name box is empty, and so is adding a row unless the
''' table has no rows.
''' </summary>
Public Class PolyfoamEntry

    Private Sub PolyfoamEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VendorsTableAdapter.Fill(Me.VendorDataSet.Vendors)
        Me.PolyfoamTableAdapter.Fill(Me.BunDataSet.Polyfoam)

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If NameTextBox.Text <> "" Then
            Me.Validate()
            ' Commits the current row's pending edit to the table, so that Update sends it to the
            ' database.
            Me.PolyfoamBindingSource.EndEdit()
            Me.PolyfoamTableAdapter.Update(Me.BunDataSet.Polyfoam)
            Me.PolyfoamBindingSource.ResetBindings(False) ' Mono's bound boxes miss the ID the insert reads back
        Else
            MessageBox.Show("You must enter a Polyfoam Name before saving.", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NameTextBox.Focus()
        End If

    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' An empty table lets the first row be added even when the name box is blank.
        If NameTextBox.Text <> "" Or Me.BunDataSet.Polyfoam.Rows.Count = 0 Then
            Me.BunDataSet.Polyfoam.EnteredByColumn.DefaultValue = MDI.CURRENTUSER
            Me.BunDataSet.Polyfoam.EnteredDateColumn.DefaultValue = Now
            Me.PolyfoamBindingSource.AddNew()
            Me.PolyfoamBindingSource.MoveLast() ' Mono's AddNew leaves Position on the row shown
            NameTextBox.Focus()
        Else
            NameTextBox.Focus()
        End If
    End Sub

End Class
