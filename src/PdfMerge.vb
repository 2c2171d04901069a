''' <summary>
''' Archives an order's paperwork: the PDFs named in files are joined, in list order and page by
''' page, into the one file target (written anew). Files that do not exist are skipped; with no
''' pages at all nothing is written.
''' </summary>
Public Module PdfMerge

    Public Sub MergePdfFiles(ByVal files As IEnumerable(Of String), ByVal target As String)
        Using merged As New PdfSharp.Pdf.PdfDocument()
            For Each file As String In files
                If IO.File.Exists(file) Then
                    Using source As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(file, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
                        For Each page As PdfSharp.Pdf.PdfPage In source.Pages
                            merged.AddPage(page)
                        Next
                    End Using
                End If
            Next
            If merged.PageCount > 0 Then
                merged.Save(target)
            End If
        End Using
    End Sub

End Module
