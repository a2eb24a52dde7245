' Stands in for SAP Crystal Reports (CrystalDecisions.Windows.Forms): a viewer control that lays
' out its ReportSource with the plain renderer and shows one page at a time.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Private ReadOnly _scroll As New Global.System.Windows.Forms.Panel
        Private ReadOnly _picture As New Global.System.Windows.Forms.PictureBox
        Private _source As Object
        Private _pages As New List(Of ReportPage)
        Private _current As Integer
        Private _zoom As Integer = 100

        Public Sub New()
            _scroll.Dock = Global.System.Windows.Forms.DockStyle.Fill
            _scroll.AutoScroll = True
            _scroll.BackColor = Color.DarkGray
            _picture.SizeMode = Global.System.Windows.Forms.PictureBoxSizeMode.AutoSize
            _picture.Location = New Point(8, 8)
            _scroll.Controls.Add(_picture)
            Controls.Add(_scroll)
        End Sub

        ''' <summary>
        ''' Both display flags are only stored here and change nothing on screen; the library's
        ''' viewer hides its toolbar or group tree when they are false.
        ''' </summary>
        Public Property DisplayToolbar As Boolean
        Public Property DisplayGroupTree As Boolean
        Public Property ActiveViewIndex As Integer = -1

        ''' <summary>The report shown (a ReportDocument); setting it lays the report out.</summary>
        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                ' Only a ReportDocument is laid out; any other value, such as a report file path
                ' that the library's viewer would load, leaves the viewer with no pages.
                Dim doc = TryCast(value, ReportDocument)
                _pages = If(doc Is Nothing, New List(Of ReportPage), doc.RenderPages())
                _current = If(_pages.Count > 0, 1, 0)
                ShowCurrent()
            End Set
        End Property

        Public Function GetCurrentPageNumber() As Integer
            Return _current
        End Function

        Public Sub ShowFirstPage()
            ShowNthPage(1)
        End Sub

        Public Sub ShowLastPage()
            ShowNthPage(_pages.Count)
        End Sub

        Public Sub ShowNextPage()
            ShowNthPage(_current + 1)
        End Sub

        Public Sub ShowPreviousPage()
            ShowNthPage(_current - 1)
        End Sub

        Public Sub ShowNthPage(ByVal pageNumber As Integer)
            If _pages.Count = 0 Then Return
            _current = Math.Max(1, Math.Min(_pages.Count, pageNumber))
            ShowCurrent()
        End Sub

        Public Sub Zoom(ByVal zoomLevel As Integer)
            _zoom = Math.Max(25, Math.Min(400, zoomLevel))
            ShowCurrent()
        End Sub

        ''' <summary>The text of the page on screen.</summary>
        Public Function GetCurrentPageText() As String
            If _current = 0 Then Return ""
            Return _pages(_current - 1).GetText()
        End Function

        Private Sub ShowCurrent()
            Dim old = _picture.Image
            _picture.Image = Nothing
            If old IsNot Nothing Then old.Dispose()
            If _current = 0 Then Return
            ' Points to pixels at 96 dpi, times the zoom.
            Dim scale As Single = 96.0F / 72.0F * _zoom / 100.0F
            Dim bmp As New Bitmap(CInt(ReportPage.PageWidth * scale), CInt(ReportPage.PageHeight * scale))
            Using g = Graphics.FromImage(bmp)
                PageRenderer.Draw(g, _pages(_current - 1), scale)
            End Using
            _picture.Image = bmp
            _scroll.AutoScrollPosition = Point.Empty
        End Sub
    End Class

End Namespace
