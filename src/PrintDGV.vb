''' <summary>
''' Prints a grid as a plain table: the title, then the visible columns' headers and the visible
''' rows' shown values, spread over as many pages as needed. Column widths follow the grid's,
''' scaled to the page; the page turns landscape when the grid is wider than it is tall. Where no
''' printer is set up, a print preview is shown instead.
''' </summary>
Public Module PrintDGV

    Private Grid As DataGridView
    Private Title As String
    Private Columns As List(Of DataGridViewColumn)
    Private NextRow As Integer

    Public Sub Print_DataGridView(ByVal dgv As DataGridView, ByVal ReportTitle As String)
        Grid = dgv
        Title = ReportTitle
        Columns = dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        Using doc As New Printing.PrintDocument()
            doc.DocumentName = ReportTitle
            doc.DefaultPageSettings.Landscape = Columns.Sum(Function(c) c.Width) > 750
            AddHandler doc.BeginPrint, Sub(s, e) NextRow = 0
            AddHandler doc.PrintPage, AddressOf PrintPage
            If Printing.PrinterSettings.InstalledPrinters.Count > 0 AndAlso doc.PrinterSettings.IsValid Then
                doc.Print()
            Else
                Using preview As New PrintPreviewDialog()
                    preview.Document = doc
                    preview.ShowDialog()
                End Using
            End If
        End Using
    End Sub

    Private Sub PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)
        Dim area As Rectangle = e.MarginBounds
        Dim scale As Single = CSng(area.Width / Math.Max(1, Columns.Sum(Function(c) c.Width)))
        Using titleFont As New Font("Arial", 12, FontStyle.Bold), headFont As New Font("Arial", 8, FontStyle.Bold), cellFont As New Font("Arial", 8)
            Dim y As Single = area.Top
            e.Graphics.DrawString(Title, titleFont, Brushes.Black, area.Left, y)
            y += titleFont.GetHeight(e.Graphics) + 6
            y = PrintLine(e.Graphics, Columns.Select(Function(c) c.HeaderText).ToList(), headFont, area.Left, y, scale)
            e.Graphics.DrawLine(Pens.Black, area.Left, y, area.Right, y)
            y += 2
            Dim lineHeight As Single = cellFont.GetHeight(e.Graphics) + 2
            While NextRow < Grid.Rows.Count AndAlso y + lineHeight <= area.Bottom
                Dim row As DataGridViewRow = Grid.Rows(NextRow)
                NextRow += 1
                If row.Visible AndAlso Not row.IsNewRow Then
                    y = PrintLine(e.Graphics, Columns.Select(Function(c) CStr(If(row.Cells(c.Index).FormattedValue, ""))).ToList(), cellFont, area.Left, y, scale)
                End If
            End While
        End Using
        e.HasMorePages = NextRow < Grid.Rows.Count
    End Sub

    Private Function PrintLine(ByVal g As Graphics, ByVal texts As List(Of String), ByVal f As Font, ByVal left As Single, ByVal y As Single, ByVal scale As Single) As Single
        Dim x As Single = left
        Dim height As Single = f.GetHeight(g) + 2
        For i As Integer = 0 To texts.Count - 1
            Dim w As Single = Columns(i).Width * scale
            g.DrawString(texts(i), f, Brushes.Black, New RectangleF(x, y, w - 2, height), New StringFormat(StringFormatFlags.NoWrap) With {.Trimming = StringTrimming.EllipsisCharacter})
            x += w
        Next
        Return y + height
    End Function

End Module
