' Stand-in for DevExpress WinForms (XtraGrid columns and view options), written from the callers in this
' program. Columns keep DevExpress's visible-index rules: the visible columns form one ordered list;
' setting VisibleIndex moves a column in it, -1 (or Visible = False) takes it out.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.Data

Namespace DevExpress.Utils
    Public Enum EditorShowMode
        [Default]
        MouseDown
        MouseUp
        Click
        MouseDownFocused
    End Enum
End Namespace

Namespace DevExpress.XtraGrid

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

    ''' <summary>Summary shown in the footer under a column (Sum, Count, Min, Max, Average).</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridSummaryItem
        Friend Column As Columns.GridColumn
        Private m_type As SummaryItemType = SummaryItemType.None
        Private m_format As String = ""
        Public Sub New()
        End Sub
        Public Sub New(ByVal type As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            m_type = type
            Me.FieldName = fieldName
            m_format = displayFormat
        End Sub
        Public Property SummaryType As SummaryItemType
            Get
                Return m_type
            End Get
            Set(value As SummaryItemType)
                m_type = value
                Column?.NotifyChanged()
            End Set
        End Property
        Public Property DisplayFormat As String
            Get
                Return m_format
            End Get
            Set(value As String)
                m_format = If(value, "")
                Column?.NotifyChanged()
            End Set
        End Property
        Public Property FieldName As String = ""
        Public Property Tag As Object

        ''' <summary>The summary computed over the view's rows.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                If Column Is Nothing OrElse Column.View Is Nothing Then Return Nothing
                Return Column.View.ComputeSummary(Column, m_type, If(FieldName <> "", FieldName, Column.FieldName))
            End Get
        End Property

        Public ReadOnly Property SummaryText As String
            Get
                Dim v = SummaryValue
                If v Is Nothing OrElse m_type = SummaryItemType.None Then Return ""
                Try
                    If m_format <> "" Then
                        If m_format.Contains("{0") Then Return String.Format(m_format, v)
                        If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(m_format, Nothing)
                    End If
                Catch ex As FormatException
                End Try
                Return Convert.ToString(v)
            End Get
        End Property
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal type As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            MyBase.New(type, fieldName, displayFormat)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Enum AutoFilterCondition
        [Default]
        [Like]
        Equals
        Contains
        BeginsWith
    End Enum

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class OptionsColumn
        Friend Column As GridColumn
        Private m_allowEdit As Boolean = True
        Private m_readOnly As Boolean
        Private m_allowFocus As Boolean = True
        Public Property AllowEdit As Boolean
            Get
                Return m_allowEdit
            End Get
            Set(value As Boolean)
                m_allowEdit = value
                Column?.NotifyChanged()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return m_readOnly
            End Get
            Set(value As Boolean)
                m_readOnly = value
                Column?.NotifyChanged()
            End Set
        End Property
        Public Property AllowFocus As Boolean
            Get
                Return m_allowFocus
            End Get
            Set(value As Boolean)
                m_allowFocus = value
                Column?.NotifyChanged()
            End Set
        End Property
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowIncrementalSearch As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property TabStop As Boolean = True
        Public Property ImmediateUpdateRowPosition As DefaultBoolean
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
        Public Property AutoFilterCondition As AutoFilterCondition
        Public Property FilterPopupMode As Integer
        Public Property ImmediateUpdateAutoFilter As Boolean = True
        Public Property ShowEmptyDateFilter As Boolean
    End Class

    ''' <summary>A grid column: the field it shows, how it is shown and edited.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class GridColumn
        Inherits Component

        Private m_caption As String = ""
        Private m_field As String = ""
        Private m_width As Integer = 75
        Private m_edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private m_sort As ColumnSortOrder = ColumnSortOrder.None
        Friend PendingVisibleIndex As Integer = -1
        Friend AddOrder As Integer
        Private ReadOnly m_options As New OptionsColumn()
        Private ReadOnly m_summary As New GridColumnSummaryItem()

        Public Sub New()
            m_options.Column = Me
            m_summary.Column = Me
        End Sub

        Friend Property ViewInternal As DevExpress.XtraGrid.Views.Base.ColumnView

        Public ReadOnly Property View As DevExpress.XtraGrid.Views.Base.ColumnView
            Get
                Return ViewInternal
            End Get
        End Property

        Friend Sub NotifyChanged()
            ViewInternal?.OnColumnChanged(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property CustomizationCaption As String = ""
        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property ImageIndex As Integer = -1
        Public Property ImageAlignment As StringAlignment
        Public Property GroupIndex As Integer = -1
        Public Property SortIndex As Integer = -1
        ''' <summary>
        ''' SortMode is a plain Integer in this stub, whereas DevExpress types it as the
        ''' ColumnSortMode enum, so its named values cannot be assigned here without a conversion.
        ''' </summary>
        Public Property SortMode As Integer
        Public Property Fixed As FixedStyle
        Public Property UnboundType As UnboundColumnType = UnboundColumnType.Bound
        Public Property UnboundExpression As String = ""
        Public Property FilterMode As DevExpress.XtraGrid.ColumnFilterMode
        Public Property ColVIndex As Integer
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property GroupFormat As New FormatInfo()
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter()
        Public ReadOnly Property OptionsColumn As OptionsColumn
            Get
                Return m_options
            End Get
        End Property
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                Return m_summary
            End Get
        End Property

        Public ReadOnly Property SummaryText As String
            Get
                Return m_summary.SummaryText
            End Get
        End Property

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = If(value, "")
                NotifyChanged()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return m_field
            End Get
            Set(value As String)
                m_field = If(value, "")
                NotifyChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return m_width
            End Get
            Set(value As Integer)
                m_width = Math.Max(1, value)
                NotifyChanged()
            End Set
        End Property

        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return m_edit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                m_edit = value
                NotifyChanged()
            End Set
        End Property

        ''' <summary>
        ''' RealColumnEdit returns only the assigned ColumnEdit here, which is Nothing when none was
        ''' set; in DevExpress, when ColumnEdit is not set, it returns the default repository item
        ''' the grid picks for the column's data type.
        ''' </summary>
        Public ReadOnly Property RealColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return m_edit
            End Get
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                Return m_sort
            End Get
            Set(value As ColumnSortOrder)
                m_sort = value
                ViewInternal?.OnColumnSortChanged(Me)
            End Set
        End Property

        Friend Sub SetSortOrderSilently(ByVal value As ColumnSortOrder)
            m_sort = value
        End Sub

        ''' <summary>Position among the visible columns, -1 when hidden.</summary>
        Public Property VisibleIndex As Integer
            Get
                If ViewInternal Is Nothing Then Return PendingVisibleIndex
                Return ViewInternal.GetVisibleIndex(Me)
            End Get
            Set(value As Integer)
                If ViewInternal Is Nothing Then
                    PendingVisibleIndex = value
                Else
                    ViewInternal.SetVisibleIndex(Me, value)
                End If
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return VisibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    VisibleIndex = Integer.MaxValue
                Else
                    VisibleIndex = -1
                End If
            End Set
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If ViewInternal Is Nothing Then Return -1
                Return ViewInternal.Columns.IndexOf(Me)
            End Get
        End Property

        Public ReadOnly Property ColumnType As Type
            Get
                If ViewInternal Is Nothing Then Return GetType(Object)
                Return ViewInternal.GetColumnType(Me)
            End Get
        End Property

        Public ReadOnly Property ColumnHandle As Integer
            Get
                Return AbsoluteIndex
            End Get
        End Property

        ''' <summary>
        ''' BestFit has an empty body here, so a column's width never changes when it is called; in
        ''' DevExpress the call resizes the column to fit its header and cell contents.
        ''' </summary>
        Public Sub BestFit()
        End Sub

        Public Function GetTextCaption() As String
            Return If(m_caption <> "", m_caption, m_field)
        End Function

        Public Overrides Function ToString() As String
            Return GetTextCaption()
        End Function
    End Class

    ''' <summary>Columns of a view; Item takes an index or a field name.</summary>
    Public Class GridColumnCollection
        Inherits CollectionBase
        Implements IEnumerable(Of GridColumn)

        Private ReadOnly m_view As DevExpress.XtraGrid.Views.Base.ColumnView
        Private m_counter As Integer

        Public Sub New(ByVal view As DevExpress.XtraGrid.Views.Base.ColumnView)
            m_view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As GridColumn
            Get
                If index < 0 OrElse index >= List.Count Then Return Nothing
                Return DirectCast(List(index), GridColumn)
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(ByVal fieldName As String) As GridColumn
            For Each c As GridColumn In List
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(ByVal name As String) As GridColumn
            For Each c As GridColumn In List
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function Add() As GridColumn
            Dim c As New GridColumn()
            Add(c)
            Return c
        End Function

        Public Function Add(ByVal column As GridColumn) As Integer
            Return List.Add(column)
        End Function

        Public Sub AddRange(ByVal columns() As GridColumn)
            For Each c In columns
                If c IsNot Nothing AndAlso Not List.Contains(c) Then List.Add(c)
            Next
        End Sub

        Public Function AddField(ByVal fieldName As String) As GridColumn
            Dim c As New GridColumn() With {.FieldName = fieldName, .Caption = fieldName, .Name = "col" & fieldName}
            Add(c)
            Return c
        End Function

        Public Function AddVisible(ByVal fieldName As String) As GridColumn
            Return AddVisible(fieldName, fieldName)
        End Function

        Public Function AddVisible(ByVal fieldName As String, ByVal caption As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Caption = caption
            c.Visible = True
            Return c
        End Function

        Public Sub Insert(ByVal index As Integer, ByVal column As GridColumn)
            List.Insert(index, column)
        End Sub

        Public Sub Remove(ByVal column As GridColumn)
            If List.Contains(column) Then List.Remove(column)
        End Sub

        Public Function IndexOf(ByVal column As GridColumn) As Integer
            Return List.IndexOf(column)
        End Function

        Public Function Contains(ByVal column As GridColumn) As Boolean
            Return List.Contains(column)
        End Function

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            Dim c = DirectCast(value, GridColumn)
            m_counter += 1
            c.AddOrder = m_counter
            c.ViewInternal = m_view
            m_view.OnColumnAdded(c)
        End Sub

        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            Dim c = DirectCast(value, GridColumn)
            m_view.OnColumnRemoved(c)
            c.ViewInternal = Nothing
        End Sub

        Protected Overrides Sub OnClear()
            For Each c As GridColumn In List
                m_view.OnColumnRemoved(c)
                c.ViewInternal = Nothing
            Next
        End Sub

        Private Function GetTypedEnumerator() As IEnumerator(Of GridColumn) Implements IEnumerable(Of GridColumn).GetEnumerator
            Return InnerList.Cast(Of GridColumn)().GetEnumerator()
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
    End Enum

    ''' <summary>
    ''' GridGroupSummarySortInfo is an enum with the single member None here, whereas in DevExpress
    ''' it is a class that describes sorting group rows by a summary item.
    ''' </summary>
    Public Enum GridGroupSummarySortInfo
        None
    End Enum

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsView
        Friend Owner As GridView
        Private m_groupPanel As Boolean = True
        Private m_footer As Boolean
        Private m_indicator As Boolean = True
        Private m_autoWidth As Boolean = True
        Private m_autoFilter As Boolean
        Private m_headers As Boolean = True
        Private m_evenRow As Boolean
        Private m_oddRow As Boolean
        Private m_newRow As NewItemRowPosition = NewItemRowPosition.None
        Private Sub Changed()
            Owner?.OnOptionsChanged()
        End Sub
        Public Property ShowGroupPanel As Boolean
            Get
                Return m_groupPanel
            End Get
            Set(value As Boolean)
                m_groupPanel = value : Changed()
            End Set
        End Property
        Public Property ShowFooter As Boolean
            Get
                Return m_footer
            End Get
            Set(value As Boolean)
                m_footer = value : Changed()
            End Set
        End Property
        Public Property ShowIndicator As Boolean
            Get
                Return m_indicator
            End Get
            Set(value As Boolean)
                m_indicator = value : Changed()
            End Set
        End Property
        Public Property ColumnAutoWidth As Boolean
            Get
                Return m_autoWidth
            End Get
            Set(value As Boolean)
                m_autoWidth = value : Changed()
            End Set
        End Property
        Public Property ShowAutoFilterRow As Boolean
            Get
                Return m_autoFilter
            End Get
            Set(value As Boolean)
                m_autoFilter = value : Changed()
            End Set
        End Property
        Public Property ShowColumnHeaders As Boolean
            Get
                Return m_headers
            End Get
            Set(value As Boolean)
                m_headers = value : Changed()
            End Set
        End Property
        Public Property EnableAppearanceEvenRow As Boolean
            Get
                Return m_evenRow
            End Get
            Set(value As Boolean)
                m_evenRow = value : Changed()
            End Set
        End Property
        Public Property EnableAppearanceOddRow As Boolean
            Get
                Return m_oddRow
            End Get
            Set(value As Boolean)
                m_oddRow = value : Changed()
            End Set
        End Property
        Public Property NewItemRowPosition As NewItemRowPosition
            Get
                Return m_newRow
            End Get
            Set(value As NewItemRowPosition)
                m_newRow = value : Changed()
            End Set
        End Property
        Public Property ShowHorzLines As Boolean = True
        Public Property ShowVertLines As Boolean = True
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowPreview As Boolean
        Public Property ShowViewCaption As Boolean
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowGroupExpandCollapseButtons As Boolean = True
        Public Property ShowFilterPanelMode As DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode
        Public Property ShowButtonMode As DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum
        Public Property RowAutoHeight As Boolean
        Public Property AnimationType As DevExpress.XtraGrid.Views.Base.GridAnimationType
        Public Property HeaderFilterButtonShowMode As Integer
        Public Property AllowCellMerge As Boolean
        Public Property AllowHtmlDrawHeaders As Boolean
        Public Property GroupDrawMode As Integer
        Public Property ShowHorizontalLines As DefaultBoolean
        Public Property ShowVerticalLines As DefaultBoolean
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsBehavior
        Friend Owner As GridView
        Private m_editable As Boolean = True
        Private m_readOnly As Boolean
        Public Property Editable As Boolean
            Get
                Return m_editable
            End Get
            Set(value As Boolean)
                m_editable = value
                Owner?.OnOptionsChanged()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return m_readOnly
            End Get
            Set(value As Boolean)
                m_readOnly = value
                Owner?.OnOptionsChanged()
            End Set
        End Property
        Public Property AllowIncrementalSearch As Boolean
        Public Property AutoPopulateColumns As Boolean = True
        Public Property AllowAddRows As DefaultBoolean
        Public Property AllowDeleteRows As DefaultBoolean
        Public Property EditorShowMode As EditorShowMode
        Public Property FocusLeaveOnTab As Boolean
        Public Property ImmediateUpdateRowPosition As Boolean = True
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property AutoExpandAllGroups As Boolean
        Public Property AllowFixedGroups As DefaultBoolean
        Public Property CopyToClipboardWithColumnHeaders As Boolean = True
        Public Property CacheValuesOnRowUpdating As Integer
        Public Property KeepFocusedRowOnUpdate As Boolean = True
        Public Property SmartVertScrollBar As Boolean = True
        Public Property AutoUpdateTotalSummary As Boolean = True
        Public Property AllowPartialRedrawOnScrolling As Boolean = True
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowRowSizing As Boolean
        Public Property AllowChangeColumnParent As Boolean
        Public Property CustomizationFormSearchBoxVisible As Boolean
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property InvertSelection As Boolean
        Public Property UseIndicatorForSelection As Boolean = True
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowDateTimeGroupIntervalItems As Boolean = True
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowAddNewSummaryItem As DefaultBoolean
        Public Property ShowGroupSummaryEditorItem As Boolean
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
        Public Property AutoMoveRowFocus As Boolean = True
        Public Property EnterMoveNextColumn As Boolean
        Public Property UseTabKey As Boolean = True
        Public Property UseOfficePageNavigation As Boolean = True
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsPrint
        Public Property AutoWidth As Boolean = True
        Public Property PrintHeader As Boolean = True
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property PrintHorzLines As Boolean = True
        Public Property PrintVertLines As Boolean = True
        Public Property PrintFilterInfo As Boolean
        Public Property PrintPreview As Boolean
        Public Property UsePrintStyles As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property PrintDetails As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
        Public Property AllowZoomDetail As Boolean = True
        Public Property SmartDetailExpand As Boolean = True
        Public Property AutoZoomDetail As Boolean
        Public Property AllowExpandEmptyDetails As Boolean
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
        Public Property ShowAllTableValuesInFilterPopup As Boolean
        Public Property UseNewCustomFilterDialog As Boolean
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridOptionsHint
        Public Property ShowCellHints As Boolean = True
        Public Property ShowColumnHeaderHints As Boolean = True
        Public Property ShowFooterHints As Boolean = True
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject()
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject()
        Public ReadOnly Property CustomizationFormHint As New AppearanceObject()
        Public ReadOnly Property DetailTip As New AppearanceObject()
        Public ReadOnly Property Empty As New AppearanceObject()
        Public ReadOnly Property EvenRow As New AppearanceObject()
        Public ReadOnly Property FilterCloseButton As New AppearanceObject()
        Public ReadOnly Property FilterPanel As New AppearanceObject()
        Public ReadOnly Property FixedLine As New AppearanceObject()
        Public ReadOnly Property FocusedCell As New AppearanceObject()
        Public ReadOnly Property FocusedRow As New AppearanceObject()
        Public ReadOnly Property FooterPanel As New AppearanceObject()
        Public ReadOnly Property GroupButton As New AppearanceObject()
        Public ReadOnly Property GroupFooter As New AppearanceObject()
        Public ReadOnly Property GroupPanel As New AppearanceObject()
        Public ReadOnly Property GroupRow As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property HideSelectionRow As New AppearanceObject()
        Public ReadOnly Property HorzLine As New AppearanceObject()
        Public ReadOnly Property OddRow As New AppearanceObject()
        Public ReadOnly Property Preview As New AppearanceObject()
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property RowSeparator As New AppearanceObject()
        Public ReadOnly Property SelectedRow As New AppearanceObject()
        Public ReadOnly Property TopNewRow As New AppearanceObject()
        Public ReadOnly Property VertLine As New AppearanceObject()
        Public ReadOnly Property ViewCaption As New AppearanceObject()
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As DevExpress.XtraGrid.Columns.GridColumn, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property CellValue As Object
            Get
                Return Column?.View?.GetRowCellValue(RowHandle, Column)
            End Get
        End Property
    End Class
    Public Delegate Sub RowCellStyleEventHandler(ByVal sender As Object, ByVal e As RowCellStyleEventArgs)

    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property HighPriority As Boolean
    End Class
    Public Delegate Sub RowStyleEventHandler(ByVal sender As Object, ByVal e As RowStyleEventArgs)

    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(ByVal e As MouseEventArgs, ByVal rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub RowClickEventHandler(ByVal sender As Object, ByVal e As RowClickEventArgs)

    Public Class InitNewRowEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
    End Class
    Public Delegate Sub InitNewRowEventHandler(ByVal sender As Object, ByVal e As InitNewRowEventArgs)

    Public Class CustomDrawEventArgs
        Inherits EventArgs
        Public Property Handled As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    ''' <summary>
    ''' GridHitTest has only these six members in this stub, whereas DevExpress defines many more
    ''' hit areas, such as the footer, the group panel and filter buttons, so code that tests for
    ''' those areas cannot be matched here.
    ''' </summary>
    Public Enum GridHitTest
        None
        Row
        RowCell
        Column
        RowIndicator
        EmptyRow
    End Enum

    Public Class GridHitInfo
        Public Property HitTest As GridHitTest
        Public Property RowHandle As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
        Public Property Column As DevExpress.XtraGrid.Columns.GridColumn
        Public ReadOnly Property InRow As Boolean
            Get
                Return HitTest = GridHitTest.Row OrElse HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.RowIndicator
            End Get
        End Property
        Public ReadOnly Property InRowCell As Boolean
            Get
                Return HitTest = GridHitTest.RowCell
            End Get
        End Property
        Public ReadOnly Property InColumn As Boolean
            Get
                Return HitTest = GridHitTest.Column
            End Get
        End Property
        Public ReadOnly Property InColumnPanel As Boolean
            Get
                Return HitTest = GridHitTest.Column
            End Get
        End Property
        Public ReadOnly Property IsValid As Boolean
            Get
                Return HitTest <> GridHitTest.None
            End Get
        End Property
    End Class
End Namespace
