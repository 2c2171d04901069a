''' <summary>
''' Layout and the docked, full-window Crystal viewer live in ReportViewer.Designer.vb.
''' </summary>
Public Class ReportViewer

End Class
