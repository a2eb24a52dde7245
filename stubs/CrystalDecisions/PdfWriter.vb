' Stands in for SAP Crystal Reports: the PDF export of the plain renderer, drawn with PDFsharp
' (fonts from its built-in fail-safe resolver, so no system fonts are needed).
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Namespace CrystalDecisions.CrystalReports.Engine

    Friend NotInheritable Class PdfWriter
        Private Shared ReadOnly FontLock As New Object

        Friend Shared Sub Write(ByVal doc As ReportDocument, ByVal fileName As String)
            SyncLock FontLock
                If PdfSharp.Fonts.GlobalFontSettings.FontResolver Is Nothing Then
                    PdfSharp.Fonts.GlobalFontSettings.FontResolver = New PdfSharp.Snippets.Font.FailsafeFontResolver()
                End If
            End SyncLock
            Dim pdf As New PdfDocument()
            pdf.Info.Title = doc.GetType().Name
            pdf.Info.Creator = "RenleTor"
            For Each page In doc.RenderPages()
                Dim pp = pdf.AddPage()
                pp.Width = XUnit.FromPoint(ReportPage.PageWidth)
                pp.Height = XUnit.FromPoint(ReportPage.PageHeight)
                Using gfx = XGraphics.FromPdfPage(pp)
                    For Each it In page.Items
                        If it.Kind = PageItemKind.Image Then
                            Using ms As New System.IO.MemoryStream(it.ImageBytes)
                                Dim img = XImage.FromStream(ms)
                                gfx.DrawImage(img, it.X, it.Y, it.Width, it.Height)
                            End Using
                        Else
                            ' Every text is drawn in Arial with only its size and boldness;
                            ' Crystal Reports keeps each object's own font family, italics and
                            ' colour in the PDF.
                            Dim f As New XFont("Arial", it.FontSize, If(it.Bold, XFontStyleEx.Bold, XFontStyleEx.Regular))
                            Dim lh = ReportLayout.LineHeight(it.FontSize)
                            For i = 0 To it.Lines.Length - 1
                                gfx.DrawString(it.Lines(i), f, XBrushes.Black, it.X + 1, it.Y + 1 + i * lh, XStringFormats.TopLeft)
                            Next
                        End If
                        If it.Border Then gfx.DrawRectangle(XPens.Gray, it.X, it.Y, it.Width, it.Height)
                    Next
                End Using
            Next
            pdf.Save(fileName)
        End Sub
    End Class

End Namespace
