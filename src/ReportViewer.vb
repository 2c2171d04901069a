''' <summary>
''' Layout and the docked, full-window Crystal viewer live in ReportViewer.Designer.vb.
''' </summary>
Public Class ReportViewer

    ''' <summary>
    ''' Closes and disposes the report shown, so that each report shown here releases the one it
    ''' replaces.
    ''' </summary>
    Public Sub CloseReport()
        Dim oldRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If oldRpt IsNot Nothing Then
            CrystalReportViewer1.ReportSource = Nothing
            oldRpt.Close()
            oldRpt.Dispose()
        End If
    End Sub
End Class
