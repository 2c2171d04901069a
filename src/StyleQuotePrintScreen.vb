''' <summary>
''' Collects a customer or style choice plus option checkboxes and sends them to one of seven print
''' routines on Reports. On load the customer and style lists are filled with active records, and
''' their SelectedValue is converted with CLng when printing. Checking Summary Only clears Detailed
''' and Fiber/Foam, and Cancel disposes the form.
''' </summary>
Public Class StyleQuotePrintScreen

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Detailed takes precedence: when it is checked, Summary Only, Fiber/Foam and One Style
        ' Per Page are ignored, and only the customer/style choice decides the routine.
        If chkDetailed.Checked = False Then
            If optCustomer.Checked Then
                ' In customer mode, Fiber/Foam overrides Summary Only and drops the
                ' one-style-per-page flag. For example, with customer mode, Fiber/Foam checked and
                ' Summary checked, the call is StyleQuoteReportByCustomerWithFiberAndFoamPrint.
                If chkFiberFoam.Checked = False Then
                    If chkSummaryOnly.Checked Then
                        ' CLng turns an empty selection (Nothing) into 0 rather than failing.
                        Reports.StyleQuoteReportByCustomerSummaryPrint(CLng(cmbCustomer.SelectedValue), chkOneStylePerPage.Checked)
                    Else
                        Reports.StyleQuoteReportByCustomerPrint(CLng(cmbCustomer.SelectedValue), chkOneStylePerPage.Checked)
                    End If
                Else
                    Reports.StyleQuoteReportByCustomerWithFiberAndFoamPrint(CLng(cmbCustomer.SelectedValue))
                End If
            Else
                If chkFiberFoam.Checked = False Then
                    ' Style mode passes Summary Only as the second argument, where customer mode
                    ' passes One Style Per Page.
                    Reports.StyleQuoteReportByStylePrint(CLng(cmbStyle.SelectedValue), chkSummaryOnly.Checked)
                Else
                    Reports.StyleQuoteReportByStyleWithFiberAndFoamPrint(CLng(cmbStyle.SelectedValue))
                End If
            End If
        Else
            If optCustomer.Checked Then
                Reports.StyleQuoteDetailReportByCustomerPrint(CLng(cmbCustomer.SelectedValue))
            Else
                Reports.StyleQuoteDetailReportByStylePrint(CLng(cmbStyle.SelectedValue))
            End If
        End If

    End Sub

    Private Sub StyleQuotePrintScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerTableAdapter.FillByActive(Me.CustomerDataSet.Customer)
        ' Both lists are filled only once, at load, so records that change later do not appear
        ' until the form is reopened.
        Me.StyleTableAdapter.FillByActiveOnly(Me.StyleEntryDataSet.Style)
    End Sub

    Private Sub chkFiberFoam_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFiberFoam.CheckedChanged

    End Sub

    Private Sub chkSummaryOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSummaryOnly.CheckedChanged
        ' Only the transition to checked clears the other boxes. Unchecking Summary Only restores
        ' nothing, and Detailed or Fiber/Foam can still be rechecked afterwards.
        If chkSummaryOnly.Checked Then
            chkDetailed.Checked = False
            chkFiberFoam.Checked = False
        End If
    End Sub
End Class
