' Stand-in for DevExpress WinForms (XtraBars: bar manager, bars, bar items), written from the callers in
' this program. Bars are shown as plain ToolStrips inside the form's bar dock controls; every link of a
' bar item is a ToolStrip item that follows the item's Caption, Glyph, Visibility, Enabled and Down,
' and a click on it raises the item's ItemClick.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarStaticItemSize
        None
        Content
        Spring
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        BeginGroup = 2
        Width = 4
        PaintStyle = 8
        Glyph = 16
        KeyTip = 32
        Visible = 64
        ImageIndex = 128
    End Enum

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Class BarShortcut
        Public Sub New()
        End Sub
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
        Public Sub New(ByVal key1 As Keys, ByVal key2 As Keys)
            Key = key1
            SecondKey = key2
        End Sub
        Public Property Key As Keys
        Public Property SecondKey As Keys
        Public ReadOnly Property IsExist As Boolean
            Get
                Return Key <> Keys.None
            End Get
        End Property
        Public Shared ReadOnly Property Empty As BarShortcut
            Get
                Return New BarShortcut()
            End Get
        End Property
        Public Overrides Function ToString() As String
            Return If(Key = Keys.None, "", New KeysConverter().ConvertToString(Key))
        End Function
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal item As BarItem, ByVal link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class
    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    ''' <summary>Marks a ToolStrip item created for a bar item link.</summary>
    Friend Class LinkTag
        Public Sub New(ByVal item As BarItem, ByVal link As BarItemLink, ByVal large As Boolean, ByVal inMenu As Boolean)
            Me.Item = item
            Me.Link = link
            Me.Large = large
            Me.InMenu = inMenu
        End Sub
        Public ReadOnly Item As BarItem
        Public ReadOnly Link As BarItemLink
        ''' <summary>The separator put before this link (BeginGroup); shown only with the item.</summary>
        Public Separator As ToolStripSeparator
        Public ReadOnly Large As Boolean
        Public ReadOnly InMenu As Boolean
    End Class

    ''' <summary>Base of every bar/ribbon item; its links on screen are kept in step with its properties.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class BarItem
        Inherits Component

        Private m_caption As String = ""
        Private m_glyph As Image
        Private m_largeGlyph As Image
        Private m_visibility As BarItemVisibility = BarItemVisibility.Always
        Private m_enabled As Boolean = True
        Private m_hint As String = ""
        Private m_alignment As BarItemLinkAlignment
        Private m_paint As BarItemPaintStyle
        Private m_superTip As SuperToolTip
        Friend ReadOnly UIItems As New List(Of ToolStripItem)

        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler
        Public Event ItemDoubleClick As ItemClickEventHandler

        Public Sub New()
        End Sub

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Description As String = ""
        Public Property LargeWidth As Integer
        Public Property Width As Integer
        ''' <summary>
        ''' ImageIndex, LargeImageIndex, ImageIndexDisabled, GlyphDisabled and LargeGlyphDisabled
        ''' are only stored here. ApplyUI takes its picture from Glyph and LargeGlyph alone, so an
        ''' item whose image comes by index from the manager's Images shows none in this stub. It
        ''' also keeps its normal glyph when disabled. DevExpress, by contrast, draws the indexed
        ''' image and the disabled glyph.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property ImageIndexDisabled As Integer = -1
        Public Property GlyphDisabled As Image
        Public Property LargeGlyphDisabled As Image
        Public Property RibbonStyle As RibbonItemStyles
        Public Property CategoryGuid As Guid
        Public Property Category As Object
        Public Property Border As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property ItemShortcut As BarShortcut = New BarShortcut()
        Public Property ShortcutKeyDisplayString As String = ""
        Public Property AllowRightClickInMenu As Boolean = True
        Public Property CausesValidation As Boolean
        Public Property KeyTip As String = ""
        Public Property MergeType As Integer
        Public Property MergeOrder As Integer
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public Property Manager As BarManager

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = If(value, "")
                UpdateUI()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return m_glyph
            End Get
            Set(value As Image)
                m_glyph = value
                UpdateUI()
            End Set
        End Property

        Public Property LargeGlyph As Image
            Get
                Return m_largeGlyph
            End Get
            Set(value As Image)
                m_largeGlyph = value
                UpdateUI()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return m_visibility
            End Get
            Set(value As BarItemVisibility)
                m_visibility = value
                UpdateUI()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(value As Boolean)
                m_enabled = value
                UpdateUI()
            End Set
        End Property

        Public Property Hint As String
            Get
                Return m_hint
            End Get
            Set(value As String)
                m_hint = If(value, "")
                UpdateUI()
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return m_superTip
            End Get
            Set(value As SuperToolTip)
                m_superTip = value
                UpdateUI()
            End Set
        End Property

        Public Property Alignment As BarItemLinkAlignment
            Get
                Return m_alignment
            End Get
            Set(value As BarItemLinkAlignment)
                m_alignment = value
                UpdateUI()
            End Set
        End Property

        Public Property PaintStyle As BarItemPaintStyle
            Get
                Return m_paint
            End Get
            Set(value As BarItemPaintStyle)
                m_paint = value
                UpdateUI()
            End Set
        End Property

        ''' <summary>True when the item is shown (Visibility Always or OnlyInRuntime).</summary>
        Public ReadOnly Property IsVisible As Boolean
            Get
                Return m_visibility = BarItemVisibility.Always OrElse m_visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>Raises ItemClick as a click on the item does.</summary>
        Public Overridable Sub PerformClick()
            OnClick(Nothing)
        End Sub

        Protected Friend Overridable Sub OnClick(ByVal link As BarItemLink)
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemPress(Me, e)
            RaiseEvent ItemClick(Me, e)
            Manager?.RaiseItemClick(e)
        End Sub

        ' ---- on-screen links ----
        ''' <summary>Makes the ToolStrip item for one link (large = ribbon size, inMenu = drop-down menu).</summary>
        Friend Overridable Function CreateUI(ByVal link As BarItemLink, ByVal large As Boolean, ByVal inMenu As Boolean) As ToolStripItem
            Dim tsi As ToolStripItem
            If inMenu Then
                tsi = New ToolStripMenuItem()
            Else
                tsi = New ToolStripButton()
            End If
            Return Register(tsi, link, large, inMenu)
        End Function

        Friend Function Register(ByVal tsi As ToolStripItem, ByVal link As BarItemLink, ByVal large As Boolean, ByVal inMenu As Boolean) As ToolStripItem
            tsi.Tag = New LinkTag(Me, link, large, inMenu)
            AddHandler tsi.Click, AddressOf UI_Click
            AddHandler tsi.Disposed, Sub(s, e) UIItems.Remove(DirectCast(s, ToolStripItem))
            UIItems.Add(tsi)
            ApplyUI(tsi)
            Return tsi
        End Function

        Private Sub UI_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim tag = TryCast(DirectCast(sender, ToolStripItem).Tag, LinkTag)
            If Not m_enabled Then Return
            OnClick(If(tag IsNot Nothing, tag.Link, Nothing))
        End Sub

        Protected Sub UpdateUI()
            For Each tsi In UIItems.ToArray()
                ApplyUI(tsi)
            Next
        End Sub

        Friend Overridable Sub ApplyUI(ByVal tsi As ToolStripItem)
            Dim tag = TryCast(tsi.Tag, LinkTag)
            Dim large As Boolean = tag IsNot Nothing AndAlso tag.Large
            Dim inMenu As Boolean = tag IsNot Nothing AndAlso tag.InMenu
            Dim linkVisible As Boolean = tag Is Nothing OrElse tag.Link Is Nothing OrElse tag.Link.Visible
            tsi.Visible = IsVisible AndAlso linkVisible
            If tag IsNot Nothing AndAlso tag.Separator IsNot Nothing Then tag.Separator.Visible = tsi.Visible
            tsi.Enabled = m_enabled
            Dim caption As String = If(tag IsNot Nothing AndAlso tag.Link IsNot Nothing AndAlso tag.Link.Caption <> "", tag.Link.Caption, m_caption)
            tsi.Text = caption
            Dim img As Image = If(large AndAlso m_largeGlyph IsNot Nothing, m_largeGlyph, If(m_glyph, m_largeGlyph))
            If img IsNot Nothing AndAlso Not large AndAlso Not inMenu AndAlso (img.Width > 24 OrElse img.Height > 24) Then img = New Bitmap(img, 16, 16)
            tsi.Image = img
            tsi.ImageScaling = ToolStripItemImageScaling.None
            Dim ps As BarItemPaintStyle = If(tag IsNot Nothing AndAlso tag.Link IsNot Nothing AndAlso tag.Link.PaintStyle <> BarItemPaintStyle.Standard, tag.Link.PaintStyle, m_paint)
            If inMenu Then
                tsi.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            ElseIf large Then
                tsi.DisplayStyle = If(img Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.ImageAndText)
                tsi.TextImageRelation = If(m_largeGlyph IsNot Nothing, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
                If m_largeGlyph IsNot Nothing AndAlso TypeOf tsi Is ToolStripDropDownButton Then DirectCast(tsi, ToolStripDropDownButton).ShowDropDownArrow = False
                If m_largeGlyph Is Nothing Then tsi.AutoSize = True
            ElseIf img Is Nothing OrElse ps = BarItemPaintStyle.Caption Then
                tsi.DisplayStyle = ToolStripItemDisplayStyle.Text
            ElseIf ps = BarItemPaintStyle.CaptionGlyph OrElse caption = "" Then
                tsi.DisplayStyle = If(caption = "", ToolStripItemDisplayStyle.Image, ToolStripItemDisplayStyle.ImageAndText)
            Else
                tsi.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            End If
            Dim tip As String = m_hint
            If tip = "" AndAlso m_superTip IsNot Nothing Then tip = m_superTip.ToString()
            tsi.ToolTipText = If(tip <> "", tip, caption)
            tsi.Alignment = If(m_alignment = BarItemLinkAlignment.Right, ToolStripItemAlignment.Right, ToolStripItemAlignment.Left)
            If TypeOf tsi Is ToolStripMenuItem AndAlso ItemShortcut IsNot Nothing AndAlso ItemShortcut.IsExist Then
                DirectCast(tsi, ToolStripMenuItem).ShortcutKeyDisplayString = ItemShortcut.ToString()
            End If
        End Sub

        Public ReadOnly Property Links As IList(Of ToolStripItem)
            Get
                Return UIItems.AsReadOnly()
            End Get
        End Property
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Private m_down As Boolean
        Private m_style As BarButtonStyle

        Public Event DownChanged As ItemClickEventHandler

        Public Sub New()
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal caption As String)
            Me.Manager = manager
            Me.Caption = caption
            manager?.Items.Add(Me)
        End Sub

        Public Property ButtonStyle As BarButtonStyle
            Get
                Return m_style
            End Get
            Set(value As BarButtonStyle)
                m_style = value
                UpdateUI()
            End Set
        End Property

        Public Property Down As Boolean
            Get
                Return m_down
            End Get
            Set(value As Boolean)
                If m_down = value Then Return
                m_down = value
                UpdateUI()
                RaiseEvent DownChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        ''' <summary>
        ''' GroupIndex and AllowAllUp are only stored in this stub. A Check button toggles on its
        ''' own and never releases other buttons with the same GroupIndex. In DevExpress, by
        ''' contrast, check buttons sharing a nonzero GroupIndex act as one group in which only one
        ''' is down at a time.
        ''' </summary>
        Public Property GroupIndex As Integer
        Public Property AllowAllUp As Boolean
        Public Property ActAsDropDown As Boolean
        Public Property DropDownControl As Object
        Public Property DropDownEnabled As Boolean = True
        Public Property RememberLastCommand As Boolean

        Protected Friend Overrides Sub OnClick(ByVal link As BarItemLink)
            If m_style = BarButtonStyle.Check OrElse m_style = BarButtonStyle.CheckDropDown Then Down = Not m_down
            MyBase.OnClick(link)
        End Sub

        Friend Overrides Sub ApplyUI(ByVal tsi As ToolStripItem)
            MyBase.ApplyUI(tsi)
            If TypeOf tsi Is ToolStripButton Then DirectCast(tsi, ToolStripButton).Checked = m_down
            If TypeOf tsi Is ToolStripMenuItem Then DirectCast(tsi, ToolStripMenuItem).Checked = m_down
        End Sub
    End Class

    Public Class BarLargeButtonItem
        Inherits BarButtonItem
        Public Property CaptionAlignment As Integer
        Public Property MinSize As Size
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private m_checked As Boolean

        Public Event CheckedChanged As ItemClickEventHandler

        Public Property Checked As Boolean
            Get
                Return m_checked
            End Get
            Set(value As Boolean)
                If m_checked = value Then Return
                m_checked = value
                UpdateUI()
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property

        ''' <summary>
        ''' GroupIndex is only stored here, so checking one item never unchecks the others of its
        ''' group. DevExpress, by contrast, keeps one checked item per nonzero GroupIndex.
        ''' </summary>
        Public Property GroupIndex As Integer
        Public Property CheckBoxVisibility As Integer

        Protected Friend Overrides Sub OnClick(ByVal link As BarItemLink)
            Checked = Not m_checked
            MyBase.OnClick(link)
        End Sub

        Friend Overrides Sub ApplyUI(ByVal tsi As ToolStripItem)
            MyBase.ApplyUI(tsi)
            If TypeOf tsi Is ToolStripButton Then DirectCast(tsi, ToolStripButton).Checked = m_checked
            If TypeOf tsi Is ToolStripMenuItem Then DirectCast(tsi, ToolStripMenuItem).Checked = m_checked
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment = StringAlignment.Center
        Public Property AutoSize As BarStaticItemSize = BarStaticItemSize.Content
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer
        Public Property ShowImageInToolbar As Boolean = True

        Friend Overrides Function CreateUI(ByVal link As BarItemLink, ByVal large As Boolean, ByVal inMenu As Boolean) As ToolStripItem
            Dim lbl As ToolStripItem = If(inMenu, DirectCast(New ToolStripLabel(), ToolStripItem), New ToolStripStatusLabel())
            Return Register(lbl, link, False, inMenu)
        End Function

        Friend Overrides Sub ApplyUI(ByVal tsi As ToolStripItem)
            MyBase.ApplyUI(tsi)
            Dim sl = TryCast(tsi, ToolStripStatusLabel)
            If sl IsNot Nothing Then
                sl.Spring = (AutoSize = BarStaticItemSize.Spring)
                sl.TextAlign = If(TextAlignment = StringAlignment.Far, ContentAlignment.MiddleRight, If(TextAlignment = StringAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
            End If
        End Sub
    End Class

    Public Class BarHeaderItem
        Inherits BarStaticItem
    End Class

    Public Class BarEditItem
        Inherits BarItem
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        ''' <summary>
        ''' EditValue is a plain property in this stub: setting it never raises EditValueChanged.
        ''' Because CreateUI makes only a label, no editor from Edit is shown. In DevExpress the
        ''' item hosts that editor and raises EditValueChanged when the value changes.
        ''' </summary>
        Public Property EditValue As Object
        Public Property EditHeight As Integer
        Public Event EditValueChanged As EventHandler
        Friend Overrides Function CreateUI(ByVal link As BarItemLink, ByVal large As Boolean, ByVal inMenu As Boolean) As ToolStripItem
            Return Register(New ToolStripLabel(), link, False, inMenu)
        End Function
    End Class

    ''' <summary>An item holding other links (sub menu, button group).</summary>
    Public Class BarLinkContainerItem
        Inherits BarItem
        Private ReadOnly m_links As BarItemLinkCollection
        Private ReadOnly m_persist As LinksInfo

        Public Sub New()
            m_links = New BarItemLinkCollection()
            m_persist = New LinksInfo(m_links)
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
        Public Property MenuCaption As String = ""
        Public Property ShowMenuCaption As Boolean

        Public Sub AddItem(ByVal item As BarItem)
            m_links.Add(item)
        End Sub
        Public Sub AddItems(ByVal items() As BarItem)
            For Each it In items
                m_links.Add(it)
            Next
        End Sub
    End Class

    Public Class BarSubItem
        Inherits BarLinkContainerItem

        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler

        Friend Overrides Function CreateUI(ByVal link As BarItemLink, ByVal large As Boolean, ByVal inMenu As Boolean) As ToolStripItem
            Dim owner As ToolStripDropDownItem = If(inMenu, DirectCast(New ToolStripMenuItem(), ToolStripDropDownItem), New ToolStripDropDownButton())
            owner.DropDownItems.Add(New ToolStripMenuItem("..."))
            AddHandler owner.DropDownOpening, Sub(s, e)
                                                  RaiseEvent Popup(Me, EventArgs.Empty)
                                                  FillMenu(owner.DropDownItems, ItemLinks)
                                              End Sub
            AddHandler owner.DropDownClosed, Sub(s, e) RaiseEvent CloseUp(Me, EventArgs.Empty)
            Return Register(owner, link, large, inMenu)
        End Function

        ''' <summary>Puts menu items for links into a drop-down (separators before BeginGroup links).</summary>
        Friend Shared Sub FillMenu(ByVal target As ToolStripItemCollection, ByVal links As BarItemLinkCollection)
            For Each old As ToolStripItem In target.Cast(Of ToolStripItem)().ToArray()
                target.Remove(old)
                old.Dispose()
            Next
            For Each l In links
                If l.Item Is Nothing Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(l.Item.CreateUI(l, False, True))
            Next
            If target.Count = 0 Then target.Add(New ToolStripMenuItem("(vazio)") With {.Enabled = False})
        End Sub

        ' Clicking the sub item itself only opens its menu.
        Protected Friend Overrides Sub OnClick(ByVal link As BarItemLink)
            MyBase.OnClick(link)
        End Sub
    End Class

    Public Class BarButtonGroup
        Inherits BarLinkContainerItem
        Public Property ButtonGroupsLayout As Integer
    End Class

    Public Class BarListItem
        Inherits BarItem
        Public ReadOnly Property Strings As New List(Of String)
        Public Property ItemIndex As Integer = -1
    End Class

    ' ---- links ----
    Public Class BarItemLink
        Private m_visible As Boolean = True
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        ''' <summary>
        ''' Setting Caption or PaintStyle on a link after its ToolStrip item exists does not refresh
        ''' that item, because only Visible reapplies the item's UI. The new text shows after the
        ''' next Build or menu fill, or after any property setter of the item itself runs. In
        ''' DevExpress the shown link changes at once.
        ''' </summary>
        Public Property Caption As String = ""
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Width As Integer
        Public Property UserDefine As BarLinkUserDefines
        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                If Item IsNot Nothing Then
                    For Each tsi In Item.UIItems.ToArray()
                        Item.ApplyUI(tsi)
                    Next
                End If
            End Set
        End Property
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)

        Friend Event Changed As EventHandler

        Public Overloads Function Add(ByVal item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function
        Public Overloads Function Add(ByVal item As BarItem, ByVal beginGroup As Boolean) As BarItemLink
            Dim l As New BarItemLink(item) With {.BeginGroup = beginGroup}
            MyBase.Add(l)
            Return l
        End Function
        ''' <summary>
        ''' Both key tips are dropped in this stub, unlike DevExpress, which sets them on the new
        ''' link.
        ''' </summary>
        Public Overloads Function Add(ByVal item As BarItem, ByVal beginGroup As Boolean, ByVal keyTip As String, ByVal dropDownKeyTip As String) As BarItemLink
            Return Add(item, beginGroup)
        End Function
        ''' <summary>
        ''' The key tip is dropped here as well; the link gets neither the tip nor BeginGroup.
        ''' </summary>
        Public Overloads Function Add(ByVal item As BarItem, ByVal keyTip As String) As BarItemLink
            Return Add(item, False)
        End Function
        Public Sub AddRange(ByVal items() As BarItem)
            For Each it In items
                Add(it)
            Next
        End Sub
        Public Overloads Function Insert(ByVal index As Integer, ByVal item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            MyBase.Insert(index, l)
            Return l
        End Function
        Public Overloads Sub Remove(ByVal item As BarItem)
            For i As Integer = Count - 1 To 0 Step -1
                If Me(i).Item Is item Then RemoveAt(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Designer description of one link: item, begin-group flag, caption, paint style.</summary>
    Public Class LinkPersistInfo
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public Sub New(ByVal userDefines As BarLinkUserDefines, ByVal item As BarItem, ByVal ParamArray args() As Object)
            Me.Item = item
            Me.UserDefine = userDefines
            Dim bools As Integer = 0
            For Each a In args
                If TypeOf a Is String Then
                    Caption = CStr(a)
                ElseIf TypeOf a Is Boolean Then
                    If bools = 0 Then BeginGroup = CBool(a) Else Visible = CBool(a)
                    bools += 1
                ElseIf TypeOf a Is BarItemPaintStyle Then
                    PaintStyle = DirectCast(a, BarItemPaintStyle)
                ElseIf TypeOf a Is Integer AndAlso Width = 0 Then
                    Width = CInt(a)
                End If
            Next
        End Sub
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property Caption As String = ""
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Visible As Boolean = True
        Public Property Width As Integer
        Public Property UserDefine As BarLinkUserDefines
    End Class

    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)
        Private ReadOnly m_target As BarItemLinkCollection
        Public Sub New()
            Me.New(Nothing)
        End Sub
        Friend Sub New(ByVal target As BarItemLinkCollection)
            m_target = target
        End Sub
        Public Sub AddRange(ByVal infos() As LinkPersistInfo)
            For Each i In infos
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As LinkPersistInfo)
            MyBase.InsertItem(index, item)
            If m_target IsNot Nothing AndAlso item IsNot Nothing AndAlso item.Item IsNot Nothing Then
                Dim l = m_target.Add(item.Item, item.BeginGroup)
                l.Caption = item.Caption
                l.PaintStyle = item.PaintStyle
                l.Width = item.Width
                l.UserDefine = item.UserDefine
                If Not item.Visible Then l.Visible = False
            End If
        End Sub
    End Class

    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Private ReadOnly m_manager As BarManager
        Public Sub New()
        End Sub
        Friend Sub New(ByVal manager As BarManager)
            m_manager = manager
        End Sub
        Public Sub AddRange(ByVal items() As BarItem)
            For Each it In items
                Add(it)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            If m_manager IsNot Nothing AndAlso item IsNot Nothing AndAlso item.Manager Is Nothing Then item.Manager = m_manager
        End Sub
        Public Overloads ReadOnly Property Item(ByVal name As String) As BarItem
            Get
                For Each it In Me
                    If it.Name = name Then Return it
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ' ---- bars ----
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class BarOptions
        ''' <summary>
        ''' These options are only stored in this stub. DrawSizeGrip, MultiLine and UseWholeRow
        ''' change nothing, and Build always makes status strips without a sizing grip. DevExpress
        ''' applies these options to how the bar is drawn and laid out.
        ''' </summary>
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowDelete As Boolean
        Public Property AllowRename As Boolean
        Public Property AllowCollapse As Boolean
        Public Property DrawDragBorder As Boolean = True
        Public Property DrawBorder As Boolean = True
        Public Property DrawSizeGrip As Boolean
        Public Property DisableClose As Boolean
        Public Property DisableCustomization As Boolean
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property RotateWhenVertical As Boolean = True
        Public Property Hidden As Boolean
        Public Property IsMain As Boolean
        Public Property BarState As Integer
    End Class

    Public Class Bar
        Private ReadOnly m_links As New BarItemLinkCollection()
        Private ReadOnly m_persist As LinksInfo
        Private m_visible As Boolean = True

        Public Sub New()
            m_persist = New LinksInfo(m_links)
            AddHandler m_links.Changed, Sub(s, e) Manager?.RequestBuild()
        End Sub
        Public Sub New(ByVal manager As BarManager)
            Me.New()
            manager?.Bars.Add(Me)
        End Sub
        Public Sub New(ByVal manager As BarManager, ByVal name As String)
            Me.New(manager)
            BarName = name
            Text = name
        End Sub

        Public Property Manager As BarManager
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property FloatLocation As Point
        Public Property FloatSize As Size
        Public Property Offset As Integer
        Public Property StandaloneBarDockControl As Control
        Public Property CanDockStyle As Integer
        Public ReadOnly Property OptionsBar As New BarOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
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
        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(value As Boolean)
                m_visible = value
                Manager?.RequestBuild()
            End Set
        End Property

        Public ReadOnly Property IsMainMenu As Boolean
            Get
                Return Manager IsNot Nothing AndAlso Manager.MainMenu Is Me
            End Get
        End Property
        Public ReadOnly Property IsStatusBar As Boolean
            Get
                Return Manager IsNot Nothing AndAlso Manager.StatusBar Is Me
            End Get
        End Property

        Public Sub AddItem(ByVal item As BarItem)
            m_links.Add(item)
        End Sub
        Public Sub AddItems(ByVal items() As BarItem)
            For Each it In items
                m_links.Add(it)
            Next
        End Sub
        ''' <summary>
        ''' This method has an empty body here. DevExpress moves the bar to the place given by
        ''' DockRow and DockCol. In this stub those two values only set the order in which Build
        ''' adds strips to a dock control.
        ''' </summary>
        Public Sub ApplyDockRowCol()
        End Sub
    End Class

    Public Class Bars
        Inherits System.Collections.ObjectModel.Collection(Of Bar)
        Private ReadOnly m_manager As BarManager
        Friend Sub New(ByVal manager As BarManager)
            m_manager = manager
        End Sub
        Public Sub AddRange(ByVal bars() As Bar)
            For Each b In bars
                Add(b)
            Next
        End Sub
        Public Overloads ReadOnly Property Item(ByVal name As String) As Bar
            Get
                For Each b In Me
                    If b.BarName = name Then Return b
                Next
                Return Nothing
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As Bar)
            MyBase.InsertItem(index, item)
            item.Manager = m_manager
            m_manager.RequestBuild()
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Panel
        Public Sub New()
            TabStop = False
        End Sub
        Public Property Manager As BarManager
        Public Property DockStyle As BarDockStyle
    End Class

    Public Class StandaloneBarDockControl
        Inherits Panel
        Public Sub New()
            TabStop = False
        End Sub
        Public Property Manager As BarManager
        Public Property AutoSizeInLayoutControl As Boolean
        Public Property IsVertical As Boolean
    End Class

    Public Class BarDockControls
        Inherits System.Collections.ObjectModel.Collection(Of Control)
        Public Sub AddRange(ByVal controls() As Control)
            For Each c In controls
                Add(c)
            Next
        End Sub
        Public Overloads Sub Add(ByVal dock As BarDockControl)
            MyBase.Add(dock)
        End Sub
        Public Overloads Sub Add(ByVal dock As StandaloneBarDockControl)
            MyBase.Add(dock)
        End Sub
    End Class

    Public Class BarAndDockingController
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public ReadOnly Property PropertiesBar As New BarOptions()
        Public ReadOnly Property AppearancesBar As New AppearanceObject()
        Public Property PaintStyleName As String = ""
    End Class

    ''' <summary>
    ''' Owns the bars of a form. At EndInit (or when the form's handle is made) every visible bar becomes a
    ''' ToolStrip in the matching BarDockControl (Top, Bottom, Left, Right) or its StandaloneBarDockControl.
    ''' </summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_bars As Bars
        Private ReadOnly m_items As BarItems
        Private ReadOnly m_docks As New BarDockControls()
        Private m_form As Control
        Private m_init As Integer
        Private m_built As Boolean
        Private m_buildPosted As Boolean
        Private ReadOnly m_strips As New List(Of ToolStrip)

        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler

        Public Sub New()
            m_bars = New Bars(Me)
            m_items = New BarItems(Me)
        End Sub
        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As Bars
            Get
                Return m_bars
            End Get
        End Property
        Public ReadOnly Property Items As BarItems
            Get
                Return m_items
            End Get
        End Property
        Public ReadOnly Property DockControls As BarDockControls
            Get
                Return m_docks
            End Get
        End Property
        Public Property MaxItemId As Integer
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property Controller As BarAndDockingController
        Public Property Images As Object
        Public Property LargeImages As Object
        ''' <summary>
        ''' These flags are only stored; nothing in this stub reads them. For example,
        ''' UseAltKeyForMenu, UseF10KeyForMenu and ShowScreenTipsInToolbars change neither key
        ''' handling nor tooltips. DevExpress uses them for menu activation, customization and
        ''' screen tips.
        ''' </summary>
        Public Property AllowCustomization As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowShowToolbarsPopup As Boolean = True
        Public Property AllowMoveBarOnToolbar As Boolean = True
        Public Property AllowItemAnimatedHighlighting As Boolean
        Public Property ShowFullMenus As Boolean
        Public Property ShowFullMenusAfterDelay As Boolean
        Public Property ShowScreenTipsInToolbars As Boolean = True
        Public Property ShowShortcutInScreenTips As Boolean = True
        Public Property CloseButtonAffectAllTabs As Boolean
        Public Property DockManager As Object
        Public Property DockingEnabled As Boolean = True
        Public Property TransparentEditors As Boolean
        Public Property UseAltKeyForMenu As Boolean = True
        Public Property UseF10KeyForMenu As Boolean = True
        Public Property MdiMenuMergeStyle As Integer
        Public ReadOnly Property Categories As New List(Of Object)
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)

        Public Property Form As Control
            Get
                Return m_form
            End Get
            Set(value As Control)
                If m_form IsNot Nothing Then
                    RemoveHandler m_form.HandleCreated, AddressOf Form_HandleCreated
                    RemoveHandler m_form.HandleDestroyed, AddressOf Form_HandleDestroyed
                End If
                m_form = value
                If m_form IsNot Nothing Then
                    AddHandler m_form.HandleCreated, AddressOf Form_HandleCreated
                    AddHandler m_form.HandleDestroyed, AddressOf Form_HandleDestroyed
                End If
            End Set
        End Property

        Friend Sub RaiseItemClick(ByVal e As ItemClickEventArgs)
            RaiseEvent ItemPress(Me, e)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Private m_filter As ShortcutFilter

        Private Sub Form_HandleCreated(ByVal sender As Object, ByVal e As EventArgs)
            If Not m_built Then Build()
            If m_filter Is Nothing AndAlso m_items.Any(Function(it) it.ItemShortcut IsNot Nothing AndAlso it.ItemShortcut.IsExist) Then
                m_filter = New ShortcutFilter(Me)
                Application.AddMessageFilter(m_filter)
            End If
        End Sub

        Private Sub Form_HandleDestroyed(ByVal sender As Object, ByVal e As EventArgs)
            If m_filter IsNot Nothing Then
                Application.RemoveMessageFilter(m_filter)
                m_filter = Nothing
            End If
        End Sub

        ''' <summary>Runs the item whose ItemShortcut matches a key pressed in this manager's form.</summary>
        Friend Function TryShortcut(ByVal keyData As Keys) As Boolean
            If m_form Is Nothing OrElse Not m_form.ContainsFocus Then Return False
            For Each it In m_items
                If it.ItemShortcut IsNot Nothing AndAlso it.ItemShortcut.IsExist AndAlso it.ItemShortcut.Key = keyData AndAlso it.IsVisible AndAlso it.Enabled Then
                    it.PerformClick()
                    Return True
                End If
            Next
            Return False
        End Function

        Private Class ShortcutFilter
            Implements IMessageFilter
            Private ReadOnly m_owner As BarManager
            Public Sub New(ByVal owner As BarManager)
                m_owner = owner
            End Sub
            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                If m.Msg <> &H100 AndAlso m.Msg <> &H104 Then Return False
                Dim key As Keys = CType(CInt(m.WParam.ToInt64() And &HFFFF), Keys) Or Control.ModifierKeys
                Return m_owner.TryShortcut(key)
            End Function
        End Class

        Friend Sub RequestBuild()
            If m_init > 0 OrElse Not m_built Then Return
            If m_form IsNot Nothing AndAlso m_form.IsHandleCreated Then
                If m_buildPosted Then Return
                m_buildPosted = True
                m_form.BeginInvoke(New MethodInvoker(Sub()
                                                         m_buildPosted = False
                                                         Build()
                                                     End Sub))
            Else
                Build()
            End If
        End Sub

        ''' <summary>Shows every visible bar as a ToolStrip in its dock control.</summary>
        Public Sub Build()
            m_built = True
            For Each s In m_strips
                s.Parent?.Controls.Remove(s)
                s.Dispose()
            Next
            m_strips.Clear()
            Dim ordered = m_bars.Where(Function(b) b.Visible).OrderByDescending(Function(b) b.DockRow).ThenByDescending(Function(b) b.DockCol).ToList()
            Dim touched As New HashSet(Of Control)
            For Each b In ordered
                Dim host As Control = FindHost(b)
                If host Is Nothing Then Continue For
                Dim strip As ToolStrip
                If b.IsStatusBar Then
                    strip = New StatusStrip() With {.SizingGrip = False}
                ElseIf b.IsMainMenu Then
                    ' A plain strip: a MenuStrip would take the Alt key from the form's editors.
                    strip = New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .RenderMode = ToolStripRenderMode.System}
                Else
                    strip = New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden}
                End If
                strip.Tag = b
                strip.ImageScalingSize = New Size(16, 16)
                FillStrip(strip, b.ItemLinks, False)
                PushRightItems(strip)
                Dim vertical As Boolean = (b.DockStyle = BarDockStyle.Left OrElse b.DockStyle = BarDockStyle.Right)
                If vertical Then
                    strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
                    strip.Dock = DockStyle.Left
                Else
                    strip.Dock = DockStyle.Top
                End If
                host.Controls.Add(strip)
                m_strips.Add(strip)
                touched.Add(host)
            Next
            For Each c In m_docks
                FitDock(c)
            Next
            For Each h In touched
                FitDock(h)
            Next
        End Sub

        Private Sub FitDock(ByVal host As Control)
            If TypeOf host Is StandaloneBarDockControl Then
                Dim hh As Integer = 0
                For Each s As Control In host.Controls
                    If TypeOf s Is ToolStrip Then hh += s.PreferredSize.Height
                Next
                If hh > 0 Then host.Height = hh
                Return
            End If
            Dim dock = TryCast(host, BarDockControl)
            If dock Is Nothing Then Return
            Dim total As Integer = 0
            For Each s As Control In host.Controls
                If TypeOf s Is ToolStrip Then total += If(dock.Dock = DockStyle.Left OrElse dock.Dock = DockStyle.Right, s.PreferredSize.Width, s.PreferredSize.Height)
            Next
            If dock.Dock = DockStyle.Left OrElse dock.Dock = DockStyle.Right Then
                dock.Width = total
            ElseIf dock.Dock = DockStyle.Top OrElse dock.Dock = DockStyle.Bottom Then
                dock.Height = total
            End If
        End Sub

        Private Function FindHost(ByVal b As Bar) As Control
            If b.DockStyle = BarDockStyle.Standalone OrElse b.StandaloneBarDockControl IsNot Nothing Then Return b.StandaloneBarDockControl
            ' A bar with DockStyle None gets no host, so it is not shown at all in this stub. In
            ' DevExpress such a bar floats at FloatLocation with FloatSize.
            If b.DockStyle = BarDockStyle.None Then Return Nothing
            Dim want As DockStyle
            Select Case b.DockStyle
                Case BarDockStyle.Top : want = DockStyle.Top
                Case BarDockStyle.Bottom : want = DockStyle.Bottom
                Case BarDockStyle.Left : want = DockStyle.Left
                Case Else : want = DockStyle.Right
            End Select
            For Each c In m_docks
                If TypeOf c Is BarDockControl AndAlso c.Dock = want Then Return c
            Next
            If m_form Is Nothing Then Return Nothing
            For Each c As Control In m_form.Controls
                If TypeOf c Is BarDockControl AndAlso c.Dock = want Then Return c
            Next
            Dim d As New BarDockControl() With {.Dock = want, .Manager = Me}
            m_form.Controls.Add(d)
            m_docks.Add(d)
            Return d
        End Function

        ''' <summary>Adds ToolStrip items for links (BarButtonGroup links are laid out inline).</summary>
        Friend Shared Sub FillStrip(ByVal strip As ToolStrip, ByVal links As BarItemLinkCollection, ByVal large As Boolean)
            For Each l In links
                If l.Item Is Nothing Then Continue For
                Dim sep As ToolStripSeparator = Nothing
                If l.BeginGroup AndAlso strip.Items.Count > 0 Then
                    sep = New ToolStripSeparator()
                    strip.Items.Add(sep)
                End If
                If TypeOf l.Item Is BarButtonGroup Then
                    FillStrip(strip, DirectCast(l.Item, BarButtonGroup).ItemLinks, large)
                    Continue For
                End If
                Dim tsi = l.Item.CreateUI(l, large, False)
                Dim tag = TryCast(tsi.Tag, LinkTag)
                If tag IsNot Nothing AndAlso sep IsNot Nothing Then
                    tag.Separator = sep
                    sep.Visible = tsi.Visible
                End If
                strip.Items.Add(tsi)
            Next
        End Sub

        ''' <summary>A status strip ignores Alignment, so a spring label pushes right-aligned items to the right.</summary>
        Friend Shared Sub PushRightItems(ByVal strip As ToolStrip)
            If Not TypeOf strip Is StatusStrip Then Return
            For i As Integer = 0 To strip.Items.Count - 1
                If strip.Items(i).Alignment = ToolStripItemAlignment.Right Then
                    strip.Items.Insert(i, New ToolStripStatusLabel() With {.Spring = True})
                    Return
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_init > 0 Then m_init -= 1
            If m_init = 0 Then Build()
        End Sub
        Public Sub BeginUpdate()
            m_init += 1
        End Sub
        Public Sub EndUpdate()
            EndInit()
        End Sub
        Public Sub ForceInitialize()
            Build()
        End Sub
    End Class

    ''' <summary>Context menu built from bar item links.</summary>
    Public Class PopupMenu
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
        Public Sub New(ByVal manager As BarManager)
            Me.New()
            Me.Manager = manager
        End Sub
        Public Property Manager As BarManager
        Public Property Ribbon As Object
        Public Property Name As String = ""
        Public Property MenuCaption As String = ""
        Public Property ShowCaption As Boolean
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
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Public Sub AddItem(ByVal item As BarItem)
            m_links.Add(item)
        End Sub
        Public Sub AddItems(ByVal items() As BarItem)
            For Each it In items
                m_links.Add(it)
            Next
        End Sub
        Public Sub ShowPopup(ByVal screenPoint As Point)
            ' MenuCaption and ShowCaption are never read, so the context menu has no caption row.
            ' DevExpress, by contrast, shows MenuCaption at the top of the menu when ShowCaption
            ' is true.
            Dim cms As New ContextMenuStrip()
            BarSubItem.FillMenu(cms.Items, m_links)
            AddHandler cms.Closed, Sub(s, e)
                                       RaiseEvent CloseUp(Me, EventArgs.Empty)
                                       cms.BeginInvoke(New MethodInvoker(AddressOf cms.Dispose))
                                   End Sub
            RaiseEvent Popup(Me, EventArgs.Empty)
            cms.Show(screenPoint)
        End Sub
        ''' <summary>
        ''' This method does nothing in this stub: a menu opened by ShowPopup stays open until the
        ''' ContextMenuStrip closes by its own rules. In DevExpress, HidePopup closes the open menu.
        ''' </summary>
        Public Sub HidePopup()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Skin gallery item of a ribbon page group (its own ItemClick carries the gallery item).</summary>
    Public Class RibbonGalleryBarItem
        Inherits BarItem

        Private ReadOnly m_gallery As New DevExpress.XtraBars.Ribbon.InRibbonGallery()

        Public Shadows Event ItemClick As DevExpress.XtraBars.Ribbon.GalleryItemClickEventHandler
        Public Event GalleryItemClick As DevExpress.XtraBars.Ribbon.GalleryItemClickEventHandler
        Public Event InitDropDownGallery As DevExpress.XtraBars.Ribbon.InplaceGalleryEventHandler
        Public Event GalleryInitDropDownGallery As DevExpress.XtraBars.Ribbon.InplaceGalleryEventHandler

        Public ReadOnly Property Gallery As DevExpress.XtraBars.Ribbon.InRibbonGallery
            Get
                Return m_gallery
            End Get
        End Property

        ''' <summary>Raises ItemClick for a gallery item, as a click on it does.</summary>
        Public Sub PerformGalleryItemClick(ByVal item As DevExpress.XtraBars.Ribbon.GalleryItem)
            Dim e As New DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs(m_gallery, item)
            RaiseEvent GalleryItemClick(Me, e)
            RaiseEvent ItemClick(Me, e)
        End Sub

        ''' <summary>Builds the drop-down gallery as the InitDropDownGallery handlers shape it.</summary>
        Public Function CreateDropDownGallery() As DevExpress.XtraBars.Ribbon.InDropDownGallery
            Dim popup As New DevExpress.XtraBars.Ribbon.InDropDownGallery()
            Dim e As New DevExpress.XtraBars.Ribbon.InplaceGalleryEventArgs(popup, Me)
            RaiseEvent InitDropDownGallery(Me, e)
            RaiseEvent GalleryInitDropDownGallery(Me, e)
            If popup.Groups.Count = 0 Then popup.CreateFrom(m_gallery)
            Return popup
        End Function

        Friend Overrides Function CreateUI(ByVal link As BarItemLink, ByVal large As Boolean, ByVal inMenu As Boolean) As ToolStripItem
            Dim owner As ToolStripDropDownItem = If(inMenu, DirectCast(New ToolStripMenuItem(), ToolStripDropDownItem), New ToolStripDropDownButton())
            owner.DropDownItems.Add(New ToolStripMenuItem("..."))
            AddHandler owner.DropDownOpening, Sub(s, e) FillGallery(owner)
            Register(owner, link, large, inMenu)
            If owner.Text = "" Then owner.Text = "Temas"
            Return owner
        End Function

        Private Sub FillGallery(ByVal owner As ToolStripDropDownItem)
            For Each old As ToolStripItem In owner.DropDownItems.Cast(Of ToolStripItem)().ToArray()
                owner.DropDownItems.Remove(old)
                old.Dispose()
            Next
            Dim popup = CreateDropDownGallery()
            For Each g In popup.Groups
                If Not g.Visible Then Continue For
                If popup.ShowGroupCaption AndAlso g.Caption <> "" Then owner.DropDownItems.Add(New ToolStripLabel(g.Caption) With {.Font = New Font(owner.Font, FontStyle.Bold)})
                For Each gi In g.Items
                    If Not gi.Visible Then Continue For
                    Dim mi As New ToolStripMenuItem(If(popup.ShowItemText, gi.Caption, ""), gi.Image)
                    mi.ImageScaling = ToolStripItemImageScaling.None
                    mi.ToolTipText = If(gi.Hint <> "", gi.Hint, gi.Caption)
                    Dim captured = gi
                    AddHandler mi.Click, Sub(s, e) PerformGalleryItemClick(captured)
                    owner.DropDownItems.Add(mi)
                Next
            Next
            If owner.DropDownItems.Count = 0 Then owner.DropDownItems.Add(New ToolStripMenuItem("(vazio)") With {.Enabled = False})
        End Sub
    End Class
End Namespace
