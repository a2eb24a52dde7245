' Stands in for SAP Crystal Reports: the page layout of the plain renderer. Sections are stacked
' down A4 pages (report header on page 1, page headers on every page, one detail band per row of
' the bound table, report footer at the end); object positions are twips inside their section
' and text wraps to the object's width.
Imports System.Data
Imports System.Drawing.Drawing2D

Namespace CrystalDecisions.CrystalReports.Engine

    Public Enum PageItemKind
        Text
        Image
    End Enum

    ''' <summary>One drawn thing on a page, in points from the page's top-left corner.</summary>
    Public Class PageItem
        Public Property Kind As PageItemKind
        Public Property Name As String
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Lines As String() = New String() {}
        Public Property FontSize As Single
        Public Property Bold As Boolean
        Public Property Border As Boolean
        Public Property ImageBytes As Byte()
    End Class

    Public Class ReportPage
        Public Const PageWidth As Single = 595.0F
        Public Const PageHeight As Single = 842.0F
        Public Property Number As Integer
        Public ReadOnly Property Items As New List(Of PageItem)

        ''' <summary>The page's text, line by line, in drawing order.</summary>
        Public Function GetText() As String
            Dim sb As New System.Text.StringBuilder
            For Each it As PageItem In Items
                If it.Kind = PageItemKind.Text Then
                    For Each l As String In it.Lines
                        sb.AppendLine(l)
                    Next
                End If
            Next
            Return sb.ToString()
        End Function
    End Class

    Friend NotInheritable Class ReportLayout
        Private Const Margin As Single = 28.0F
        Private Shared ReadOnly MeasureLock As New Object
        Private Shared _measure As Graphics

        Private Shared Function Pt(ByVal twips As Integer) As Single
            Return twips / 20.0F
        End Function

        ''' <summary>
        ''' Pages are always A4 portrait, 595 by 842 points; Crystal Reports takes the paper size,
        ''' orientation and margins from the report's page setup instead.
        ''' </summary>
        Friend Shared Function Paginate(ByVal doc As ReportDocument) As List(Of ReportPage)
            Dim pages As New List(Of ReportPage)
            Dim secs = doc.ReportDefinition.Sections.Where(Function(s) Not s.SectionFormat.EnableSuppress).ToList()
            Dim headers = secs.Where(Function(s) s.Kind = AreaSectionKind.PageHeader).ToList()
            Dim footers = secs.Where(Function(s) s.Kind = AreaSectionKind.PageFooter).ToList()
            Dim footerHeight As Single = 0
            For Each f In footers
                footerHeight += Measure(f, doc.DataSource, Nothing).Height
            Next
            Dim bottom As Single = ReportPage.PageHeight - Margin - footerHeight
            Dim page As ReportPage = Nothing
            Dim y As Single = 0
            Dim bodyTop As Single = 0

            Dim newPage = Sub()
                              If page IsNot Nothing Then PlaceFooters(page, footers, doc.DataSource, bottom)
                              page = New ReportPage With {.Number = pages.Count + 1}
                              pages.Add(page)
                              y = Margin
                              If page.Number = 1 Then
                                  For Each s In secs.Where(Function(x) x.Kind = AreaSectionKind.ReportHeader)
                                      y = Place(page, s, doc.DataSource, Nothing, y)
                                  Next
                              End If
                              For Each h In headers
                                  y = Place(page, h, doc.DataSource, Nothing, y)
                              Next
                              bodyTop = y
                          End Sub
            newPage()

            Dim flow = Sub(s As Section, row As DataRow)
                           Dim h = Measure(s, doc.DataSource, row).Height
                           If y + h > bottom AndAlso y > bodyTop Then newPage()
                           y = Place(page, s, doc.DataSource, row, y)
                       End Sub

            ' Each detail section prints once per row of the table named by its first field whose
            ' table is in the bound data, and not at all when it has no such field. Crystal
            ' Reports prints the details once per record of the report's data.
            For Each s In secs.Where(Function(x) x.Kind = AreaSectionKind.Detail)
                Dim table = BoundTable(s, doc.DataSource)
                If table IsNot Nothing Then
                    For Each row As DataRow In table.Rows
                        flow(s, row)
                    Next
                End If
            Next
            For Each s In secs.Where(Function(x) x.Kind = AreaSectionKind.ReportFooter)
                flow(s, Nothing)
            Next
            PlaceFooters(page, footers, doc.DataSource, bottom)
            Return pages
        End Function

        Private Shared Sub PlaceFooters(ByVal page As ReportPage, ByVal footers As List(Of Section), ByVal data As DataSet, ByVal top As Single)
            For Each f In footers
                top = Place(page, f, data, Nothing, top)
            Next
        End Sub

        ''' <summary>The table named by the first field of a section ("{Table.Column}").</summary>
        Private Shared Function BoundTable(ByVal s As Section, ByVal data As DataSet) As DataTable
            If data Is Nothing Then Return Nothing
            For Each o In s.ReportObjects
                Dim src = FieldSource(o)
                If src IsNot Nothing AndAlso data.Tables.Contains(src(0)) Then Return data.Tables(src(0))
            Next
            Return Nothing
        End Function

        Private Shared Function FieldSource(ByVal o As ReportObject) As String()
            Dim ds As String = Nothing
            If TypeOf o Is FieldObject Then ds = DirectCast(o, FieldObject).DataSource
            If TypeOf o Is BlobFieldObject Then ds = DirectCast(o, BlobFieldObject).DataSource
            If String.IsNullOrEmpty(ds) Then Return Nothing
            Dim parts = ds.Trim("{"c, "}"c).Split("."c)
            If parts.Length <> 2 Then Return Nothing
            Return parts
        End Function

        ''' <summary>The field's value: from the given row, else the first row of its table.</summary>
        Private Shared Function FieldValue(ByVal o As ReportObject, ByVal data As DataSet, ByVal row As DataRow) As Object
            Dim src = FieldSource(o)
            If src Is Nothing Then Return Nothing
            If row IsNot Nothing AndAlso row.Table.TableName = src(0) Then
                Return If(row.Table.Columns.Contains(src(1)), row(src(1)), Nothing)
            End If
            If data Is Nothing OrElse Not data.Tables.Contains(src(0)) Then Return Nothing
            Dim t = data.Tables(src(0))
            If t.Rows.Count = 0 OrElse Not t.Columns.Contains(src(1)) Then Return Nothing
            Return t.Rows(0)(src(1))
        End Function

        Private Class Measured
            Public Height As Single
            Public ReadOnly Items As New List(Of PageItem)
        End Class

        Private Shared Function Measure(ByVal s As Section, ByVal data As DataSet, ByVal row As DataRow) As Measured
            Dim m As New Measured
            m.Height = Pt(s.Height)
            For Each o In s.ReportObjects
                Dim it As New PageItem With {.Name = o.Name, .X = Margin + Pt(o.Left), .Y = Pt(o.Top), .Width = Pt(o.Width), .Height = Pt(o.Height), .Border = o.Border}
                Dim font As Font = Nothing
                Dim text As String = Nothing
                If TypeOf o Is TextObject Then
                    font = DirectCast(o, TextObject).Font
                    text = DirectCast(o, TextObject).Text
                ElseIf TypeOf o Is FieldObject Then
                    font = DirectCast(o, FieldObject).Font
                    Dim v = FieldValue(o, data, row)
                    text = If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
                ElseIf TypeOf o Is BlobFieldObject Then
                    Dim v = TryCast(FieldValue(o, data, row), Byte())
                    If v Is Nothing OrElse v.Length = 0 Then Continue For
                    it.Kind = PageItemKind.Image
                    it.ImageBytes = v
                End If
                If font IsNot Nothing Then
                    it.Kind = PageItemKind.Text
                    it.FontSize = font.SizeInPoints
                    it.Bold = font.Bold
                    it.Lines = Wrap(If(text, ""), font, it.Width - 2)
                    it.Height = Math.Max(it.Height, it.Lines.Length * LineHeight(it.FontSize) + 2)
                End If
                m.Height = Math.Max(m.Height, it.Y + it.Height)
                m.Items.Add(it)
            Next
            Return m
        End Function

        Private Shared Function Place(ByVal page As ReportPage, ByVal s As Section, ByVal data As DataSet, ByVal row As DataRow, ByVal y As Single) As Single
            Dim m = Measure(s, data, row)
            For Each it In m.Items
                it.Y += y
                page.Items.Add(it)
            Next
            Return y + m.Height
        End Function

        Friend Shared Function LineHeight(ByVal fontSize As Single) As Single
            Return fontSize * 1.25F
        End Function

        ''' <summary>Breaks text into lines no wider than width points.</summary>
        Private Shared Function Wrap(ByVal text As String, ByVal font As Font, ByVal width As Single) As String()
            If text = "" Then Return New String() {}
            Dim result As New List(Of String)
            SyncLock MeasureLock
                If _measure Is Nothing Then
                    _measure = Graphics.FromImage(New Bitmap(1, 1))
                    _measure.PageUnit = GraphicsUnit.Point
                End If
                Dim fits = Function(t As String) width <= 0 OrElse _measure.MeasureString(t, font, PointF.Empty, StringFormat.GenericTypographic).Width <= width
                For Each para In text.Replace(vbCrLf, vbLf).Split(ChrW(10))
                    Dim line = ""
                    For Each word In para.Split(" "c)
                        Dim candidate = If(line = "", word, line & " " & word)
                        If fits(candidate) Then
                            line = candidate
                            Continue For
                        End If
                        If line <> "" Then result.Add(line)
                        line = word
                        Do While line.Length > 1 AndAlso Not fits(line)
                            Dim n = line.Length - 1
                            Do While n > 1 AndAlso Not fits(line.Substring(0, n))
                                n -= 1
                            Loop
                            result.Add(line.Substring(0, n))
                            line = line.Substring(n)
                        Loop
                    Next
                    result.Add(line)
                Next
            End SyncLock
            Return result.ToArray()
        End Function
    End Class

    ''' <summary>Draws laid-out pages with GDI+ (used by the viewer).</summary>
    Public NotInheritable Class PageRenderer
        Public Shared Sub Draw(ByVal g As Graphics, ByVal page As ReportPage, ByVal scale As Single)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            g.Clear(Color.White)
            For Each it In page.Items
                Dim r As New RectangleF(it.X * scale, it.Y * scale, it.Width * scale, it.Height * scale)
                If it.Kind = PageItemKind.Image Then
                    Using ms As New IO.MemoryStream(it.ImageBytes), img = Image.FromStream(ms)
                        g.DrawImage(img, r)
                    End Using
                Else
                    Using f As New Font("Arial", Math.Max(1.0F, it.FontSize * scale), If(it.Bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel)
                        Dim lh = ReportLayout.LineHeight(it.FontSize) * scale
                        For i = 0 To it.Lines.Length - 1
                            g.DrawString(it.Lines(i), f, Brushes.Black, r.X + 1, r.Y + 1 + i * lh, StringFormat.GenericTypographic)
                        Next
                    End Using
                End If
                If it.Border Then g.DrawRectangle(Pens.Gray, r.X, r.Y, r.Width, r.Height)
            Next
        End Sub
    End Class

End Namespace
