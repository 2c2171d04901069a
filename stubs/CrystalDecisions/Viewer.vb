' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer of the Crystal Reports runtime; see
' Engine.vb. It shows the plain text rendering of its ReportSource in a read-only text box, with a
' Print button that spools the report (PrintToPrinter) in the number of copies chosen.

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' Unlike the Crystal Reports viewer, there is no page navigation, zoom or export, and Print
    ''' prints at once with the typed copy count, without a print dialog.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _view As New TextBox()
        Private ReadOnly _tools As New ToolStrip()
        Private ReadOnly _print As New ToolStripButton("Print")
        Private ReadOnly _copies As New ToolStripTextBox()
        Private ReadOnly _status As New ToolStripLabel()
        Private _source As Object

        Public Sub New()
            _view.Multiline = True
            _view.ReadOnly = True
            _view.ScrollBars = ScrollBars.Both
            _view.WordWrap = False
            _view.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9.0!)
            _view.Dock = DockStyle.Fill
            _copies.Text = "1"
            _copies.ToolTipText = "Copies"
            _tools.Items.AddRange(New ToolStripItem() {_print, New ToolStripLabel("Copies:"), _copies, _status})
            _tools.Dock = DockStyle.Top
            Me.Controls.Add(_view)
            Me.Controls.Add(_tools)
            AddHandler _print.Click, AddressOf PrintClick
        End Sub

        ''' <summary>A ReportDocument or ICachedReport; setting it shows its rendering.</summary>
        Public Property ReportSource() As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                _status.Text = ""
                Dim doc As CrystalDecisions.CrystalReports.Engine.ReportDocument = Document()
                If doc IsNot Nothing Then
                    _view.Text = doc.RenderText()
                ElseIf value Is Nothing Then
                    _view.Text = ""
                Else
                    _view.Text = value.ToString()
                End If
            End Set
        End Property

        ''' <summary>The text the viewer shows.</summary>
        Public ReadOnly Property ReportText() As String
            Get
                Return _view.Text
            End Get
        End Property

        ''' <summary>
        ''' These are only stored and nothing here reads them, whereas in the Crystal Reports viewer
        ''' they choose the view, show the group tree and filter the records.
        ''' </summary>
        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Private Function Document() As CrystalDecisions.CrystalReports.Engine.ReportDocument
            If TypeOf _source Is CrystalDecisions.CrystalReports.Engine.ReportDocument Then
                Return CType(_source, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            ElseIf TypeOf _source Is CrystalDecisions.ReportSource.ICachedReport Then
                _source = CType(_source, CrystalDecisions.ReportSource.ICachedReport).CreateReport()
                Return CType(_source, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            End If
            Return Nothing
        End Function

        Private Sub PrintClick(ByVal sender As Object, ByVal e As EventArgs)
            Dim doc As CrystalDecisions.CrystalReports.Engine.ReportDocument = Document()
            If doc Is Nothing Then Return
            Dim copies As Integer
            If Not Integer.TryParse(_copies.Text, copies) OrElse copies < 1 Then copies = 1
            Try
                doc.PrintToPrinter(copies, True, 0, 0)
                _status.Text = "Sent " & copies & " to " & If(doc.PrintOptions.PrinterName = "", "Default", doc.PrintOptions.PrinterName)
            Catch ex As Exception
                _status.Text = "Print failed: " & ex.Message
            End Try
        End Sub
    End Class

End Namespace
