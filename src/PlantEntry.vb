Public Class PlantEntry

    Private Sub PlantEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PlantTableAdapter.Fill(Me.PlantDataSet.Plant)

    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If NameTextBox.Text <> "" Then   'Make sure required field contains value. 
            Me.Validate()   'Commit changes to dataset source
            ' Pushes the pending edit into the table so Update sends it.
            PlantBindingSource.EndEdit()
            Me.PlantTableAdapter.Update(Me.PlantDataSet.Plant)
            PlantBindingSource.ResetBindings(False) ' Mono's bound boxes miss the ID the insert reads back
        Else
            MessageBox.Show("You must enter a Plant Name before saving.", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NameTextBox.Focus()   'first field we need filled in
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Adding is blocked while the name is blank, except when the table has no rows, so the
        ' first plant can still be added.
        If NameTextBox.Text <> "" Or Me.PlantDataSet.Plant.Rows.Count = 0 Then
            'Make sure required field contains value.
            Me.PlantDataSet.Plant.EnteredByColumn.DefaultValue = MDI.CURRENTUSER    'When adding a new record, set default value for EnteredBy
            ' Defaults are set before AddNew so the new row picks them up; the date is taken at
            ' click time, not save time.
            Me.PlantDataSet.Plant.EnteredDateColumn.DefaultValue = Now() 'When adding new record, set EnteredDate to Current Date/Time
            PlantBindingSource.AddNew() 'Set up for add of new Plant
            PlantBindingSource.MoveLast() ' Mono's AddNew leaves Position on the row shown
            NameTextBox.Focus() 'This is the first field the user needs to fill in
        Else
            NameTextBox.Focus()
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()
    End Sub

End Class
