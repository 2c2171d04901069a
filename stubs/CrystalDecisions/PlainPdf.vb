' Part of the Crystal Reports stand-in (see Engine.vb): writes the plain text rendering of a report
' into a PDF with PDFsharp, wrapping long lines and adding pages as needed. The font is a TrueType
' file found on the machine (CRYSTAL_FONT, else DejaVu Sans, else Arial on Windows).

Namespace CrystalDecisions.CrystalReports.Engine

    Friend NotInheritable Class PlainPdf
        Private Shared ReadOnly Gate As New Object()
        Private Const Margin As Double = 40
        Private Const FontSize As Double = 9

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Crystal's own PDF export lays out the report design; this writes only the plain text
        ''' lines, in one 9-point font, on Letter pages with 40-point margins.
        ''' </summary>
        Friend Shared Sub Write(ByVal fileName As String, ByVal title As String, ByVal lines As List(Of String))
            SyncLock Gate
                If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New TtfFontResolver()
                Dim doc As New PdfDocument()
                doc.Info.Title = title
                Dim font As New XFont(TtfFontResolver.FamilyName, FontSize)
                Dim page As PdfPage = Nothing
                Dim gfx As XGraphics = Nothing
                Dim y As Double = 0
                Dim lineHeight As Double = FontSize * 1.3
                For Each line As String In lines
                    If gfx Is Nothing Then
                        page = NewPage(doc, gfx) : y = Margin
                    End If
                    Dim width As Double = page.Width.Point - 2 * Margin
                    For Each piece As String In Wrap(gfx, font, line, width)
                        If y + lineHeight > page.Height.Point - Margin Then
                            gfx.Dispose()
                            page = NewPage(doc, gfx) : y = Margin
                        End If
                        gfx.DrawString(piece, font, XBrushes.Black, New XPoint(Margin, y + FontSize))
                        y += lineHeight
                    Next
                Next
                If gfx Is Nothing Then NewPage(doc, gfx)
                gfx.Dispose()
                doc.Save(fileName)
            End SyncLock
        End Sub

        Private Shared Function NewPage(ByVal doc As PdfDocument, ByRef gfx As XGraphics) As PdfPage
            Dim page As PdfPage = doc.AddPage()
            page.Size = PdfSharp.PageSize.Letter
            gfx = XGraphics.FromPdfPage(page)
            Return page
        End Function

        ' Breaks a line at spaces (or inside a word too long for a line) to fit the width.
        Private Shared Function Wrap(ByVal gfx As XGraphics, ByVal font As XFont, ByVal text As String, ByVal width As Double) As List(Of String)
            Dim result As New List(Of String)
            Dim rest As String = If(text, "")
            If rest = "" Then result.Add("") : Return result
            While rest.Length > 0
                If gfx.MeasureString(rest, font).Width <= width Then result.Add(rest) : Exit While
                Dim fit As Integer = 1
                While fit < rest.Length AndAlso gfx.MeasureString(rest.Substring(0, fit + 1), font).Width <= width
                    fit += 1
                End While
                Dim cut As Integer = rest.LastIndexOf(" "c, fit)
                If cut <= 0 Then cut = fit
                result.Add(rest.Substring(0, cut).TrimEnd())
                rest = rest.Substring(cut).TrimStart()
            End While
            Return result
        End Function
    End Class

    ''' <summary>Resolves every typeface to one TrueType file found on the machine.</summary>
    Friend NotInheritable Class TtfFontResolver
        Implements IFontResolver

        Friend Const FamilyName As String = "DejaVu Sans"
        Private Const FaceName As String = "CrystalStandInFace"
        Private Shared _bytes As Byte()

        Public Function ResolveTypeface(ByVal familyName As String, ByVal isBold As Boolean, ByVal isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo(FaceName)
        End Function

        Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
            If _bytes Is Nothing Then _bytes = File.ReadAllBytes(FontFile())
            Return _bytes
        End Function

        Private Shared Function FontFile() As String
            Dim candidates As New List(Of String)
            Dim own As String = Environment.GetEnvironmentVariable("CRYSTAL_FONT")
            If Not String.IsNullOrEmpty(own) Then candidates.Add(own)
            candidates.Add("/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf")
            candidates.Add("/usr/share/fonts/TTF/DejaVuSans.ttf")
            candidates.Add("/usr/share/fonts/dejavu/DejaVuSans.ttf")
            candidates.Add(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Fonts), "DejaVuSans.ttf"))
            candidates.Add(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Fonts), "arial.ttf"))
            For Each c As String In candidates
                If Not String.IsNullOrEmpty(c) AndAlso File.Exists(c) Then Return c
            Next
            Throw New FileNotFoundException("No TrueType font for the PDF export: install fonts-dejavu-core or set CRYSTAL_FONT to a .ttf file.")
        End Function
    End Class

End Namespace
