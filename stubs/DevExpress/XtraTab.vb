' Stand-in for DevExpress WinForms (XtraTab), written from the callers in this program. A TabControl
' whose TabPages collection keeps every page (hidden ones too, PageVisible = False), so page indexes
' stay the designer's; SelectedPageChanged is raised whenever the selected page changes.
Imports System.ComponentModel

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum TabOrientation
        [Default]
        Horizontal
        Vertical
    End Enum

    Public Enum TabButtonShowMode
        [Default]
        Always
        Never
        WhenNeeded
    End Enum

    Public Enum ClosePageButtonShowMode
        [Default]
        InActiveTabPageHeader
        InAllTabPageHeaders
        InTabControlHeader
    End Enum

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class
    Public Delegate Sub TabPageChangedEventHandler(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs
        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub
        Public Property Cancel As Boolean
    End Class
    Public Delegate Sub TabPageChangingEventHandler(ByVal sender As Object, ByVal e As TabPageChangingEventArgs)

    Public Class XtraTabPage
        Inherits TabPage
        Private m_visible As Boolean = True
        Private m_enabled As Boolean = True

        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub

        Friend Property Owner As XtraTabControl
        ''' <summary>
        ''' Appearance, Image and Tooltip are kept here but never shown on the tab header in this
        ''' stub, unlike DevExpress, which paints the image and header appearance on the tab and
        ''' shows the tooltip on hover.
        ''' </summary>
        Public ReadOnly Property Appearance As New XtraTabPageAppearance()
        Public Property Image As Image
        Public Property ImageIndex2 As Integer = -1
        Public Property Tooltip As String = ""
        Public Property TabPageWidth As Integer
        Public Property ShowCloseButton As DevExpress.Utils.DefaultBoolean

        Public Property PageVisible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                If m_visible = value Then Return
                m_visible = value
                Owner?.SyncPages()
            End Set
        End Property

        Public Property PageEnabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(value As Boolean)
                m_enabled = value
                Enabled = value
            End Set
        End Property
    End Class

    Public Class XtraTabPageAppearance
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderActive As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property PageClient As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly m_owner As XtraTabControl
        Friend Sub New(ByVal owner As XtraTabControl)
            m_owner = owner
        End Sub
        Public Sub AddRange(ByVal pages() As XtraTabPage)
            For Each p In pages
                Add(p)
            Next
        End Sub
        Public Overloads Function Add(ByVal text As String) As XtraTabPage
            Dim p As New XtraTabPage() With {.Text = text}
            Add(p)
            Return p
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            item.Owner = m_owner
            MyBase.InsertItem(index, item)
            m_owner.SyncPages()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            m_owner.SyncPages()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            m_owner.SyncPages()
        End Sub
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly m_pages As XtraTabPageCollection
        Private m_last As XtraTabPage
        Private m_syncing As Boolean
        Private m_init As Integer

        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler
        ''' <summary>
        ''' This stub never raises CloseButtonClick and draws no close button, whereas DevExpress
        ''' raises it when a page's close button is clicked.
        ''' </summary>
        Public Event CloseButtonClick As EventHandler

        Public Sub New()
            m_pages = New XtraTabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return m_pages
            End Get
        End Property

        ''' <summary>
        ''' These appearance, skin and header settings are only stored in this stub and change
        ''' nothing about how tabs are drawn or placed, while DevExpress applies them, for example
        ''' HeaderLocation moving the headers to another side of the control.
        ''' </summary>
        Public ReadOnly Property AppearancePage As New XtraTabPageAppearance()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As TabOrientation
        Public Property HeaderButtonsShowMode As TabButtonShowMode
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public Shadows Property MultiLine As DevExpress.Utils.DefaultBoolean
        Public Property ShowTabHeader As DevExpress.Utils.DefaultBoolean
        Public Property PaintStyleName As String = ""
        Public Property HeaderAutoFill As DevExpress.Utils.DefaultBoolean
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles

        ''' <summary>Puts the visible pages into the tab strip, in collection order.</summary>
        Friend Sub SyncPages()
            m_syncing = True
            Try
                Dim keep As TabPage = MyBase.SelectedTab
                Dim wanted As New List(Of TabPage)
                For Each p In m_pages
                    If p.PageVisible Then wanted.Add(p)
                Next
                Dim same As Boolean = (wanted.Count = MyBase.TabPages.Count)
                If same Then
                    For i As Integer = 0 To wanted.Count - 1
                        If MyBase.TabPages(i) IsNot wanted(i) Then
                            same = False
                            Exit For
                        End If
                    Next
                End If
                If Not same Then
                    MyBase.TabPages.Clear()
                    For Each p In wanted
                        MyBase.TabPages.Add(p)
                    Next
                    If keep IsNot Nothing AndAlso wanted.Contains(keep) Then MyBase.SelectedTab = keep
                End If
            Finally
                m_syncing = False
            End Try
            CheckSelection()
        End Sub

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(MyBase.SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value Is Nothing OrElse Not value.PageVisible Then Return
                If Not MyBase.TabPages.Contains(value) Then SyncPages()
                m_syncing = True
                Try
                    MyBase.SelectedTab = value
                Finally
                    m_syncing = False
                End Try
                CheckSelection()
            End Set
        End Property

        ''' <summary>Index of the selected page in TabPages (hidden pages included).</summary>
        Public Property SelectedTabPageIndex As Integer
            Get
                Dim p = SelectedTabPage
                If p Is Nothing Then Return -1
                Return m_pages.IndexOf(p)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= m_pages.Count Then Return
                SelectedTabPage = m_pages(value)
            End Set
        End Property

        Private Sub CheckSelection()
            If m_syncing OrElse m_init > 0 Then Return
            Dim cur = SelectedTabPage
            If cur Is m_last Then Return
            Dim prev = m_last
            m_last = cur
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, cur))
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            If Not m_syncing Then
                Dim ce As New TabPageChangingEventArgs(SelectedTabPage, TryCast(e.TabPage, XtraTabPage))
                RaiseEvent SelectedPageChanging(Me, ce)
                If ce.Cancel OrElse (ce.Page IsNot Nothing AndAlso Not ce.Page.PageEnabled) Then e.Cancel = True
            End If
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            CheckSelection()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_init > 0 Then m_init -= 1
            If m_init = 0 Then m_last = SelectedTabPage
        End Sub
    End Class
End Namespace
