' Stand-in for DevExpress WinForms (XtraGrid: GridControl, ColumnView, GridView), written from the callers
' in this program. The view works on the grid's DataSource (DataTable, DataView, DataSet + DataMember,
' BindingSource or a list): a row handle is the row's position in that list as shown (DataView order).
' The grid is drawn by a DataGridView over the view's visible columns; it edits the same rows, so rows
' added to a bound DataTable appear at once. Exports write the visible columns' display texts.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Text
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Enum ShowButtonModeEnum
        [Default]
        ShowAlways
        ShowForFocusedRow
        ShowForFocusedCell
        ShowOnlyInEditor
    End Enum

    Public Enum GridAnimationType
        [Default]
        NeverAnimate
        AnimateAllContent
        AnimateFocusedItem
    End Enum

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal prevFocusedColumn As GridColumn, ByVal focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn
            Me.FocusedColumn = focusedColumn
        End Sub
        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
    End Class
    Public Delegate Sub FocusedColumnChangedEventHandler(ByVal sender As Object, ByVal e As FocusedColumnChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class
    Public Delegate Sub CellValueChangedEventHandler(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(ByVal column As GridColumn, ByVal value As Object, ByVal displayText As String, ByVal listSourceRowIndex As Integer)
            Me.Column = column
            Me.Value = value
            Me.DisplayText = displayText
            Me.ListSourceRowIndex = listSourceRowIndex
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
        Public ReadOnly Property ListSourceRowIndex As Integer
    End Class
    Public Delegate Sub CustomColumnDisplayTextEventHandler(ByVal sender As Object, ByVal e As CustomColumnDisplayTextEventArgs)

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public Sub New(ByVal column As GridColumn, ByVal listSourceRowIndex As Integer, ByVal row As Object, ByVal value As Object, ByVal isGetData As Boolean)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.Row = row
            Me.Value = value
            Me.IsGetData = isGetData
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property Row As Object
        Public Property Value As Object
        Public ReadOnly Property IsGetData As Boolean
        Public ReadOnly Property IsSetData As Boolean
            Get
                Return Not IsGetData
            End Get
        End Property
    End Class
    Public Delegate Sub CustomColumnDataEventHandler(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs)

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class
    Public Delegate Sub BaseContainerValidateEditorEventHandler(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs)

    Public Class ValidateRowEventArgs
        Inherits EventArgs
        Public Sub New(ByVal rowHandle As Integer, ByVal row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class
    Public Delegate Sub ValidateRowEventHandler(ByVal sender As Object, ByVal e As ValidateRowEventArgs)

    ''' <summary>Base of the grid's views: owner grid, name, keyboard/mouse events.</summary>
    <DesignTimeVisible(False), ToolboxItem(False)>
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private m_grid As GridControl
        Protected m_init As Integer

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler
        Public Event DataSourceChanged As EventHandler

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ViewCaption As String = ""
        Public Property LevelName As String = ""
        Public Property PaintStyleName As String = ""
        Public Property DetailHeight As Integer = 350
        Public ReadOnly Property IsInitializing As Boolean
            Get
                Return m_init > 0
            End Get
        End Property

        Public Property GridControl As GridControl
            Get
                Return m_grid
            End Get
            Set(value As GridControl)
                If m_grid Is value Then Return
                m_grid = value
                If value IsNot Nothing Then
                    If Not value.ViewCollection.Contains(Me) Then value.ViewCollection.Add(Me)
                    If value.MainView Is Nothing Then value.MainView = Me
                End If
            End Set
        End Property

        Friend Sub RaiseClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend Sub RaiseDoubleClick(ByVal e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Friend Sub RaiseKeyDown(ByVal e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Friend Sub RaiseKeyPress(ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub
        Friend Sub RaiseKeyUp(ByVal e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub
        Friend Sub RaiseMouseDown(ByVal e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub
        Friend Sub RaiseMouseUp(ByVal e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
        End Sub
        Friend Sub RaiseGotFocus()
            RaiseEvent GotFocus(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseLostFocus()
            RaiseEvent LostFocus(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseDataSourceChanged()
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub
        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            If m_init > 0 Then m_init -= 1
        End Sub
        ''' <summary>
        ''' BeginUpdate shares the counter with BeginInit. While it is held, GetVisibleIndex and
        ''' VisibleColumns read pending positions, and EndUpdate reruns EndInit's rebuild of the
        ''' visible columns. In DevExpress, BeginUpdate and EndUpdate only lock visual updates of
        ''' the view.
        ''' </summary>
        Public Sub BeginUpdate()
            m_init += 1
        End Sub
        Public Overridable Sub EndUpdate()
            EndInit()
        End Sub
        ''' <summary>
        ''' BeginDataUpdate has an empty body here, so no data change is held back until
        ''' EndDataUpdate. In DevExpress it suspends the view's response to data changes until the
        ''' matching EndDataUpdate.
        ''' </summary>
        Public Sub BeginDataUpdate()
        End Sub
        Public Sub EndDataUpdate()
            RefreshData()
        End Sub
        Public Overridable Sub RefreshData()
            m_grid?.RequestRefresh()
        End Sub
        Public Sub LayoutChanged()
            m_grid?.RequestRefresh()
        End Sub
        Public Sub Focus()
            m_grid?.Focus()
        End Sub
        Public Sub Invalidate()
            m_grid?.Invalidate(True)
        End Sub
        Public ReadOnly Property IsFocusedView As Boolean
            Get
                Return m_grid IsNot Nothing AndAlso m_grid.ContainsFocus
            End Get
        End Property
    End Class

    ''' <summary>A view with columns over the grid's data: row/column access, focus and editing.</summary>
    Public Class ColumnView
        Inherits BaseView

        Private ReadOnly m_columns As GridColumnCollection
        Private ReadOnly m_visible As New List(Of GridColumn)
        Private m_focusedRow As Integer = 0
        Private m_focusedColumn As GridColumn
        Private ReadOnly m_unbound As New Dictionary(Of Object, Dictionary(Of GridColumn, Object))

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event CustomUnboundColumnData As CustomColumnDataEventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ValidatingEditor As BaseContainerValidateEditorEventHandler
        Public Event ValidateRow As ValidateRowEventHandler
        Public Event RowUpdated As EventHandler
        Public Event RowCountChanged As EventHandler
        Public Event ColumnWidthChanged As EventHandler
        Public Event ColumnPositionChanged As EventHandler
        Public Event SelectionChanged As EventHandler
        Public Event EndSorting As EventHandler
        Public Event ColumnFilterChanged As EventHandler

        Public Sub New()
            m_columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return m_columns
            End Get
        End Property

        ''' <summary>
        ''' ActiveFilterString and ActiveFilterEnabled are only stored, and nothing in this stub
        ''' filters rows by them. DevExpress shows only the rows that match an enabled active
        ''' filter.
        ''' </summary>
        Public Property ActiveFilterString As String = ""
        Public Property ActiveFilterEnabled As Boolean = True

        ' ---- visible columns ----
        Friend Sub OnColumnAdded(ByVal c As GridColumn)
            If m_init = 0 AndAlso c.PendingVisibleIndex >= 0 Then
                SetVisibleIndex(c, c.PendingVisibleIndex)
            End If
            OnColumnChanged(c)
        End Sub

        Friend Sub OnColumnRemoved(ByVal c As GridColumn)
            c.PendingVisibleIndex = GetVisibleIndex(c)
            m_visible.Remove(c)
            If m_focusedColumn Is c Then m_focusedColumn = Nothing
            OnColumnChanged(c)
        End Sub

        Friend Function GetVisibleIndex(ByVal c As GridColumn) As Integer
            If m_init > 0 Then Return c.PendingVisibleIndex
            Return m_visible.IndexOf(c)
        End Function

        ''' <summary>Moves a column to a visible position (shifting the others), or hides it with -1.</summary>
        Friend Sub SetVisibleIndex(ByVal c As GridColumn, ByVal index As Integer)
            If m_init > 0 Then
                c.PendingVisibleIndex = If(index = Integer.MaxValue, 10000 + c.AddOrder, index)
                Return
            End If
            m_visible.Remove(c)
            If index >= 0 Then m_visible.Insert(Math.Min(index, m_visible.Count), c)
            c.PendingVisibleIndex = m_visible.IndexOf(c)
            OnColumnChanged(c)
            RaiseEvent ColumnPositionChanged(c, EventArgs.Empty)
        End Sub

        Public Overrides Sub BeginInit()
            If m_init = 0 Then
                For Each c As GridColumn In m_columns
                    c.PendingVisibleIndex = m_visible.IndexOf(c)
                Next
            End If
            MyBase.BeginInit()
        End Sub

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            If m_init = 0 Then
                m_visible.Clear()
                Dim vis = m_columns.Cast(Of GridColumn)().Where(Function(c) c.PendingVisibleIndex >= 0).OrderBy(Function(c) c.PendingVisibleIndex).ThenBy(Function(c) c.AddOrder).ToList()
                m_visible.AddRange(vis)
                GridControl?.RequestRefresh()
            End If
        End Sub

        Public ReadOnly Property VisibleColumns As IList(Of GridColumn)
            Get
                If m_init > 0 Then Return m_columns.Cast(Of GridColumn)().Where(Function(c) c.PendingVisibleIndex >= 0).OrderBy(Function(c) c.PendingVisibleIndex).ToList()
                Return m_visible.AsReadOnly()
            End Get
        End Property

        Friend Overridable Sub OnColumnChanged(ByVal c As GridColumn)
            If m_init = 0 Then GridControl?.RequestRefresh()
        End Sub

        ''' <summary>
        ''' Sorting one column here clears the sort order of every other column, and ApplySort
        ''' orders only DataView sources. In DevExpress, setting a column's SortOrder adds it to the
        ''' existing sort, and rows are sorted whatever list the grid is bound to.
        ''' </summary>
        Friend Sub OnColumnSortChanged(ByVal c As GridColumn)
            If m_init > 0 Then Return
            For Each other As GridColumn In m_columns
                If other IsNot c AndAlso c.SortOrder <> ColumnSortOrder.None Then other.SetSortOrderSilently(ColumnSortOrder.None)
            Next
            ApplySort()
            RaiseEvent EndSorting(Me, EventArgs.Empty)
        End Sub

        Friend Sub ApplySort()
            Dim dv = TryCast(DataList, DataView)
            If dv Is Nothing Then Return
            Dim parts As New List(Of String)
            For Each c As GridColumn In m_columns
                If c.SortOrder <> ColumnSortOrder.None AndAlso dv.Table.Columns.Contains(c.FieldName) Then
                    parts.Add("[" & c.FieldName.Replace("]", "\]") & "]" & If(c.SortOrder = ColumnSortOrder.Descending, " DESC", " ASC"))
                End If
            Next
            Dim s = String.Join(", ", parts)
            If dv.Sort <> s Then dv.Sort = s
        End Sub

        Public Sub ClearSorting()
            For Each c As GridColumn In m_columns
                c.SetSortOrderSilently(ColumnSortOrder.None)
            Next
            ApplySort()
        End Sub

        Public Sub PopulateColumns()
            m_columns.Clear()
            m_visible.Clear()
            Dim names = ListSourceHelper.GetFieldNames(DataList)
            For Each n In names
                Dim c As New GridColumn() With {.FieldName = n, .Caption = n, .Name = "col" & n}
                m_columns.Add(c)
                If m_init = 0 Then SetVisibleIndex(c, Integer.MaxValue) Else c.PendingVisibleIndex = 10000 + c.AddOrder
            Next
        End Sub

        ' ---- data ----
        ''' <summary>The rows as shown: a DataView for table sources, the list itself otherwise.</summary>
        Public ReadOnly Property DataList As IList
            Get
                If GridControl Is Nothing Then Return Nothing
                Return GridControl.DataList
            End Get
        End Property

        Public ReadOnly Property DataSource As Object
            Get
                Return GridControl?.DataSource
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Dim l = DataList
                Return If(l Is Nothing, 0, l.Count)
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Function IsValidRowHandle(ByVal rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        Public Function IsDataRow(ByVal rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        Public Function IsNewItemRow(ByVal rowHandle As Integer) As Boolean
            Return rowHandle = Global.DevExpress.XtraGrid.GridControl.NewItemRowHandle
        End Function

        Public Function IsFilterRow(ByVal rowHandle As Integer) As Boolean
            Return rowHandle = Global.DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
        End Function

        Public Function GetRow(ByVal rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return DataList(rowHandle)
        End Function

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim r = GetRow(rowHandle)
            If TypeOf r Is DataRowView Then Return DirectCast(r, DataRowView).Row
            Return TryCast(r, DataRow)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(FocusedRowHandle)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetDataSourceRowIndex(ByVal rowHandle As Integer) As Integer
            Dim dr = GetDataRow(rowHandle)
            If dr IsNot Nothing Then Return dr.Table.Rows.IndexOf(dr)
            Return rowHandle
        End Function

        Public Function GetRowHandle(ByVal dataSourceIndex As Integer) As Integer
            Dim dv = TryCast(DataList, DataView)
            If dv Is Nothing Then Return dataSourceIndex
            If dataSourceIndex < 0 OrElse dataSourceIndex >= dv.Table.Rows.Count Then Return Global.DevExpress.XtraGrid.GridControl.InvalidRowHandle
            Dim target = dv.Table.Rows(dataSourceIndex)
            For i As Integer = 0 To dv.Count - 1
                If dv(i).Row Is target Then Return i
            Next
            Return Global.DevExpress.XtraGrid.GridControl.InvalidRowHandle
        End Function

        Public Function GetVisibleRowHandle(ByVal visibleIndex As Integer) As Integer
            Return If(IsValidRowHandle(visibleIndex), visibleIndex, Global.DevExpress.XtraGrid.GridControl.InvalidRowHandle)
        End Function

        Public Function GetVisibleIndex(ByVal rowHandle As Integer) As Integer
            Return If(IsValidRowHandle(rowHandle), rowHandle, -1)
        End Function

        Friend Function IsBoundField(ByVal field As String) As Boolean
            If String.IsNullOrEmpty(field) Then Return False
            Dim l = DataList
            If l Is Nothing Then Return False
            If TypeOf l Is DataView Then Return DirectCast(l, DataView).Table.Columns.Contains(field)
            Return ListSourceHelper.GetFieldNames(l).Any(Function(n) String.Equals(n, field, StringComparison.OrdinalIgnoreCase))
        End Function

        Friend Function GetColumnType(ByVal c As GridColumn) As Type
            Dim dv = TryCast(DataList, DataView)
            If dv IsNot Nothing AndAlso dv.Table.Columns.Contains(c.FieldName) Then Return dv.Table.Columns(c.FieldName).DataType
            Select Case c.UnboundType
                Case UnboundColumnType.Boolean : Return GetType(Boolean)
                Case UnboundColumnType.DateTime : Return GetType(Date)
                Case UnboundColumnType.Decimal : Return GetType(Decimal)
                Case UnboundColumnType.Integer : Return GetType(Integer)
                Case UnboundColumnType.String : Return GetType(String)
            End Select
            Return GetType(Object)
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            If column Is Nothing Then Return Nothing
            If rowHandle = Global.DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Return GridControl?.GetFilterText(column)
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return Nothing
            If IsBoundField(column.FieldName) Then Return ListSourceHelper.GetValue(row, column.FieldName)
            Dim stored As Object = Nothing
            Dim key = RowKey(row)
            If m_unbound.ContainsKey(key) AndAlso m_unbound(key).ContainsKey(column) Then stored = m_unbound(key)(column)
            Dim e As New CustomColumnDataEventArgs(column, GetDataSourceRowIndex(rowHandle), row, stored, True)
            RaiseEvent CustomUnboundColumnData(Me, e)
            Return e.Value
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            Dim c = m_columns.ColumnByFieldName(fieldName)
            If c IsNot Nothing Then Return GetRowCellValue(rowHandle, c)
            Dim row = GetRow(rowHandle)
            Return If(row Is Nothing, Nothing, ListSourceHelper.GetValue(row, fieldName))
        End Function

        Private Shared Function RowKey(ByVal row As Object) As Object
            If TypeOf row Is DataRowView Then Return DirectCast(row, DataRowView).Row
            Return row
        End Function

        ''' <summary>Display text of a cell: DisplayFormat, else the column editor's text, else the value ("" for none).</summary>
        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            If column Is Nothing Then Return ""
            Return FormatCellValue(rowHandle, column, GetRowCellValue(rowHandle, column))
        End Function

        Public Function GetRowCellDisplayText(ByVal rowHandle As Integer, ByVal fieldName As String) As String
            Dim c = m_columns.ColumnByFieldName(fieldName)
            If c Is Nothing Then
                Dim v = GetRowCellValue(rowHandle, fieldName)
                Return If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v, CultureInfo.CurrentCulture))
            End If
            Return GetRowCellDisplayText(rowHandle, c)
        End Function

        Friend Function FormatCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object) As String
            Dim text As String
            If value Is Nothing OrElse IsDBNull(value) Then
                text = ""
            ElseIf column.DisplayFormat.FormatType <> FormatType.None AndAlso Not String.IsNullOrEmpty(column.DisplayFormat.FormatString) Then
                text = column.DisplayFormat.GetDisplayText(value)
            ElseIf column.ColumnEdit IsNot Nothing AndAlso Not TypeOf column.ColumnEdit Is RepositoryItemCheckEdit Then
                text = column.ColumnEdit.GetDisplayText(value)
            ElseIf TypeOf value Is Date Then
                text = CDate(value).ToString("d", CultureInfo.CurrentCulture)
            Else
                text = Convert.ToString(value, CultureInfo.CurrentCulture)
            End If
            Dim e As New CustomColumnDisplayTextEventArgs(column, value, text, rowHandle)
            RaiseEvent CustomColumnDisplayText(Me, e)
            If column.ColumnEdit IsNot Nothing Then e.DisplayText = column.ColumnEdit.RaiseCustomDisplayText(value, e.DisplayText)
            Return If(e.DisplayText, "")
        End Function

        ''' <summary>Writes a value to the underlying row ("" or Nothing become DBNull for non-text fields).</summary>
        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            If column Is Nothing Then Return
            If rowHandle = Global.DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
                GridControl?.SetFilterText(column, If(value Is Nothing OrElse IsDBNull(value), "", Convert.ToString(value)))
                Return
            End If
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, column, value))
            If IsBoundField(column.FieldName) Then
                WriteValue(row, column.FieldName, value)
            Else
                Dim key = RowKey(row)
                If Not m_unbound.ContainsKey(key) Then m_unbound(key) = New Dictionary(Of GridColumn, Object)
                m_unbound(key)(column) = value
                Dim e As New CustomColumnDataEventArgs(column, GetDataSourceRowIndex(rowHandle), row, value, False)
                RaiseEvent CustomUnboundColumnData(Me, e)
                GridControl?.InvalidateRows()
            End If
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String, ByVal value As Object)
            Dim c = m_columns.ColumnByFieldName(fieldName)
            If c IsNot Nothing Then
                SetRowCellValue(rowHandle, c, value)
            Else
                Dim row = GetRow(rowHandle)
                If row IsNot Nothing Then WriteValue(row, fieldName, value)
            End If
        End Sub

        Private Shared Sub WriteValue(ByVal row As Object, ByVal field As String, ByVal value As Object)
            If TypeOf row Is DataRowView Then
                Dim dr = DirectCast(row, DataRowView).Row
                Dim dc = dr.Table.Columns(field)
                If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso dc.DataType IsNot GetType(String)) Then
                    dr(dc) = DBNull.Value
                ElseIf dc.DataType Is GetType(Boolean) AndAlso TypeOf value Is String Then
                    Dim s = CStr(value).Trim()
                    dr(dc) = (s = "1" OrElse String.Equals(s, "True", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(s, "Checked", StringComparison.OrdinalIgnoreCase))
                Else
                    dr(dc) = value
                End If
                Return
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(field, True)
            If p IsNot Nothing AndAlso Not p.IsReadOnly Then p.SetValue(row, If(value Is Nothing, Nothing, Convert.ChangeType(value, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType), CultureInfo.CurrentCulture)))
        End Sub

        Public Sub DeleteRow(ByVal rowHandle As Integer)
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return
            If TypeOf row Is DataRowView Then
                DirectCast(row, DataRowView).Delete()
            Else
                Dim l = DataList
                If l IsNot Nothing AndAlso Not l.IsReadOnly AndAlso Not l.IsFixedSize Then l.RemoveAt(rowHandle)
            End If
            RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            GridControl?.InvalidateRows()
        End Sub

        Public Sub DeleteSelectedRows()
            Dim rows = GetSelectedRows().OrderByDescending(Function(r) r).ToList()
            For Each r In rows
                DeleteRow(r)
            Next
        End Sub

        Public Event InitNewRow As DevExpress.XtraGrid.Views.Grid.InitNewRowEventHandler

        ''' <summary>Appends a new row to the data source and focuses it.</summary>
        Public Sub AddNewRow()
            ' Only a DataView source gets a new row here; any other source returns at once. The
            ' row is added to the table immediately and focused by its position. DevExpress also
            ' adds rows to other bindable lists and keeps the new row under
            ' GridControl.NewItemRowHandle until it is posted.
            Dim dv = TryCast(DataList, DataView)
            If dv Is Nothing Then Return
            Dim dr = dv.Table.NewRow()
            dv.Table.Rows.Add(dr)
            Dim h As Integer = -1
            For i As Integer = 0 To dv.Count - 1
                If dv(i).Row Is dr Then h = i
            Next
            If h >= 0 Then
                FocusedRowHandle = h
                RaiseEvent InitNewRow(Me, New DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs(h))
            End If
            RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub

        Public Function UpdateCurrentRow() As Boolean
            PostEditor()
            Dim r = GetFocusedRow()
            If TypeOf r Is DataRowView Then
                Dim e As New ValidateRowEventArgs(FocusedRowHandle, r)
                RaiseEvent ValidateRow(Me, e)
                If Not e.Valid Then Return False
                DirectCast(r, DataRowView).EndEdit()
                RaiseEvent RowUpdated(Me, EventArgs.Empty)
            End If
            Return True
        End Function

        ''' <summary>
        ''' PostEditor always returns True here without raising ValidatingEditor. In DevExpress it
        ''' validates the editor's value and returns False when the value is rejected.
        ''' </summary>
        Public Function PostEditor() As Boolean
            GridControl?.CommitEdit()
            Return True
        End Function

        Public Sub CloseEditor()
            GridControl?.CommitEdit()
            GridControl?.EndEdit()
        End Sub

        Public Sub HideEditor()
            GridControl?.CancelEdit()
        End Sub

        Public Sub ShowEditor()
            Dim e As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, e)
            If e.Cancel Then Return
            GridControl?.ShowEditor()
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseHiddenEditor()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub

        Friend Function RaiseValidatingEditor(ByVal value As Object, ByRef errorText As String) As Boolean
            Dim e As New BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, e)
            errorText = e.ErrorText
            Return e.Valid
        End Function

        Friend Sub RaiseCellValueChanged(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        Friend Sub RaiseColumnWidthChanged(ByVal c As GridColumn)
            RaiseEvent ColumnWidthChanged(c, EventArgs.Empty)
        End Sub

        Friend Sub RaiseRowCountChanged()
            RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseSelectionChanged()
            RaiseEvent SelectionChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseColumnFilterChanged()
            RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
        End Sub

        ' ---- focus ----
        ''' <summary>The focused row; Global.DevExpress.XtraGrid.GridControl.InvalidRowHandle when there are no rows.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                If m_focusedRow = Global.DevExpress.XtraGrid.GridControl.AutoFilterRowHandle OrElse m_focusedRow = Global.DevExpress.XtraGrid.GridControl.NewItemRowHandle Then Return m_focusedRow
                Dim n = RowCount
                If n = 0 Then Return Global.DevExpress.XtraGrid.GridControl.InvalidRowHandle
                If m_focusedRow < 0 Then Return 0
                If m_focusedRow >= n Then Return n - 1
                Return m_focusedRow
            End Get
            Set(value As Integer)
                SetFocusedRow(value, True)
            End Set
        End Property

        Friend Sub SetFocusedRow(ByVal value As Integer, ByVal moveGrid As Boolean)
            Dim prev = FocusedRowHandle
            m_focusedRow = value
            If moveGrid Then GridControl?.MoveCurrentRow(value)
            Dim now = FocusedRowHandle
            If now <> prev Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, now))
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                Return m_focusedColumn
            End Get
            Set(value As GridColumn)
                SetFocusedColumn(value, True)
            End Set
        End Property

        Friend Sub SetFocusedColumn(ByVal value As GridColumn, ByVal moveGrid As Boolean)
            If m_focusedColumn Is value Then Return
            Dim prev = m_focusedColumn
            m_focusedColumn = value
            If moveGrid Then GridControl?.MoveCurrentColumn(value)
            RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, value))
        End Sub

        Public Property FocusedValue As Object
            Get
                Return GetFocusedValue()
            End Get
            Set(value As Object)
                SetFocusedValue(value)
            End Set
        End Property

        Public Function GetFocusedValue() As Object
            Return GetRowCellValue(FocusedRowHandle, m_focusedColumn)
        End Function

        Public Sub SetFocusedValue(ByVal value As Object)
            If GridControl IsNot Nothing AndAlso GridControl.IsEditing Then GridControl.CancelEdit()
            SetRowCellValue(FocusedRowHandle, m_focusedColumn, value)
        End Sub

        Public Function GetFocusedDisplayText() As String
            Return GetRowCellDisplayText(FocusedRowHandle, m_focusedColumn)
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function
        Public Function GetFocusedRowCellValue(ByVal fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function
        Public Function GetFocusedRowCellDisplayText(ByVal column As GridColumn) As String
            Return GetRowCellDisplayText(FocusedRowHandle, column)
        End Function
        Public Function GetFocusedRowCellDisplayText(ByVal fieldName As String) As String
            Return GetRowCellDisplayText(FocusedRowHandle, fieldName)
        End Function
        Public Sub SetFocusedRowCellValue(ByVal column As GridColumn, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub
        Public Sub SetFocusedRowCellValue(ByVal fieldName As String, ByVal value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Function IsFirstRow() As Boolean
            Return FocusedRowHandle = 0
        End Function
        Public ReadOnly Property IsFirstRowFocused As Boolean
            Get
                Return FocusedRowHandle = 0
            End Get
        End Property
        Public ReadOnly Property IsLastRow As Boolean
            Get
                Return RowCount > 0 AndAlso FocusedRowHandle = RowCount - 1
            End Get
        End Property
        Public ReadOnly Property IsEditing As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.IsEditing
            End Get
        End Property

        Public Sub MoveFirst()
            If RowCount > 0 Then FocusedRowHandle = 0
        End Sub
        Public Sub MoveLast()
            If RowCount > 0 Then FocusedRowHandle = RowCount - 1
        End Sub
        Public Sub MoveNext()
            If FocusedRowHandle < RowCount - 1 Then FocusedRowHandle = FocusedRowHandle + 1
        End Sub
        Public Sub MovePrev()
            If FocusedRowHandle > 0 Then FocusedRowHandle = FocusedRowHandle - 1
        End Sub
        Public Sub MoveBy(ByVal delta As Integer)
            Dim n = FocusedRowHandle + delta
            If RowCount > 0 Then FocusedRowHandle = Math.Max(0, Math.Min(RowCount - 1, n))
        End Sub

        ''' <summary>Row handle of the first row whose field equals the value (compared as text too).</summary>
        Public Function LocateByValue(ByVal fieldName As String, ByVal value As Object) As Integer
            For i As Integer = 0 To RowCount - 1
                Dim v = GetRowCellValue(i, fieldName)
                If Object.Equals(v, value) OrElse (v IsNot Nothing AndAlso value IsNot Nothing AndAlso Convert.ToString(v) = Convert.ToString(value)) Then Return i
            Next
            Return Global.DevExpress.XtraGrid.GridControl.InvalidRowHandle
        End Function
        Public Function LocateByValue(ByVal startRowHandle As Integer, ByVal column As GridColumn, ByVal value As Object) As Integer
            For i As Integer = Math.Max(0, startRowHandle) To RowCount - 1
                Dim v = GetRowCellValue(i, column)
                If Object.Equals(v, value) OrElse (v IsNot Nothing AndAlso value IsNot Nothing AndAlso Convert.ToString(v) = Convert.ToString(value)) Then Return i
            Next
            Return Global.DevExpress.XtraGrid.GridControl.InvalidRowHandle
        End Function

        ' ---- selection ----
        Public Function GetSelectedRows() As Integer()
            If GridControl Is Nothing Then Return New Integer() {}
            Dim rows = GridControl.SelectedRowHandles()
            If rows.Length = 0 AndAlso IsValidRowHandle(FocusedRowHandle) Then Return New Integer() {FocusedRowHandle}
            Return rows
        End Function
        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property
        Public Sub SelectRow(ByVal rowHandle As Integer)
            GridControl?.SelectRowCore(rowHandle, True)
        End Sub
        Public Sub UnselectRow(ByVal rowHandle As Integer)
            GridControl?.SelectRowCore(rowHandle, False)
        End Sub
        Public Sub SelectAll()
            For i As Integer = 0 To RowCount - 1
                SelectRow(i)
            Next
        End Sub
        Public Sub ClearSelection()
            GridControl?.ClearSelectionCore()
        End Sub
        Public Function IsRowSelected(ByVal rowHandle As Integer) As Boolean
            Return GetSelectedRows().Contains(rowHandle)
        End Function

        Public Sub ClearColumnsFilter()
            GridControl?.ClearFilters()
        End Sub

        ' ---- summaries ----
        Friend Function ComputeSummary(ByVal column As GridColumn, ByVal type As SummaryItemType, ByVal field As String) As Object
            Dim n = RowCount
            If type = SummaryItemType.Count Then Return n
            If type = SummaryItemType.None OrElse type = SummaryItemType.Custom Then Return Nothing
            Dim values As New List(Of Object)
            For i As Integer = 0 To n - 1
                Dim v = If(column IsNot Nothing AndAlso String.Equals(field, column.FieldName, StringComparison.OrdinalIgnoreCase), GetRowCellValue(i, column), GetRowCellValue(i, field))
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then values.Add(v)
            Next
            Select Case type
                Case SummaryItemType.Sum, SummaryItemType.Average
                    Dim total As Decimal = 0
                    For Each v In values
                        Dim d As Decimal
                        If TypeOf v Is IConvertible AndAlso Decimal.TryParse(Convert.ToString(v, CultureInfo.CurrentCulture), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then total += d
                    Next
                    If type = SummaryItemType.Sum Then Return total
                    Return If(values.Count = 0, 0D, total / values.Count)
                Case SummaryItemType.Min, SummaryItemType.Max
                    If values.Count = 0 Then Return Nothing
                    Dim best = values(0)
                    For Each v In values
                        Dim c As Integer
                        Try
                            c = Comparer.Default.Compare(v, best)
                        Catch ex As ArgumentException
                            c = 0
                        End Try
                        If (type = SummaryItemType.Min AndAlso c < 0) OrElse (type = SummaryItemType.Max AndAlso c > 0) Then best = v
                    Next
                    Return best
            End Select
            Return Nothing
        End Function

        ' ---- scrolling ----
        Public Property TopRowIndex As Integer
            Get
                If GridControl Is Nothing Then Return 0
                Return GridControl.TopRowIndexCore
            End Get
            Set(value As Integer)
                If GridControl IsNot Nothing Then GridControl.TopRowIndexCore = value
            End Set
        End Property

        ' ---- output ----
        Friend Function BuildTable() As DevExpress.XtraPrinting.SimpleTable
            Dim t As New DevExpress.XtraPrinting.SimpleTable()
            Dim cols = VisibleColumns.ToList()
            For Each c In cols
                t.Headers.Add(c.GetTextCaption())
                t.Widths.Add(c.Width)
                Dim ty = GetColumnType(c)
                t.RightAligned.Add(ty Is GetType(Decimal) OrElse ty Is GetType(Double) OrElse ty Is GetType(Single) OrElse ty Is GetType(Integer) OrElse ty Is GetType(Long) OrElse ty Is GetType(Short))
            Next
            For r As Integer = 0 To RowCount - 1
                Dim cells As New List(Of String)
                For Each c In cols
                    cells.Add(GetRowCellDisplayText(r, c))
                Next
                t.Rows.Add(cells)
            Next
            Dim hasSummary As Boolean = False
            Dim sums As New List(Of String)
            For Each c In cols
                Dim s = c.SummaryItem.SummaryText
                If s <> "" Then hasSummary = True
                sums.Add(s)
            Next
            If hasSummary Then t.Footer = sums
            t.Title = ViewCaption
            Return t
        End Function

        Public Sub ExportToXls(ByVal filePath As String)
            DevExpress.XtraPrinting.SimpleExporter.WriteXls(BuildTable(), filePath)
        End Sub
        ''' <summary>
        ''' ExportToXlsx calls the same writer as ExportToXls, so both files get the same content.
        ''' DevExpress writes an Office Open XML workbook for XLSX.
        ''' </summary>
        Public Sub ExportToXlsx(ByVal filePath As String)
            DevExpress.XtraPrinting.SimpleExporter.WriteXls(BuildTable(), filePath)
        End Sub
        Public Sub ExportToPdf(ByVal filePath As String)
            DevExpress.XtraPrinting.SimpleExporter.WritePdf(BuildTable(), filePath)
        End Sub
        Public Sub ExportToRtf(ByVal filePath As String)
            DevExpress.XtraPrinting.SimpleExporter.WriteRtf(BuildTable(), filePath)
        End Sub
        Public Sub ExportToHtml(ByVal filePath As String)
            DevExpress.XtraPrinting.SimpleExporter.WriteHtml(BuildTable(), filePath)
        End Sub
        Public Sub ExportToText(ByVal filePath As String)
            DevExpress.XtraPrinting.SimpleExporter.WriteText(BuildTable(), filePath, vbTab)
        End Sub
        Public Sub ExportToCsv(ByVal filePath As String)
            DevExpress.XtraPrinting.SimpleExporter.WriteText(BuildTable(), filePath, ";")
        End Sub
        Public Sub ExportToXls(ByVal stream As IO.Stream)
            Dim tmp = IO.Path.GetTempFileName()
            ExportToXls(tmp)
            Dim bytes = IO.File.ReadAllBytes(tmp)
            stream.Write(bytes, 0, bytes.Length)
            IO.File.Delete(tmp)
        End Sub

        Public Sub ShowPrintPreview()
            DevExpress.XtraPrinting.SimplePreview.Show(BuildTable(), If(GridControl?.FindForm()?.Text, ""))
        End Sub
        Public Sub Print()
            DevExpress.XtraPrinting.SimplePreview.Print(BuildTable())
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>The usual table view of a grid.</summary>
    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView

        Private ReadOnly m_optView As New GridOptionsView()
        Private ReadOnly m_optBehavior As New GridOptionsBehavior()
        Private m_groupPanelText As String = ""

        Public Event TopRowChanged As EventHandler
        Public Event LeftCoordChanged As EventHandler
        Public Event RowClick As RowClickEventHandler
        Public Event RowCellClick As RowClickEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event CustomRowCellEdit As EventHandler

        Public Sub New()
            m_optView.Owner = Me
            m_optBehavior.Owner = Me
        End Sub
        Public Sub New(ByVal grid As GridControl)
            Me.New()
            GridControl = grid
        End Sub

        Public ReadOnly Property OptionsView As GridOptionsView
            Get
                Return m_optView
            End Get
        End Property
        Public ReadOnly Property OptionsBehavior As GridOptionsBehavior
            Get
                Return m_optBehavior
            End Get
        End Property
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu()
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail()
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter()
        Public ReadOnly Property OptionsHint As New GridOptionsHint()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public ReadOnly Property AppearancePrint As New GridViewAppearances()
        Public ReadOnly Property GroupSummary As New List(Of GridSummaryItem)
        Public ReadOnly Property FormatConditions As New List(Of Object)
        Public ReadOnly Property SortInfo As New List(Of Object)
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus
        Public Property RowHeight As Integer = -1
        Public Property IndicatorWidth As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property FooterPanelHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property FixedLineWidth As Integer = 2
        Public Property LevelIndent As Integer = -1
        Public Property PreviewFieldName As String = ""
        Public Property PreviewIndent As Integer = -1
        Public Property BestFitMaxRowCount As Integer = -1
        Public Property GroupFormat As String = ""
        Public Property HorzScrollVisibility As DevExpress.XtraGrid.Views.Base.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Public Property VertScrollVisibility As DevExpress.XtraGrid.Views.Base.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Public Property ScrollStyle As Integer
        Public Property ViewCaptionHeight As Integer = -1
        ''' <summary>
        ''' GroupCount is only stored, and no rows are ever grouped in this stub. In DevExpress a
        ''' non-zero GroupCount groups the view's rows by that many columns.
        ''' </summary>
        Public Property GroupCount As Integer

        Public Property GroupPanelText As String
            Get
                Return m_groupPanelText
            End Get
            Set(value As String)
                m_groupPanelText = If(value, "")
                OnOptionsChanged()
            End Set
        End Property

        Friend Sub OnOptionsChanged()
            If m_init = 0 Then GridControl?.RequestRefresh()
        End Sub

        Public Property LeftCoord As Integer
            Get
                If GridControl Is Nothing Then Return 0
                Return GridControl.LeftCoordCore
            End Get
            Set(value As Integer)
                If GridControl IsNot Nothing Then GridControl.LeftCoordCore = value
            End Set
        End Property

        Friend Sub RaiseTopRowChanged()
            RaiseEvent TopRowChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseLeftCoordChanged()
            RaiseEvent LeftCoordChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub RaiseRowClick(ByVal e As RowClickEventArgs)
            RaiseEvent RowCellClick(Me, e)
            RaiseEvent RowClick(Me, e)
        End Sub
        Friend Function GetRowStyle(ByVal rowHandle As Integer, ByVal column As DevExpress.XtraGrid.Columns.GridColumn) As AppearanceObject
            Dim app As New AppearanceObject()
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, app))
            If column IsNot Nothing Then RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(rowHandle, column, app))
            Return app
        End Function

        ''' <summary>
        ''' BestFitColumns has an empty body and leaves every width unchanged. DevExpress resizes
        ''' each column to fit its content.
        ''' </summary>
        Public Sub BestFitColumns()
        End Sub
        ''' <summary>
        ''' ExpandAllGroups and CollapseAllGroups do nothing here, as there are no group rows. In
        ''' DevExpress they expand or collapse every group row.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub
        Public Sub CollapseAllGroups()
        End Sub
        ''' <summary>
        ''' ShowCustomization and HideCustomization have empty bodies. DevExpress opens and closes
        ''' the view's Customization Form.
        ''' </summary>
        Public Sub ShowCustomization()
        End Sub
        Public Sub HideCustomization()
        End Sub
        ''' <summary>
        ''' IsGroupRow gives False for every handle here, while DevExpress gives True for handles of
        ''' group rows.
        ''' </summary>
        Public Function IsGroupRow(ByVal rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Function CalcHitInfo(ByVal pt As Point) As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            If GridControl Is Nothing Then Return New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo()
            Return GridControl.CalcHitInfo(pt)
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class GridBand
        Inherits Component
        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property VisibleIndex As Integer
        Public Property Width As Integer
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
    End Class

    Public Class BandedGridColumn
        Inherits DevExpress.XtraGrid.Columns.GridColumn
    End Class

    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView
        Public ReadOnly Property Bands As New List(Of GridBand)
    End Class
End Namespace
