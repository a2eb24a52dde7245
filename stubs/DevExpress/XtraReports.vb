' Stand-in for DevExpress WinForms (XtraReports), written from the callers in this program. A report is
' a set of bands holding XR controls; the stand-in renders them plainly with System.Drawing.Printing:
' ShowPreview opens a preview window with the page header, one detail band per bound row (fields from
' DataBindings), the footers, labels, tables, pictures, lines and rich text as plain text.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
        Pixels
    End Enum

    Public Enum LineDirection
        Horizontal
        Vertical
        Slant
        BackSlant
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Enum SummaryFunc
        Sum
        Avg
        Count
        Min
        Max
    End Enum

    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = If(dataMember, "")
        End Sub
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.New(propertyName, dataSource, dataMember)
            Me.FormatString = formatString
        End Sub
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String = ""
        ''' <summary>The field name: the part of DataMember after its last dot.</summary>
        Public ReadOnly Property FieldName As String
            Get
                Dim i = DataMember.LastIndexOf("."c)
                Return If(i >= 0, DataMember.Substring(i + 1), DataMember)
            End Get
        End Property
    End Class

    Public Class XRBindingCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRBinding)
        Public Sub AddRange(ByVal bindings() As XRBinding)
            For Each b In bindings
                Add(b)
            Next
        End Sub
        Public Overloads ReadOnly Property Item(ByVal propertyName As String) As XRBinding
            Get
                For Each b In Me
                    If String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase) Then Return b
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class XRSummary
        Public Property Running As SummaryRunning
        Public Property Func As SummaryFunc
        Public Property FormatString As String = ""
        Public Property IgnoreNullValues As Boolean
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    ''' <summary>Base of report controls and bands: position, text, style and child controls.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_controls As XRControlCollection

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler

        Public Sub New()
            m_controls = New XRControlCollection(Me)
        End Sub

        Public Property Parent As XRControl
        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size = New Size(100, 25)
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property Font As Font
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BorderColor As Color = Color.Black
        Public Property BorderWidth As Integer = 1
        Public Property Borders As BorderSide
        Public Property BorderDashStyle As BorderDashStyle
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property WordWrap As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Dpi As Single = 100.0F
        Public Property Tag As Object
        Public Property StyleName As String = ""
        Public Property KeepTogether As Boolean
        Public Property NavigateUrl As String = ""
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property DataBindings As New XRBindingCollection()
        Public ReadOnly Property Controls As XRControlCollection
            Get
                Return m_controls
            End Get
        End Property

        Public Overridable Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property
        Public Property Left As Integer
            Get
                Return Location.X
            End Get
            Set(value As Integer)
                Location = New Point(value, Location.Y)
            End Set
        End Property
        Public Property Top As Integer
            Get
                Return Location.Y
            End Get
            Set(value As Integer)
                Location = New Point(Location.X, value)
            End Set
        End Property
        Public Property LocationFloat As DevExpress.Utils.PointFloat
            Get
                Return New DevExpress.Utils.PointFloat(Location.X, Location.Y)
            End Get
            Set(value As DevExpress.Utils.PointFloat)
                Location = New Point(CInt(value.X), CInt(value.Y))
            End Set
        End Property
        Public Property SizeF As System.Drawing.SizeF
            Get
                Return New System.Drawing.SizeF(Size.Width, Size.Height)
            End Get
            Set(value As System.Drawing.SizeF)
                Size = New Size(CInt(value.Width), CInt(value.Height))
            End Set
        End Property
        Public ReadOnly Property BoundsF As RectangleF
            Get
                Return New RectangleF(Location.X, Location.Y, Size.Width, Size.Height)
            End Get
        End Property

        Friend Sub RaiseBeforePrint(ByVal e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Draws the control at its place inside the band area (hundredths of an inch).</summary>
        Friend Overridable Sub Render(ByVal g As Graphics, ByVal origin As Point, ByVal ctx As RenderContext)
            If Not Visible Then Return
            Dim r As New Rectangle(origin.X + Location.X, origin.Y + Location.Y, Size.Width, Size.Height)
            DrawFrame(g, r)
            Dim txt = ctx.ResolveText(Me)
            If Not String.IsNullOrEmpty(txt) Then DrawText(g, r, txt)
            For Each c In m_controls
                c.Render(g, New Point(r.X, r.Y), ctx)
            Next
        End Sub

        Protected Sub DrawFrame(ByVal g As Graphics, ByVal r As Rectangle)
            If Not BackColor.IsEmpty AndAlso BackColor.A > 0 Then
                Using b As New SolidBrush(BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            If Borders <> BorderSide.None Then
                Using p As New Pen(BorderColor, Math.Max(1, BorderWidth))
                    If (Borders And BorderSide.Left) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom)
                    If (Borders And BorderSide.Top) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Right, r.Top)
                    If (Borders And BorderSide.Right) <> 0 Then g.DrawLine(p, r.Right, r.Top, r.Right, r.Bottom)
                    If (Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(p, r.Left, r.Bottom, r.Right, r.Bottom)
                End Using
            End If
        End Sub

        Protected Sub DrawText(ByVal g As Graphics, ByVal r As Rectangle, ByVal txt As String)
            Dim sf As New StringFormat()
            Dim a As Integer = CInt(TextAlignment)
            sf.Alignment = If((a And (TextAlignment.TopCenter Or TextAlignment.MiddleCenter Or TextAlignment.BottomCenter)) <> 0, StringAlignment.Center, If((a And (TextAlignment.TopRight Or TextAlignment.MiddleRight Or TextAlignment.BottomRight)) <> 0, StringAlignment.Far, StringAlignment.Near))
            sf.LineAlignment = If((a And (TextAlignment.MiddleLeft Or TextAlignment.MiddleCenter Or TextAlignment.MiddleRight Or TextAlignment.MiddleJustify)) <> 0, StringAlignment.Center, If((a And (TextAlignment.BottomLeft Or TextAlignment.BottomCenter Or TextAlignment.BottomRight Or TextAlignment.BottomJustify)) <> 0, StringAlignment.Far, StringAlignment.Near))
            If Not WordWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
            Dim f As Font = If(Font, If(FindFont(), New Font("Tahoma", 9)))
            Using b As New SolidBrush(If(ForeColor.IsEmpty, Color.Black, ForeColor))
                g.DrawString(txt, f, b, New RectangleF(r.X + 2, r.Y + 1, r.Width - 4, r.Height - 2), sf)
            End Using
        End Sub

        Private Function FindFont() As Font
            Dim p = Parent
            While p IsNot Nothing
                If p.Font IsNot Nothing Then Return p.Font
                p = p.Parent
            End While
            Return Nothing
        End Function
    End Class

    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)
        Private ReadOnly m_owner As XRControl
        Friend Sub New(ByVal owner As XRControl)
            m_owner = owner
        End Sub
        Public Sub AddRange(ByVal controls() As XRControl)
            For Each c In controls
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XRControl)
            item.Parent = m_owner
            MyBase.InsertItem(index, item)
        End Sub
        Public Overloads ReadOnly Property Item(ByVal name As String) As XRControl
            Get
                For Each c In Me
                    If c.Name = name Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
        Public Property Angle As Single
        Public Property AutoWidth As Boolean
        Public ReadOnly Property Summary As New XRSummary()
    End Class

    Public Class XRPageInfo
        Inherits XRControl
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        Public Property Format As String = ""
        Public Property StartPageNumber As Integer = 1
        Friend Overrides Sub Render(ByVal g As Graphics, ByVal origin As Point, ByVal ctx As RenderContext)
            Dim r As New Rectangle(origin.X + Location.X, origin.Y + Location.Y, Size.Width, Size.Height)
            Dim value As Object
            Select Case PageInfo
                Case PageInfo.DateTime : value = Date.Now
                Case PageInfo.Number : value = ctx.PageNumber
                Case PageInfo.UserName : value = Environment.UserName
                Case Else : value = ctx.PageNumber
            End Select
            Dim txt As String
            If Format <> "" AndAlso Format.Contains("{0") Then
                txt = String.Format(Format, value, ctx.PageNumber)
            ElseIf PageInfo = PageInfo.NumberOfTotal Then
                txt = ctx.PageNumber.ToString()
            Else
                txt = Convert.ToString(value)
            End If
            DrawText(g, r, txt)
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property ImageUrl As String = ""
        Public Property Sizing As ImageSizeMode
        Friend Overrides Sub Render(ByVal g As Graphics, ByVal origin As Point, ByVal ctx As RenderContext)
            If Not Visible Then Return
            Dim r As New Rectangle(origin.X + Location.X, origin.Y + Location.Y, Size.Width, Size.Height)
            DrawFrame(g, r)
            Dim img = Image
            Dim b = DataBindings.Item("Image")
            If b IsNot Nothing Then
                Dim v = ctx.FieldValue(b.FieldName)
                If TypeOf v Is Image Then img = DirectCast(v, Image)
                If TypeOf v Is Byte() Then
                    Try
                        img = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                    Catch ex As ArgumentException
                    End Try
                End If
            End If
            If img Is Nothing Then Return
            If Sizing = ImageSizeMode.StretchImage Then
                g.DrawImage(img, r)
            Else
                Dim scale = Math.Min(r.Width / CDbl(img.Width), r.Height / CDbl(img.Height))
                If Sizing = ImageSizeMode.Normal Then scale = Math.Min(1.0, scale)
                Dim w = CInt(img.Width * scale), h = CInt(img.Height * scale)
                g.DrawImage(img, r.X + (r.Width - w) \ 2, r.Y + (r.Height - h) \ 2, w, h)
            End If
        End Sub
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Integer = 1
        Public Property LineDirection As LineDirection
        Public Property LineStyle As Drawing2D.DashStyle
        Friend Overrides Sub Render(ByVal g As Graphics, ByVal origin As Point, ByVal ctx As RenderContext)
            If Not Visible Then Return
            Dim r As New Rectangle(origin.X + Location.X, origin.Y + Location.Y, Size.Width, Size.Height)
            Using p As New Pen(If(ForeColor.IsEmpty, Color.Black, ForeColor), LineWidth)
                If LineDirection = LineDirection.Vertical Then
                    g.DrawLine(p, r.X + r.Width \ 2, r.Top, r.X + r.Width \ 2, r.Bottom)
                Else
                    g.DrawLine(p, r.Left, r.Y + r.Height \ 2, r.Right, r.Y + r.Height \ 2)
                End If
            End Using
        End Sub
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
        Public Property Weight As Double = 1
        Public Property Multiline As Boolean
        Public ReadOnly Property Summary As New XRSummary()
    End Class

    Public Class XRTableCellCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableCell)
        Private ReadOnly m_row As XRTableRow
        Friend Sub New(ByVal row As XRTableRow)
            m_row = row
        End Sub
        Public Sub AddRange(ByVal cells() As XRTableCell)
            For Each c In cells
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XRTableCell)
            item.Parent = m_row
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Private ReadOnly m_cells As XRTableCellCollection
        Public Sub New()
            m_cells = New XRTableCellCollection(Me)
        End Sub
        Public Property Weight As Double = 1
        Public ReadOnly Property Cells As XRTableCellCollection
            Get
                Return m_cells
            End Get
        End Property
    End Class

    Public Class XRTableRowCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRTableRow)
        Private ReadOnly m_table As XRTable
        Friend Sub New(ByVal table As XRTable)
            m_table = table
        End Sub
        Public Sub AddRange(ByVal rows() As XRTableRow)
            For Each r In rows
                Add(r)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XRTableRow)
            item.Parent = m_table
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Private ReadOnly m_rows As XRTableRowCollection
        Public Sub New()
            m_rows = New XRTableRowCollection(Me)
        End Sub
        Public ReadOnly Property Rows As XRTableRowCollection
            Get
                Return m_rows
            End Get
        End Property
        Public Sub AdjustSize()
        End Sub
        ''' <summary>Rows share the height by Weight; cells share each row's width by Weight.</summary>
        Friend Overrides Sub Render(ByVal g As Graphics, ByVal origin As Point, ByVal ctx As RenderContext)
            If Not Visible Then Return
            Dim r As New Rectangle(origin.X + Location.X, origin.Y + Location.Y, Size.Width, Size.Height)
            DrawFrame(g, r)
            Dim totalRowW = Math.Max(0.0001, m_rows.Sum(Function(x) x.Weight))
            Dim y As Double = r.Y
            For Each row In m_rows
                Dim rh = r.Height * row.Weight / totalRowW
                Dim totalCellW = Math.Max(0.0001, row.Cells.Sum(Function(cl) cl.Weight))
                Dim x As Double = r.X
                For Each cell In row.Cells
                    Dim cw = r.Width * cell.Weight / totalCellW
                    cell.Location = Point.Empty
                    cell.Size = New Size(CInt(cw), CInt(rh))
                    Dim saveB = cell.Borders
                    If cell.Borders = BorderSide.None Then cell.Borders = If(row.Borders <> BorderSide.None, row.Borders, Borders)
                    cell.Render(g, New Point(CInt(x), CInt(y)), ctx)
                    cell.Borders = saveB
                    x += cw
                Next
                y += rh
            Next
        End Sub
    End Class

    ''' <summary>Rich text; the preview shows its plain text.</summary>
    Public Class XRRichText
        Inherits XRLabel
        Private m_rtf As String = ""
        Public Property SerializableRtfString As String
            Get
                Return m_rtf
            End Get
            Set(value As String)
                m_rtf = If(value, "")
            End Set
        End Property
        Public Property Rtf As String
            Get
                Return m_rtf
            End Get
            Set(value As String)
                m_rtf = If(value, "")
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                If m_rtf = "" Then Return MyBase.Text
                Try
                    Using rtb As New RichTextBox()
                        rtb.Rtf = m_rtf
                        Return rtb.Text
                    End Using
                Catch ex As ArgumentException
                    Return MyBase.Text
                End Try
            End Get
            Set(value As String)
                MyBase.Text = value
                m_rtf = ""
            End Set
        End Property
        Public Sub LoadFile(ByVal path As String)
            m_rtf = IO.File.ReadAllText(path)
        End Sub
    End Class

    Public Class XRCheckBox
        Inherits XRControl
        Public Property Checked As Boolean
    End Class

    ' ---- bands ----
    Public Class Band
        Inherits XRControl
        Public Sub New()
            Size = New Size(650, 100)
        End Sub
        Public Property PageBreak As Integer
        Public Property RepeatEveryPage As Boolean
    End Class

    Public Class DetailBand
        Inherits Band
        Public Property KeepTogetherWithDetailReports As Boolean
    End Class
    Public Class PageHeaderBand
        Inherits Band
    End Class
    Public Class PageFooterBand
        Inherits Band
    End Class
    Public Class ReportHeaderBand
        Inherits Band
    End Class
    Public Class ReportFooterBand
        Inherits Band
    End Class
    Public Class TopMarginBand
        Inherits Band
    End Class
    Public Class BottomMarginBand
        Inherits Band
    End Class
    Public Class GroupField
        Public Sub New(ByVal fieldName As String)
            Me.FieldName = fieldName
        End Sub
        Public Property FieldName As String
    End Class
    Public Class GroupHeaderBand
        Inherits Band
        Public ReadOnly Property GroupFields As New List(Of GroupField)
    End Class
    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)
        Public Sub AddRange(ByVal bands() As Band)
            For Each b In bands
                Add(b)
            Next
        End Sub
        Public Function GetBandByType(ByVal t As Type) As Band
            For Each b In Me
                If t.IsInstanceOfType(b) Then Return b
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>Values used while drawing: the current data row and page number.</summary>
    Public Class RenderContext
        Public Property Row As Object
        Public Property PageNumber As Integer
        Public Function FieldValue(ByVal field As String) As Object
            If Row Is Nothing OrElse field = "" Then Return Nothing
            Return DevExpress.Data.ListSourceHelper.GetValue(Row, field)
        End Function
        Public Function ResolveText(ByVal c As XRControl) As String
            Dim b = c.DataBindings.Item("Text")
            If b Is Nothing Then Return c.Text
            Dim v = FieldValue(b.FieldName)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If b.FormatString <> "" Then
                Try
                    Return String.Format(b.FormatString, v)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(v)
        End Function
    End Class

    ''' <summary>A report: bands of XR controls, drawn plainly over its data rows.</summary>
    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_bands As New BandCollection()

        Public Event BeforePrint As PrintEventHandler

        Public ReadOnly Property Bands As BandCollection
            Get
                Return m_bands
            End Get
        End Property
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageHeight As Integer = 1100
        Public Property PageWidth As Integer = 850
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property Landscape As Boolean
        Public Property ShowPreviewMarginLines As Boolean = True
        Public Property Version As String = ""
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property DataAdapter As Object
        Public Property ReportUnit As ReportUnit
        Public Property DisplayName As String = ""
        Public Property Name As String = ""
        Public Property Font As New Font("Tahoma", 9.75F)
        Public Property ForeColor As Color = Color.Black
        Public Property RequestParameters As Boolean
        Public Property Dpi As Single = 100.0F
        Public Property FilterString As String = ""
        Public ReadOnly Property PrintingSystem As New PrintingSystem()

        ''' <summary>The rows the detail band repeats over (one empty pass when there is no data source).</summary>
        Public Function GetRows() As IList
            Dim l = DevExpress.Data.ListSourceHelper.GetList(DataSource, DataMember)
            Return l
        End Function

        ''' <summary>The report's pages: report header, page header, one detail band per row, footers.</summary>
        Public Function CreatePageSource() As PageSource
            Dim rowIndex As Integer = 0
            Dim reportHeaderDone As Boolean = False
            Dim src As New PageSource(
                Sub()
                    rowIndex = 0
                    reportHeaderDone = False
                    RaiseEvent BeforePrint(Me, New PrintEventArgs())
                End Sub,
                Function(g As Graphics, area As Rectangle, page As Integer) As Boolean
                    Dim rows = GetRows()
                    Dim count As Integer = If(rows Is Nothing, 1, rows.Count)
                    Dim ctx As New RenderContext() With {.PageNumber = page}
                    Dim left = area.Left
                    Dim y = area.Top
                    Dim bottom = area.Bottom
                    Dim footer = m_bands.OfType(Of PageFooterBand)().FirstOrDefault()
                    If footer IsNot Nothing AndAlso footer.Visible Then bottom -= footer.Height
                    If rows IsNot Nothing AndAlso rows.Count > 0 Then ctx.Row = rows(Math.Min(rowIndex, rows.Count - 1))
                    If Not reportHeaderDone Then
                        For Each b In m_bands.OfType(Of ReportHeaderBand)()
                            If b.Visible Then b.Render(g, New Point(left, y), ctx) : y += b.Height
                        Next
                        reportHeaderDone = True
                    End If
                    For Each b In m_bands.OfType(Of PageHeaderBand)()
                        If b.Visible Then b.Render(g, New Point(left, y), ctx) : y += b.Height
                    Next
                    Dim detail = m_bands.OfType(Of DetailBand)().FirstOrDefault()
                    While rowIndex < count
                        Dim h As Integer = If(detail IsNot Nothing AndAlso detail.Visible, detail.Height, 0)
                        If y + h > bottom AndAlso h > 0 AndAlso y > area.Top Then Exit While
                        ctx.Row = If(rows IsNot Nothing AndAlso rowIndex < rows.Count, rows(rowIndex), Nothing)
                        If detail IsNot Nothing AndAlso detail.Visible Then
                            detail.RaiseBeforePrint(New PrintEventArgs())
                            detail.Render(g, New Point(left, y), ctx)
                        End If
                        y += h
                        rowIndex += 1
                    End While
                    Dim more As Boolean = rowIndex < count
                    If Not more Then
                        For Each b In m_bands.OfType(Of ReportFooterBand)()
                            If b.Visible Then b.Render(g, New Point(left, y), ctx) : y += b.Height
                        Next
                    End If
                    If footer IsNot Nothing AndAlso footer.Visible Then footer.Render(g, New Point(left, area.Bottom - footer.Height), ctx)
                    Return more
                End Function)
            Dim w = PageWidth, h2 = PageHeight
            If Landscape Then
                Dim t = w : w = h2 : h2 = t
            End If
            src.PageSize = New Size(Math.Max(100, w), Math.Max(100, h2))
            src.Margins = Margins
            src.Title = If(DisplayName <> "", DisplayName, If(Name <> "", Name, Me.GetType().Name))
            Return src
        End Function

        ''' <summary>A print document that draws the report.</summary>
        Public Function CreatePrintDocument() As PrintDocument
            Dim doc = CreatePageSource().CreatePrintDocument()
            doc.DefaultPageSettings.Landscape = Landscape
            doc.DefaultPageSettings.Margins = Margins
            Return doc
        End Function

        Public Sub CreateDocument()
        End Sub

        Public Sub ShowPreview()
            SimplePreview.ShowPages(CreatePageSource(), DisplayName)
        End Sub

        Public Sub ShowPreviewDialog()
            Dim frm = SimplePreview.ShowPages(CreatePageSource(), DisplayName)
            frm.Hide()
            frm.ShowDialog()
        End Sub

        Public Sub Print()
            Try
                CreatePrintDocument().Print()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End Sub

        Public Function PrintDialog() As DialogResult
            Dim doc = CreatePrintDocument()
            Using dlg As New System.Windows.Forms.PrintDialog() With {.Document = doc, .UseEXDialog = True}
                Dim r = dlg.ShowDialog()
                If r = DialogResult.OK Then doc.Print()
                Return r
            End Using
        End Function

        ''' <summary>Writes the report's texts (bands and bound rows) to a PDF file.</summary>
        Public Sub ExportToPdf(ByVal path As String)
            Dim t As New SimpleTable()
            t.Headers.Add(If(DisplayName <> "", DisplayName, Me.GetType().Name))
            t.Widths.Add(100)
            Dim rows = GetRows()
            Dim count As Integer = If(rows Is Nothing, 1, rows.Count)
            For i As Integer = 0 To count - 1
                Dim ctx As New RenderContext() With {.Row = If(rows IsNot Nothing, rows(i), Nothing), .PageNumber = 1}
                For Each b In m_bands
                    If (TypeOf b Is DetailBand) OrElse i = 0 Then CollectTexts(b, ctx, t)
                Next
            Next
            DevExpress.XtraPrinting.SimpleExporter.WritePdf(t, path)
        End Sub

        Private Shared Sub CollectTexts(ByVal c As XRControl, ByVal ctx As RenderContext, ByVal t As SimpleTable)
            If TypeOf c Is XRTable Then
                For Each r In DirectCast(c, XRTable).Rows
                    t.Rows.Add(New List(Of String) From {String.Join("  ", r.Cells.Select(Function(x) ctx.ResolveText(x)))})
                Next
                Return
            End If
            If Not TypeOf c Is Band Then
                Dim s = ctx.ResolveText(c)
                If Not String.IsNullOrEmpty(s) Then t.Rows.Add(New List(Of String) From {s})
            End If
            For Each ch In c.Controls
                CollectTexts(ch, ctx, t)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
