' Stand-in for DevExpress WinForms (XtraEditors.Repository), written from the callers in this program.
' A repository item is the settings object behind an editor's "Properties" and behind a grid column's
' ColumnEdit; it raises the editor events (KeyPress, Leave, EditValueChanging...) for in-grid editors.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private m_readOnly As Boolean
        Private m_border As BorderStyles = BorderStyles.Default
        Private m_nullText As String = ""
        Private m_initCount As Integer

        Friend Event PropertiesChanged As EventHandler

        Public Sub New()
            AddHandler Appearance.Changed, AddressOf OnAppearanceChanged
            AddHandler AppearanceDisabled.Changed, AddressOf OnAppearanceChanged
            AddHandler AppearanceReadOnly.Changed, AddressOf OnAppearanceChanged
        End Sub

        Private Sub OnAppearanceChanged(ByVal sender As Object, ByVal e As EventArgs)
            OnPropertiesChanged()
        End Sub

        Protected Friend Sub OnPropertiesChanged()
            If m_initCount = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The editor control that owns these settings (Nothing for grid/bar repository items).</summary>
        Public Property OwnerEdit As Control
        Public Property Name As String = ""
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As New AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property EditFormat As New FormatInfo()
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property ExportMode As Integer
        Public Property AccessibleName As String
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property ErrorImage As Image
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default

        Public Property [ReadOnly] As Boolean
            Get
                Return m_readOnly
            End Get
            Set(value As Boolean)
                m_readOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property BorderStyle As BorderStyles
            Get
                Return m_border
            End Get
            Set(value As BorderStyles)
                m_border = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property NullText As String
            Get
                Return m_nullText
            End Get
            Set(value As String)
                m_nullText = If(value, "") : OnPropertiesChanged()
            End Set
        End Property

        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return "TextEdit"
            End Get
        End Property

        ''' <summary>Display text of a value, with DisplayFormat (or a mask used as display format).</summary>
        Public Overridable Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If DisplayFormat.FormatType <> FormatType.None AndAlso DisplayFormat.FormatString <> "" Then Return DisplayFormat.GetDisplayText(value)
            Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_initCount += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_initCount > 0 Then m_initCount -= 1
            OnPropertiesChanged()
        End Sub
        Public Sub BeginUpdate()
            m_initCount += 1
        End Sub
        Public Sub EndUpdate()
            EndInit()
        End Sub

        ''' <summary>
        ''' Assign is empty here, so nothing is copied. In DevExpress, Assign copies the settings of
        ''' the given item into this one.
        ''' </summary>
        Public Overridable Sub Assign(ByVal item As RepositoryItem)
        End Sub

        ' ---- events (raised by the owning editor or by the grid's in-place editor) ----
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event Leave As EventHandler
        Public Event Enter As EventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event Validating As CancelEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler

        Protected Friend Sub RaiseEditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Protected Friend Sub RaiseEditValueChanging(ByVal sender As Object, ByVal e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Protected Friend Sub RaiseKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
        Protected Friend Sub RaiseKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Protected Friend Sub RaiseKeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
            RaiseEvent KeyUp(sender, e)
        End Sub
        Protected Friend Sub RaiseLeave(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Leave(sender, e)
        End Sub
        Protected Friend Sub RaiseEnter(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Enter(sender, e)
        End Sub
        Protected Friend Sub RaiseClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Protected Friend Sub RaiseDoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub
        Protected Friend Sub RaiseValidating(ByVal sender As Object, ByVal e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub
        Protected Friend Function RaiseCustomDisplayText(ByVal value As Object, ByVal text As String) As String
            Dim e As New CustomDisplayTextEventArgs(value, text)
            RaiseEvent CustomDisplayText(Me, e)
            Return e.DisplayText
        End Function
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(ByVal items() As RepositoryItem)
            For Each it In items
                Add(it)
            Next
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private m_maxLength As Integer
        Private m_casing As CharacterCasing = CharacterCasing.Normal
        Private m_password As Char = ChrW(0)
        Private m_useSysPwd As Boolean
        Private ReadOnly m_mask As New MaskProperties()

        Public Sub New()
            AddHandler m_mask.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Mask As MaskProperties
            Get
                Return m_mask
            End Get
        End Property

        Public Property MaxLength As Integer
            Get
                Return m_maxLength
            End Get
            Set(value As Integer)
                m_maxLength = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return m_casing
            End Get
            Set(value As CharacterCasing)
                m_casing = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return m_password
            End Get
            Set(value As Char)
                m_password = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return m_useSysPwd
            End Get
            Set(value As Boolean)
                m_useSysPwd = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property HideSelection As Boolean = True
        Public Property ValidateOnEnterKey As Boolean
        Public Property NullValuePrompt As String = ""
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property AutoComplete As Boolean

        Public Overrides Function GetDisplayText(ByVal value As Object) As String
            If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso m_mask.UseMaskAsDisplayFormat AndAlso m_mask.MaskType <> MaskType.None Then Return m_mask.FormatValue(value)
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly m_buttons As New EditorButtonCollection()
        Private m_style As TextEditStyles = TextEditStyles.Standard

        Public Sub New()
            AddHandler m_buttons.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Buttons As EditorButtonCollection
            Get
                Return m_buttons
            End Get
        End Property

        Public Property TextEditStyle As TextEditStyles
            Get
                Return m_style
            End Get
            Set(value As TextEditStyles)
                m_style = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property ButtonsStyle As BorderStyles

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        ''' <summary>
        ''' Both events fire together on one call here. DevExpress raises ButtonPressed when the
        ''' button is pressed and raises ButtonClick only when the button is then clicked.
        ''' </summary>
        Protected Friend Sub RaiseButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub

        ''' <summary>The buttons to show: the collection, or one default button when it is empty.</summary>
        Protected Friend Overridable Function ButtonsToShow() As List(Of EditorButton)
            Dim list As New List(Of EditorButton)
            For Each b In m_buttons
                If b.Visible Then list.Add(b)
            Next
            If m_buttons.Count = 0 Then list.Add(New EditorButton(DefaultButtonKind))
            Return list
        End Function

        Protected Overridable ReadOnly Property DefaultButtonKind As ButtonPredefines
            Get
                Return ButtonPredefines.Ellipsis
            End Get
        End Property
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Property CloseOnOuterMouseClick As Boolean = True
        Public Property PopupSizeable As Boolean
        Public Property ShowPopupCloseButton As Boolean = True
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
        Public Property PopupFormSize As Size
        Public Property PopupFormMinSize As Size
        Public Property ImmediatePopup As Boolean
        Public Property CloseUpKey As Object
        Public Event Popup As EventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event QueryPopUp As CancelEventHandler
        Protected Friend Sub RaisePopup(ByVal sender As Object)
            RaiseEvent Popup(sender, EventArgs.Empty)
        End Sub
        Protected Friend Sub RaiseCloseUp(ByVal sender As Object, ByVal e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
        Protected Friend Sub RaiseQueryPopUp(ByVal sender As Object, ByVal e As CancelEventArgs)
            RaiseEvent QueryPopUp(sender, e)
        End Sub
        Protected Overrides ReadOnly Property DefaultButtonKind As ButtonPredefines
            Get
                Return ButtonPredefines.Combo
            End Get
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Private ReadOnly m_items As New ComboBoxItemCollection()

        Public Sub New()
            AddHandler m_items.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return m_items
            End Get
        End Property
        Public Property DropDownRows As Integer = 7
        Public Property DropDownItemHeight As Integer
        Public Property Sorted As Boolean
        Public Property CycleOnDblClick As Boolean = True
        Public Property UseCtrlScroll As Boolean
        Public Property HighlightedItemStyle As HighlightStyle
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Protected Friend Sub RaiseSelectedIndexChanged(ByVal sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
            RaiseEvent SelectedValueChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ComboBoxEdit"
            End Get
        End Property
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Property SmallImages As Object
        Public Property LargeImages As Object
    End Class

    Public Class RepositoryItemMRUEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime
            DisplayFormat.FormatString = "d"
            EditFormat.FormatType = FormatType.DateTime
            EditFormat.FormatString = "d"
        End Sub
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MinValue
        Public Property NullDate As Object
        Public Property ShowClear As Boolean = True
        Public Property ShowToday As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property VistaDisplayMode As DefaultBoolean = DefaultBoolean.Default
        Public Property VistaEditTime As DefaultBoolean = DefaultBoolean.Default
        Public Property VistaTimeProperties As New RepositoryItemTimeEdit()
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Sunday
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "DateEdit"
            End Get
        End Property
        Public Overrides Function GetDisplayText(ByVal value As Object) As String
            If TypeOf value Is Date Then
                Dim fs As String = If(DisplayFormat.FormatString, "")
                If fs = "" Then fs = "d"
                If fs.Contains("{0") Then Return String.Format(fs, value)
                Return CDate(value).ToString(fs)
            End If
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime
            DisplayFormat.FormatString = "T"
        End Sub
        Public Property TimeFormat As Integer
        Public Property ShowMeridian As Boolean
        Public Overrides Function GetDisplayText(ByVal value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString(If(Mask.EditMask <> "", Mask.EditMask, If(DisplayFormat.FormatString <> "", DisplayFormat.FormatString, "T")))
            Return MyBase.GetDisplayText(value)
        End Function
        Protected Overrides ReadOnly Property DefaultButtonKind As ButtonPredefines
            Get
                Return ButtonPredefines.SpinUp
            End Get
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property Increment As Decimal = 1D
        Public Property IsFloatValue As Boolean = True
        Public Property AllowNullInput2 As Boolean
        Public Property SpinStyle As Integer
        Protected Overrides ReadOnly Property DefaultButtonKind As ButtonPredefines
            Get
                Return ButtonPredefines.SpinUp
            End Get
        End Property
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Property Precision As Integer = 6
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Private m_scroll As ScrollBars = ScrollBars.Vertical
        Private m_wordWrap As Boolean = True

        Public Property ScrollBars As ScrollBars
            Get
                Return m_scroll
            End Get
            Set(value As ScrollBars)
                m_scroll = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property WordWrap As Boolean
            Get
                Return m_wordWrap
            End Get
            Set(value As Boolean)
                m_wordWrap = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property AcceptsReturn As Boolean = True
        Public Property AcceptsTab As Boolean
        Public Property LinesCount As Integer
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "MemoEdit"
            End Get
        End Property
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemMemoEdit
        Public Property ShowIcon As Boolean
    End Class

    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase

        Private m_source As Object
        Private m_display As String = ""
        Private m_value As String = ""

        Public Property DataSource As Object
            Get
                Return m_source
            End Get
            Set(value As Object)
                m_source = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return m_display
            End Get
            Set(value As String)
                m_display = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return m_value
            End Get
            Set(value As String)
                m_value = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property PopupWidth As Integer
        Public Property DropDownRows As Integer = 7
        Public Property ShowFooter As Boolean = True
        Public Property ShowHeader As Boolean = True

        ''' <summary>The rows of the data source as a list (DataView for tables).</summary>
        Public Function GetRows() As IList
            Return DevExpress.Data.ListSourceHelper.GetList(m_source, "")
        End Function

        Public Function GetFieldValue(ByVal row As Object, ByVal field As String) As Object
            Return DevExpress.Data.ListSourceHelper.GetValue(row, field)
        End Function

        ''' <summary>Index of the row whose ValueMember equals value (compared as text too), or -1.</summary>
        Public Function FindRowIndexByValue(ByVal value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            Dim rows = GetRows()
            If rows Is Nothing Then Return -1
            Dim field As String = If(m_value <> "", m_value, m_display)
            For i As Integer = 0 To rows.Count - 1
                Dim v = GetFieldValue(rows(i), field)
                If Object.Equals(v, value) Then Return i
            Next
            Dim s As String = Convert.ToString(value).Trim()
            For i As Integer = 0 To rows.Count - 1
                Dim v = GetFieldValue(rows(i), field)
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Convert.ToString(v).Trim() = s Then Return i
            Next
            Return -1
        End Function

        Public Function GetDisplayValueByKeyValue(ByVal keyValue As Object) As Object
            Dim i = FindRowIndexByValue(keyValue)
            If i < 0 Then Return Nothing
            Return GetFieldValue(GetRows()(i), If(m_display <> "", m_display, m_value))
        End Function

        Public Function GetKeyValueByDisplayText(ByVal displayText As String) As Object
            Dim rows = GetRows()
            If rows Is Nothing Then Return Nothing
            For i As Integer = 0 To rows.Count - 1
                Dim d = GetFieldValue(rows(i), If(m_display <> "", m_display, m_value))
                If Convert.ToString(d) = displayText Then Return GetFieldValue(rows(i), If(m_value <> "", m_value, m_display))
            Next
            Return Nothing
        End Function

        Public Overrides Function GetDisplayText(ByVal value As Object) As String
            Dim d = GetDisplayValueByKeyValue(value)
            If d Is Nothing OrElse IsDBNull(d) Then Return If(value Is Nothing OrElse IsDBNull(value), "", NullText)
            Return Convert.ToString(d)
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection()
        Public Property ShowLines As Boolean = True
        Public Property BestFitMode As BestFitMode
        Public Property SearchMode As SearchMode = SearchMode.AutoComplete
        Public Property AutoSearchColumnIndex As Integer
        Public Property SortColumnIndex As Integer
        Public Property HeaderClickMode As Integer
        Public Property CaseSensitiveSearch As Boolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "LookUpEdit"
            End Get
        End Property
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public Property View As Object
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private m_caption As String = "Check"

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property AllowGrayed As Boolean
        Public Property CheckStyle As CheckStyles
        Public Property GlyphAlignment As HorzAlignment
        Public Property NullStyle As Integer
        Public Property RadioGroupIndex As Integer = -1
        Public Property PictureChecked As Image
        Public Property PictureUnchecked As Image
        Public Event CheckedChanged As EventHandler
        Protected Friend Sub RaiseCheckedChanged(ByVal sender As Object)
            RaiseEvent CheckedChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "CheckEdit"
            End Get
        End Property
        Public Function IsChecked(ByVal value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If Object.Equals(value, ValueChecked) Then Return True
            If TypeOf value Is Boolean Then Return CBool(value)
            Dim s = Convert.ToString(value)
            Return s = Convert.ToString(ValueChecked) OrElse s = "1" OrElse String.Equals(s, "True", StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Private ReadOnly m_items As New RadioGroupItemCollection()
        Private m_columns As Integer

        Public Sub New()
            AddHandler m_items.Changed, Sub(s, e) OnPropertiesChanged()
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection
            Get
                Return m_items
            End Get
        End Property
        Public Property Columns As Integer
            Get
                Return m_columns
            End Get
            Set(value As Integer)
                m_columns = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property EnableFocusRect As Boolean
        Public Property ItemsLayout As Integer
        Public Event SelectedIndexChanged As EventHandler
        Protected Friend Sub RaiseSelectedIndexChanged(ByVal sender As Object)
            RaiseEvent SelectedIndexChanged(sender, EventArgs.Empty)
        End Sub
        Public Overrides Function GetDisplayText(ByVal value As Object) As String
            Dim i = m_items.GetItemIndexByValue(value)
            If i >= 0 Then Return m_items(i).Description
            Return MyBase.GetDisplayText(value)
        End Function
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private m_size As PictureSizeMode = PictureSizeMode.Clip

        Public Property SizeMode As PictureSizeMode
            Get
                Return m_size
            End Get
            Set(value As PictureSizeMode)
                m_size = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PictureStoreMode As PictureStoreMode
        Public Property ShowMenu As Boolean = True
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property CustomHeight As Integer
        Public Property ShowZoomSubMenu As DefaultBoolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "PictureEdit"
            End Get
        End Property
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemPictureEdit
    End Class

    Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem
        Public Property StartColor As Color
        Public Property EndColor As Color
        Public Property ShowTitle As Boolean
        Public Property PercentView As Boolean = True
        Public Property ProgressViewStyle As Integer
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
        Public Property [Step] As Integer = 10
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItemBaseProgressBar
        Public Property MarqueeAnimationSpeed As Integer = 100
        Public Property Stopped As Boolean
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Property Caption As String = ""
        Public Property SingleClick As Boolean
        Public Property LinkColor As Color = Color.Blue
        ''' <summary>
        ''' Nothing in this class raises OpenLink, so its handlers never run in this stub.
        ''' DevExpress raises it when the link is activated.
        ''' </summary>
        Public Event OpenLink As EventHandler
    End Class

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 10
    End Class
End Namespace

Namespace DevExpress.Data
    ''' <summary>Reads lists and field values from the data sources the editors and the grid accept.</summary>
    Public NotInheritable Class ListSourceHelper
        Private Sub New()
        End Sub

        ''' <summary>A DataView for DataTable/DataView/DataSet(+member); the list itself for other IList/IListSource.</summary>
        Public Shared Function GetList(ByVal source As Object, ByVal member As String) As IList
            If source Is Nothing Then Return Nothing
            If TypeOf source Is DataView Then Return DirectCast(source, DataView)
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable).DefaultView
            If TypeOf source Is DataSet Then
                Dim ds = DirectCast(source, DataSet)
                Dim name As String = If(member, "")
                If name.Contains(".") Then name = name.Substring(0, name.IndexOf("."c))
                If name <> "" AndAlso ds.Tables.Contains(name) Then Return ds.Tables(name).DefaultView
                If name = "" AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0).DefaultView
                Return Nothing
            End If
            If TypeOf source Is BindingSource Then Return DirectCast(source, BindingSource).List
            If TypeOf source Is IListSource Then Return DirectCast(source, IListSource).GetList()
            If TypeOf source Is IList Then Return DirectCast(source, IList)
            Return Nothing
        End Function

        Public Shared Function GetValue(ByVal row As Object, ByVal field As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(field) Then Return Nothing
            If TypeOf row Is DataRowView Then
                Dim drv = DirectCast(row, DataRowView)
                If drv.Row.Table.Columns.Contains(field) Then
                    If drv.Row.RowState = DataRowState.Detached OrElse drv.Row.RowState = DataRowState.Deleted Then Return Nothing
                    Return drv(field)
                End If
                Return Nothing
            End If
            If TypeOf row Is DataRow Then
                Dim dr = DirectCast(row, DataRow)
                If dr.Table.Columns.Contains(field) Then Return dr(field)
                Return Nothing
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            If p IsNot Nothing Then Return p.GetValue(row)
            Return Nothing
        End Function

        Public Shared Function GetFieldNames(ByVal list As IList) As List(Of String)
            Dim names As New List(Of String)
            If TypeOf list Is DataView Then
                For Each c As DataColumn In DirectCast(list, DataView).Table.Columns
                    names.Add(c.ColumnName)
                Next
            ElseIf TypeOf list Is ITypedList Then
                For Each p As PropertyDescriptor In DirectCast(list, ITypedList).GetItemProperties(Nothing)
                    names.Add(p.Name)
                Next
            ElseIf list IsNot Nothing AndAlso list.Count > 0 AndAlso list(0) IsNot Nothing Then
                For Each p As PropertyDescriptor In TypeDescriptor.GetProperties(list(0))
                    names.Add(p.Name)
                Next
            End If
            Return names
        End Function
    End Class
End Namespace
