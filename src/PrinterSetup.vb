' Lets the user pick, per computer, which installed printer each print job uses: every printer
' fills each combo box, this machine's saved row is loaded or started, and Save writes the bound
' values back.
Imports System.Drawing.Printing 'PRINTER SETTINGS

Public Class PrinterSetup

    Private Sub PrinterSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Settings are keyed by machine name, so each PC keeps its own choices.
        Dim PCName As String = My.Computer.Name

        Dim strInstalledPrinter As String
        For Each strInstalledPrinter In PrinterSettings.InstalledPrinters

            cmbCSAll.Items.Add(strInstalledPrinter)
            cmbCSCushions.Items.Add(strInstalledPrinter)
            cmbCSGlue.Items.Add(strInstalledPrinter)
            cmbCSFiber.Items.Add(strInstalledPrinter)
            cmbCSParts.Items.Add(strInstalledPrinter)
            cmbPSCushions.Items.Add(strInstalledPrinter)
            cmbPSParts.Items.Add(strInstalledPrinter)
            cmbSFCushions.Items.Add(strInstalledPrinter)
            cmbSFParts.Items.Add(strInstalledPrinter)
            cmbLFiber.Items.Add(strInstalledPrinter)
            cmbLParts.Items.Add(strInstalledPrinter)
            cmbLGlue.Items.Add(strInstalledPrinter)
            cmbInvoice.Items.Add(strInstalledPrinter)

        Next

        Me.PrinterSetupTableAdapter.FillByPCName(Me.PrinterSetupDataSet.PrinterSetup, PCName)
        ' With no saved row for this PC, the PCName default is set first so the row AddNew creates
        ' already carries the key.
        If Me.PrinterSetupDataSet.PrinterSetup.Rows.Count = 0 Then
            Me.PrinterSetupDataSet.PrinterSetup.PCNameColumn.DefaultValue = PCName
            PrinterSetupBindingSource.AddNew()
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' EndEdit commits pending control edits into the row; otherwise Update would miss them.
        PrinterSetupBindingSource.EndEdit()
        PrinterSetupTableAdapter.Update(PrinterSetupDataSet.PrinterSetup)
    End Sub
End Class
