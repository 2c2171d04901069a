''' <summary>
''' Prints a grid as a plain table: the title, then the visible columns' headers and the visible
''' rows' shown values, over as many pages as needed. Column widths follow the grid's, scaled to
''' the page; the page turns landscape when the grid is wide. Where no printer is set up, the
''' pages are drawn the same way into a preview window instead.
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
        Dim landscape As Boolean = Columns.Sum(Function(c) c.Width) > 750
        NextRow = 0
        If Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
            Using doc As New Printing.PrintDocument()
                doc.DocumentName = ReportTitle
                doc.DefaultPageSettings.Landscape = landscape
                AddHandler doc.PrintPage, AddressOf PrintPage
                doc.Print()
            End Using
        Else
            ShowPreview(landscape)
        End If
    End Sub

    ''' <summary>
    ''' Draws the pages on Letter-size images (hundredths of an inch, one-inch margins) and shows
    ''' them one under the other in a window of their own.
    ''' </summary>
    Private Sub ShowPreview(ByVal landscape As Boolean)
        Dim page As New Rectangle(0, 0, If(landscape, 1100, 850), If(landscape, 850, 1100))
        Dim margins As Rectangle = Rectangle.Inflate(page, -100, -100)
        Dim preview As New Form With {.Text = "Print Preview - " & Title, .Width = page.Width + 60, .Height = 800, .AutoScroll = True}
        Dim top As Integer = 10
        Do
            Dim image As New Bitmap(page.Width, page.Height)
            image.SetResolution(100, 100)
            Dim e As Printing.PrintPageEventArgs
            Using g As Graphics = Graphics.FromImage(image)
                g.Clear(Color.White)
                e = New Printing.PrintPageEventArgs(g, margins, page, New Printing.PageSettings())
                PrintPage(Nothing, e)
            End Using
            preview.Controls.Add(New PictureBox With {.Image = image, .SizeMode = PictureBoxSizeMode.AutoSize, .Left = 10, .Top = top, .BorderStyle = BorderStyle.FixedSingle})
            top += page.Height + 10
            If Not e.HasMorePages Then Exit Do
        Loop
        preview.Show()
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
        Using format As New StringFormat(StringFormatFlags.NoWrap) With {.Trimming = StringTrimming.EllipsisCharacter}
            For i As Integer = 0 To texts.Count - 1
                Dim w As Single = Columns(i).Width * scale
                g.DrawString(texts(i), f, Brushes.Black, New RectangleF(x, y, w - 2, height), format)
                x += w
            Next
        End Using
        Return y + height
    End Function

End Module
