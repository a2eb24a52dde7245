' Stand-in for DevExpress WinForms (XtraBars.Ribbon), written from the callers in this program.
' The ribbon is drawn plainly: one strip with the application menu, the quick-access items, a button
' per visible page and the page-header items; under it the visible groups of the selected page, each a
' captioned box of clickable item buttons. Page/group Visible and item Visibility are honoured.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Ribbon.Gallery
    Public Enum CheckDrawMode
        [Default]
        OnlyImage
        ImageAndText
    End Enum

    Public Enum ItemCheckMode
        None
        SingleCheck
        SingleRadio
        Multiple
    End Enum
End Namespace

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonMdiMergeStyle
        [Default]
        Always
        Never
        OnlyWhenMaximized
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum

    Public Class RibbonBarManager
        Public Property UseF10KeyForMenu As Boolean = True
        Public Property UseAltKeyForMenu As Boolean = True
        Public Property ShowScreenTipsInToolbars As Boolean = True
        Public Property AllowShowToolbarsPopup As Boolean = True
    End Class

    Public Class RibbonQuickAccessToolbar
        Friend Sub New(ByVal owner As RibbonControl)
            AddHandler ItemLinks.Changed, Sub(s, e) owner.RequestRebuild()
        End Sub
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        ''' <summary>
        ''' Only stored in this stub, which draws no customize button. DevExpress shows that button
        ''' in the quick-access toolbar when this is True.
        ''' </summary>
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    Public Class RibbonPageGroupItemLinkCollection
        Inherits BarItemLinkCollection
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Private m_text As String = ""
        Private m_visible As Boolean = True
        Private ReadOnly m_links As New RibbonPageGroupItemLinkCollection()

        Public Sub New()
            AddHandler m_links.Changed, Sub(s, e) Changed()
        End Sub
        Public Sub New(ByVal text As String)
            Me.New()
            m_text = text
        End Sub

        Friend Property Page As RibbonPage
        Public Property Name As String = ""
        Public Property KeyTip As String = ""
        ''' <summary>
        ''' Only stored here, so group boxes built by Rebuild never get a caption button. DevExpress
        ''' draws one in the group caption when this is True.
        ''' </summary>
        Public Property ShowCaptionButton As Boolean = True
        Public Property AllowMinimize As Boolean = True
        Public Property AllowTextClipping As Boolean = True
        Public Property Glyph As Image
        Public Property ImageIndex As Integer = -1
        Public Property Tag As Object
        Public Property MergeOrder As Integer
        Public ReadOnly Property ItemLinks As RibbonPageGroupItemLinkCollection
            Get
                Return m_links
            End Get
        End Property
        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(value As String)
                m_text = If(value, "")
                Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                Changed()
            End Set
        End Property
        Private Sub Changed()
            Page?.Changed()
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)
        Private ReadOnly m_page As RibbonPage
        Friend Sub New(ByVal page As RibbonPage)
            m_page = page
        End Sub
        Public Sub AddRange(ByVal groups() As RibbonPageGroup)
            For Each g In groups
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            item.Page = m_page
            MyBase.InsertItem(index, item)
            m_page.Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            m_page.Changed()
        End Sub
        Public Overloads ReadOnly Property Item(ByVal text As String) As RibbonPageGroup
            Get
                For Each g In Me
                    If g.Text = text OrElse g.Name = text Then Return g
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class RibbonPage
        Inherits Component
        Private m_text As String = ""
        Private m_visible As Boolean = True
        Private ReadOnly m_groups As RibbonPageGroupCollection

        Public Sub New()
            m_groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public Sub New(ByVal text As String)
            Me.New()
            m_text = text
        End Sub

        Friend Property Ribbon As RibbonControl
        Public Property Name As String = ""
        Public Property KeyTip As String = ""
        Public Property Image As Image
        Public Property ImageIndex As Integer = -1
        Public Property Tag As Object
        Public Property MergeOrder As Integer
        Public ReadOnly Property Groups As RibbonPageGroupCollection
            Get
                Return m_groups
            End Get
        End Property
        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(value As String)
                m_text = If(value, "")
                Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                Changed()
            End Set
        End Property
        Friend Sub Changed()
            Ribbon?.RequestRebuild()
        End Sub
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)
        Private ReadOnly m_ribbon As RibbonControl
        Friend Sub New(ByVal ribbon As RibbonControl)
            m_ribbon = ribbon
        End Sub
        Public Sub AddRange(ByVal pages() As RibbonPage)
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            item.Ribbon = m_ribbon
            MyBase.InsertItem(index, item)
            m_ribbon.RequestRebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            m_ribbon.RequestRebuild()
        End Sub
        Public Overloads ReadOnly Property Item(ByVal text As String) As RibbonPage
            Get
                For Each p In Me
                    If p.Text = text OrElse p.Name = text Then Return p
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class RibbonPageCategory
        Inherits Component
        Public Property Text As String = ""
        Public Property Color As Color
        Public Property Visible As Boolean = True
        ''' <summary>
        ''' These pages are never drawn, because Rebuild walks only the ribbon's Pages collection.
        ''' In DevExpress, the pages of a visible category appear as tabs under a coloured category
        ''' header.
        ''' </summary>
        Public ReadOnly Property Pages As New List(Of RibbonPage)
    End Class

    Public Class ApplicationMenu
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly m_links As New BarItemLinkCollection()
        Private ReadOnly m_persist As LinksInfo

        Public Sub New()
            m_persist = New LinksInfo(m_links)
        End Sub
        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return m_links
            End Get
        End Property
        Public ReadOnly Property LinksPersistInfo As LinksInfo
            Get
                Return m_persist
            End Get
        End Property
        Public Property Name As String = ""
        Public Property Ribbon As RibbonControl
        Public Property Manager As BarManager
        Public Property BottomPaneControlContainer As Control
        Public Property RightPaneControlContainer As Control
        Public Property RightPaneWidth As Integer
        Public Property ShowRightPane As Boolean
        Public Property MenuCaption As String = ""
        Public Property ShowCaption As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PopupControlContainer
        Inherits Panel
        Public Property Ribbon As RibbonControl
        Public Property Manager As BarManager
    End Class

    ' ---- gallery ----
    Public Class GalleryItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal image As Image, ByVal caption As String, ByVal description As String)
            Me.Image = image
            Me.Caption = caption
            Me.Description = description
        End Sub
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property Image As Image
        Public Property HoverImage As Image
        Public Property Hint As String = ""
        Public Property Tag As Object
        Public Property Checked As Boolean
        Public Property Visible As Boolean = True
        Public Property ImageIndex As Integer = -1
        Public Function Clone() As GalleryItem
            Return DirectCast(MemberwiseClone(), GalleryItem)
        End Function
    End Class

    Public Class GalleryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GalleryItem)
        Public Shadows Function Add(ByVal item As GalleryItem) As Integer
            MyBase.Add(item)
            Return Count - 1
        End Function
        Public Sub AddRange(ByVal items() As GalleryItem)
            For Each it In items
                MyBase.Add(it)
            Next
        End Sub
    End Class

    Public Class GalleryItemGroup
        Public Sub New()
        End Sub
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public ReadOnly Property Items As New GalleryItemCollection()
    End Class

    Public Class GalleryItemGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of GalleryItemGroup)
        Public Sub AddRange(ByVal groups() As GalleryItemGroup)
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class GalleryAppearances
        Public ReadOnly Property ItemCaption As New AppearanceObject()
        Public ReadOnly Property ItemCaptionHovered As New AppearanceObject()
        Public ReadOnly Property ItemCaptionPressed As New AppearanceObject()
        Public ReadOnly Property ItemDescription As New AppearanceObject()
        Public ReadOnly Property GroupCaption As New AppearanceObject()
        Public ReadOnly Property Background As New AppearanceObject()
    End Class

    Public Class BaseGallery
        Public ReadOnly Property Groups As New GalleryItemGroupCollection()
        Public ReadOnly Property Appearance As New GalleryAppearances()
        Public Property AllowFilter As Boolean = True
        Public Property ShowItemText As Boolean
        Public Property ShowGroupCaption As Boolean = True
        Public Property AllowHoverImages As Boolean
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ImageSize As Size
        Public Property HoverImageSize As Size
        Public Property FixedHoverImageSize As Boolean = True
        Public Property CheckDrawMode As DevExpress.XtraBars.Ribbon.Gallery.CheckDrawMode
        Public Property ItemCheckMode As DevExpress.XtraBars.Ribbon.Gallery.ItemCheckMode
        Public Property ItemImageLocation As Locations
        Public Property Images As Object
        Public Property HoverImages As Object

        ''' <summary>Copies the groups and items (as new objects) and the display settings of another gallery.</summary>
        Public Sub CreateFrom(ByVal gallery As BaseGallery)
            If gallery Is Nothing Then Return
            Groups.Clear()
            For Each g In gallery.Groups
                Dim ng As New GalleryItemGroup() With {.Caption = g.Caption, .Visible = g.Visible, .Tag = g.Tag}
                For Each it In g.Items
                    ng.Items.Add(it.Clone())
                Next
                Groups.Add(ng)
            Next
            ShowItemText = gallery.ShowItemText
            ShowGroupCaption = gallery.ShowGroupCaption
            ColumnCount = gallery.ColumnCount
            ImageSize = gallery.ImageSize
        End Sub

        Public Function GetCheckedItems() As List(Of GalleryItem)
            Dim list As New List(Of GalleryItem)
            For Each g In Groups
                For Each it In g.Items
                    If it.Checked Then list.Add(it)
                Next
            Next
            Return list
        End Function
    End Class

    Public Class InRibbonGallery
        Inherits BaseGallery
    End Class

    Public Class InDropDownGallery
        Inherits BaseGallery
    End Class

    Public Class GalleryItemClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal gallery As BaseGallery, ByVal item As GalleryItem)
            Me.Gallery = gallery
            Me.Item = item
        End Sub
        Public ReadOnly Property Gallery As BaseGallery
        Public ReadOnly Property Item As GalleryItem
    End Class
    Public Delegate Sub GalleryItemClickEventHandler(ByVal sender As Object, ByVal e As GalleryItemClickEventArgs)

    Public Class InplaceGalleryEventArgs
        Inherits EventArgs
        Public Sub New(ByVal popupGallery As InDropDownGallery, ByVal item As RibbonGalleryBarItem)
            Me.PopupGallery = popupGallery
            Me.Item = item
        End Sub
        Public ReadOnly Property PopupGallery As InDropDownGallery
        Public ReadOnly Property Item As RibbonGalleryBarItem
    End Class
    Public Delegate Sub InplaceGalleryEventHandler(ByVal sender As Object, ByVal e As InplaceGalleryEventArgs)

    ' ---- ribbon control ----
    ''' <summary>
    ''' Ribbon drawn with plain ToolStrips: a top strip (application menu, quick-access items, page buttons,
    ''' page-header items) and a row of captioned group boxes for the selected page.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly m_pages As RibbonPageCollection
        Private ReadOnly m_items As New BarItems()
        Private ReadOnly m_header As New BarItemLinkCollection()
        Private ReadOnly m_toolbar As RibbonQuickAccessToolbar
        Private ReadOnly m_manager As New RibbonBarManager()
        Private m_selected As RibbonPage
        Private m_statusBar As RibbonStatusBar
        Private m_appMenu As Object
        Private m_init As Integer
        Private m_posted As Boolean
        Private ReadOnly m_top As ToolStrip
        Private ReadOnly m_groupsPanel As FlowLayoutPanel

        Public Event ItemClick As ItemClickEventHandler
        Public Event SelectedPageChanged As EventHandler
        Public Event ApplicationButtonClick As EventHandler

        Public Sub New()
            m_pages = New RibbonPageCollection(Me)
            m_toolbar = New RibbonQuickAccessToolbar(Me)
            AddHandler m_header.Changed, Sub(s, e) RequestRebuild()
            Dock = DockStyle.Top
            Height = 128
            m_groupsPanel = New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True, .Padding = New Padding(2)}
            m_top = New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .ImageScalingSize = New Size(16, 16)}
            Controls.Add(m_groupsPanel)
            Controls.Add(m_top)
        End Sub

        Public ReadOnly Property Pages As RibbonPageCollection
            Get
                Return m_pages
            End Get
        End Property
        Public ReadOnly Property Items As BarItems
            Get
                Return m_items
            End Get
        End Property
        Public ReadOnly Property PageHeaderItemLinks As BarItemLinkCollection
            Get
                Return m_header
            End Get
        End Property
        Public ReadOnly Property Toolbar As RibbonQuickAccessToolbar
            Get
                Return m_toolbar
            End Get
        End Property
        Public ReadOnly Property Manager As RibbonBarManager
            Get
                Return m_manager
            End Get
        End Property
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property Categories As New List(Of RibbonPageCategory)
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property MaxItemId As Integer
        Public Property ApplicationButtonKeyTip As String = ""
        Public Property ApplicationButtonText As String = ""
        Public Property ApplicationCaption As String = ""
        Public Property ApplicationDocumentCaption As String = ""
        Public Property ApplicationIcon As Image
        ''' <summary>
        ''' This property and the next two are only stored, and Rebuild ignores them. Here page
        ''' headers always show and the look never changes with the style, unlike DevExpress, where
        ''' these settings change merging, painting and header visibility.
        ''' </summary>
        Public Property MdiMergeStyle As RibbonMdiMergeStyle
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property ShowExpandCollapseButton As DefaultBoolean
        ''' <summary>
        ''' Not read by this stub. Rebuild adds the application button whenever an ApplicationMenu
        ''' or ApplicationIcon is set, even when this is False. DevExpress hides the button in that
        ''' case.
        ''' </summary>
        Public Property ShowApplicationButton As DefaultBoolean
        Public Property ShowCategoryInCaption As Boolean = True
        Public Property AllowMinimizeRibbon As Boolean = True
        ''' <summary>
        ''' Only stored here, so the groups of the selected page stay drawn. In DevExpress, a
        ''' minimized ribbon shows only the page headers until a page is clicked.
        ''' </summary>
        Public Property Minimized As Boolean
        Public Property ToolbarLocation As Integer
        Public Property ExpandCollapseItem As BarItem
        Public Property Controller As BarAndDockingController
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)

        Public Property ApplicationButtonDropDownControl As Object
            Get
                Return m_appMenu
            End Get
            Set(value As Object)
                m_appMenu = value
                RequestRebuild()
            End Set
        End Property

        Public Property StatusBar As RibbonStatusBar
            Get
                Return m_statusBar
            End Get
            Set(value As RibbonStatusBar)
                m_statusBar = value
                If value IsNot Nothing AndAlso value.Ribbon Is Nothing Then value.Ribbon = Me
            End Set
        End Property

        Public Property SelectedPage As RibbonPage
            Get
                Return m_selected
            End Get
            Set(value As RibbonPage)
                If m_selected Is value Then Return
                m_selected = value
                RequestRebuild()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Sub RaiseItemClick(ByVal e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Friend Sub RequestRebuild()
            If m_init > 0 Then Return
            If IsHandleCreated Then
                If m_posted Then Return
                m_posted = True
                BeginInvoke(New MethodInvoker(AddressOf Rebuild))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Rebuild()
        End Sub

        Private Function VisiblePages() As List(Of RibbonPage)
            Return m_pages.Where(Function(p) p.Visible).ToList()
        End Function

        ''' <summary>Recreates the strips from the current pages, groups and links.</summary>
        Public Sub Rebuild()
            m_posted = False
            m_top.SuspendLayout()
            m_groupsPanel.SuspendLayout()
            For Each it As ToolStripItem In m_top.Items.Cast(Of ToolStripItem)().ToArray()
                m_top.Items.Remove(it)
                it.Dispose()
            Next
            For Each c As Control In m_groupsPanel.Controls.Cast(Of Control)().ToArray()
                m_groupsPanel.Controls.Remove(c)
                c.Dispose()
            Next

            Dim menu = TryCast(m_appMenu, ApplicationMenu)
            If menu IsNot Nothing OrElse ApplicationIcon IsNot Nothing Then
                Dim appBtn As New ToolStripDropDownButton(If(ApplicationButtonText <> "", ApplicationButtonText, "Menu"))
                If ApplicationIcon IsNot Nothing Then
                    appBtn.Image = New Bitmap(ApplicationIcon, 16, 16)
                    appBtn.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                End If
                appBtn.DropDownItems.Add(New ToolStripMenuItem("..."))
                AddHandler appBtn.DropDownOpening, Sub(s, e)
                                                       RaiseEvent ApplicationButtonClick(Me, EventArgs.Empty)
                                                       If menu IsNot Nothing Then BarSubItem.FillMenu(appBtn.DropDownItems, menu.ItemLinks) Else appBtn.DropDownItems.Clear()
                                                   End Sub
                m_top.Items.Add(appBtn)
            End If
            If m_toolbar.ItemLinks.Count > 0 Then
                BarManager.FillStrip(m_top, m_toolbar.ItemLinks, False)
                m_top.Items.Add(New ToolStripSeparator())
            End If

            Dim pages = VisiblePages()
            If m_selected Is Nothing OrElse Not pages.Contains(m_selected) Then m_selected = pages.FirstOrDefault()
            For Each p In pages
                Dim pb As New ToolStripButton(If(p.Text <> "", p.Text, p.Name)) With {.Checked = (p Is m_selected), .Tag = p}
                If p Is m_selected Then pb.Font = New Font(m_top.Font, FontStyle.Bold)
                Dim captured = p
                AddHandler pb.Click, Sub(s, e) SelectedPage = captured
                m_top.Items.Add(pb)
            Next
            Dim headerStart As Integer = m_top.Items.Count
            BarManager.FillStrip(m_top, m_header, False)
            For i As Integer = headerStart To m_top.Items.Count - 1
                m_top.Items(i).Alignment = ToolStripItemAlignment.Right
            Next

            If m_selected IsNot Nothing Then
                For Each g In m_selected.Groups
                    If Not g.Visible Then Continue For
                    Dim box As New Panel() With {.Height = GroupHeight, .Margin = New Padding(1, 0, 1, 0), .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
                    Dim strip As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .AutoSize = False, .Height = GroupHeight - 20, .CanOverflow = False, .ImageScalingSize = New Size(32, 32), .LayoutStyle = ToolStripLayoutStyle.Flow}
                    BarManager.FillStrip(strip, g.ItemLinks, True)
                    Dim cap As New Label() With {.Text = g.Text, .Dock = DockStyle.Bottom, .Height = 16, .TextAlign = ContentAlignment.MiddleCenter, .ForeColor = SystemColors.GrayText, .AutoEllipsis = True}
                    box.Controls.Add(strip)
                    box.Controls.Add(cap)
                    Dim itemsW As Integer = 8
                    For Each it As ToolStripItem In strip.Items
                        If it.Available OrElse it.Visible Then itemsW += it.GetPreferredSize(Size.Empty).Width + it.Margin.Horizontal
                    Next
                    box.Width = Math.Max(Math.Max(60, TextRenderer.MeasureText(g.Text, cap.Font).Width + 12), itemsW + 8)
                    m_groupsPanel.Controls.Add(box)
                Next
            End If
            m_top.ResumeLayout()
            m_groupsPanel.ResumeLayout()
            UpdateHeight()
        End Sub

        ''' <summary>Room for the top strip and the groups (plus a scroll bar when they are wider than the ribbon).</summary>
        Private Sub UpdateHeight()
            Dim total As Integer = 0
            For Each c As Control In m_groupsPanel.Controls
                total += c.Width + c.Margin.Horizontal
            Next
            Dim h As Integer = m_top.PreferredSize.Height + GroupHeight + 8
            If total + m_groupsPanel.Padding.Horizontal > ClientSize.Width Then h += SystemInformation.HorizontalScrollBarHeight
            If Height <> h Then Height = h
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If m_groupsPanel IsNot Nothing Then UpdateHeight()
        End Sub

        Private Const GroupHeight As Integer = 88

        ''' <summary>The visible page buttons and group items, for finding them on screen.</summary>
        Public ReadOnly Property TopStrip As ToolStrip
            Get
                Return m_top
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_init > 0 Then m_init -= 1
            RequestRebuild()
        End Sub
        Public Sub ForceInitialize()
            Rebuild()
        End Sub
    End Class

    ''' <summary>Status bar of a ribbon form: a StatusStrip with the item links.</summary>
    Public Class RibbonStatusBar
        Inherits Control
        Private ReadOnly m_links As New BarItemLinkCollection()
        Private ReadOnly m_strip As New StatusStrip() With {.SizingGrip = False, .Dock = DockStyle.Fill}
        Private m_posted As Boolean

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 26
            Controls.Add(m_strip)
            AddHandler m_links.Changed, Sub(s, e) RequestRebuild()
        End Sub
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return m_links
            End Get
        End Property
        Public Property Ribbon As RibbonControl

        Private Sub RequestRebuild()
            If IsHandleCreated AndAlso Not m_posted Then
                m_posted = True
                BeginInvoke(New MethodInvoker(AddressOf Rebuild))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Rebuild()
        End Sub

        Public Sub Rebuild()
            m_posted = False
            For Each it As ToolStripItem In m_strip.Items.Cast(Of ToolStripItem)().ToArray()
                m_strip.Items.Remove(it)
                it.Dispose()
            Next
            BarManager.FillStrip(m_strip, m_links, False)
            BarManager.PushRightItems(m_strip)
            Height = 26
        End Sub
    End Class

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Private m_ribbon As RibbonControl
        Public Property Ribbon As RibbonControl
            Get
                Return m_ribbon
            End Get
            Set(value As RibbonControl)
                ' The setter only keeps the reference. It does not merge the ribbon into the
                ' form's title bar as a DevExpress RibbonForm does, so the ribbon stays a plain
                ' control docked to the top.
                m_ribbon = value
            End Set
        End Property
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DefaultBoolean
        Public Property RibbonVisibility As Integer
    End Class
End Namespace
