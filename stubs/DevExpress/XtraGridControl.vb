' Stand-in for DevExpress WinForms (XtraGrid.GridControl), written from the callers in this program.
' The control shows its main GridView with a DataGridView bound to the same list the view reads, plus
' the optional group-panel caption, auto-filter row (one text box per column) and summary footer.
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Grid control that shows its main view through a docked DataGridView bound to the list
    ''' resolved from DataSource and DataMember, with a group-panel caption, an auto-filter row of
    ''' text boxes and a summary footer around it. Setting the view, the source or the member marks
    ''' the control dirty. The column rebuild is then posted once through BeginInvoke, or runs when
    ''' the handle is created, and is held back while BeginInit or BeginUpdate calls are open.
    ''' Changes of cell, edit and key in the DataGridView are relayed back to the view; the flag
    ''' m_syncing stops the control's own moves from echoing back.
    ''' </summary>
    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)
        Public Sub AddRange(ByVal views() As BaseView)
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New List(Of GridLevelNode)
    End Class

    Public Class NavigatorButton
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Hint As String = ""
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton()
        Public ReadOnly Property Prev As New NavigatorButton()
        Public ReadOnly Property PrevPage As New NavigatorButton()
        Public ReadOnly Property [Next] As New NavigatorButton()
        Public ReadOnly Property NextPage As New NavigatorButton()
        Public ReadOnly Property Last As New NavigatorButton()
        Public ReadOnly Property Append As New NavigatorButton()
        Public ReadOnly Property Remove As New NavigatorButton()
        Public ReadOnly Property Edit As New NavigatorButton()
        Public ReadOnly Property EndEdit As New NavigatorButton()
        Public ReadOnly Property CancelEdit As New NavigatorButton()
    End Class

    Public Class ControlNavigator
        Public Property Name As String = ""
        Public ReadOnly Property Buttons As New NavigatorButtons()
        Public Property TextStringFormat As String = ""
        Public Property ShowToolTips As Boolean
        Public Property TextLocation As Integer
    End Class

    ''' <summary>Grid control: shows its MainView over DataSource/DataMember.</summary>
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        ''' <summary>
        ''' DevExpress uses Integer.MinValue and the two values just above it for these handles, so
        ''' code that compares row handles with those literals gets a different result in this stub.
        ''' </summary>
        Public Const InvalidRowHandle As Integer = -999999
        Public Const NewItemRowHandle As Integer = -999998
        Public Const AutoFilterRowHandle As Integer = -999997

        Private m_mainView As BaseView
        Private ReadOnly m_views As New ViewRepositoryCollection()
        Private m_source As Object
        Private m_member As String = ""
        Private m_list As IList
        Private m_init As Integer
        Private m_dirty As Boolean = True
        Private m_posted As Boolean
        Private m_syncing As Boolean
        Private m_lastTop As Integer = -1
        Private m_lastLeft As Integer = -1
        Private m_filterColumn As GridColumn

        Private WithEvents m_dgv As DataGridView
        Private ReadOnly m_groupPanel As Label
        Private ReadOnly m_filterPanel As Panel
        Private ReadOnly m_footer As Panel
        Private ReadOnly m_filterBoxes As New Dictionary(Of GridColumn, TextBox)
        Private ReadOnly m_filterTexts As New Dictionary(Of GridColumn, String)
        Private m_boundList As IBindingList

        Public Sub New()
            m_dgv = New DataGridView() With {
                .Dock = DockStyle.Fill,
                .AutoGenerateColumns = False,
                .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False,
                .AllowUserToResizeRows = False,
                .BackgroundColor = SystemColors.Window,
                .BorderStyle = System.Windows.Forms.BorderStyle.None,
                .RowHeadersWidth = 22,
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing,
                .ColumnHeadersHeight = 22,
                .StandardTab = True}
            m_dgv.RowTemplate.Height = 20
            m_groupPanel = New Label() With {.Dock = DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ControlDark, .ForeColor = SystemColors.ControlLightLight, .Padding = New Padding(4, 0, 0, 0)}
            m_filterPanel = New Panel() With {.Dock = DockStyle.Top, .Height = 22, .Visible = False}
            m_footer = New Panel() With {.Dock = DockStyle.Bottom, .Height = 20, .Visible = False, .BackColor = SystemColors.Control}
            AddHandler m_footer.Paint, AddressOf Footer_Paint
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Controls.Add(m_dgv)
            Controls.Add(m_filterPanel)
            Controls.Add(m_groupPanel)
            Controls.Add(m_footer)
            Size = New Size(400, 200)
        End Sub

        ' ---- designer members ----
        Public Property MainView As BaseView
            Get
                Return m_mainView
            End Get
            Set(value As BaseView)
                m_mainView = value
                If value IsNot Nothing Then
                    If Not m_views.Contains(value) Then m_views.Add(value)
                    If value.GridControl IsNot Me Then value.GridControl = Me
                End If
                RequestRefresh()
            End Set
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return m_mainView
            End Get
        End Property

        ''' <summary>
        ''' FocusedView is always the main view here; in DevExpress it is whichever view has focus,
        ''' which can be a detail view.
        ''' </summary>
        Public ReadOnly Property FocusedView As BaseView
            Get
                Return m_mainView
            End Get
        End Property

        Public ReadOnly Property ViewCollection As ViewRepositoryCollection
            Get
                Return m_views
            End Get
        End Property

        Public ReadOnly Property Views As ViewRepositoryCollection
            Get
                Return m_views
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection()
        ''' <summary>
        ''' ExternalRepository is read-only and always Nothing in this stub, unlike DevExpress,
        ''' where it can be set to a shared repository of editors.
        ''' </summary>
        Public ReadOnly Property ExternalRepository As Object
        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator()
        ''' <summary>
        ''' The flag is only stored and EmbeddedNavigator is never drawn, whereas DevExpress shows
        ''' the navigator bar when this is True.
        ''' </summary>
        Public Property UseEmbeddedNavigator As Boolean
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        ''' <summary>
        ''' LevelTree and ShowOnlyPredefinedDetails are held but never read, so no master-detail
        ''' views are ever shown, unlike DevExpress.
        ''' </summary>
        Public ReadOnly Property LevelTree As New GridLevelNode()
        Public Property ShowOnlyPredefinedDetails As Boolean
        Public Property UseDisabledStatePainter As Boolean = True
        ''' <summary>
        ''' Stored only; no tooltips are shown through it, unlike DevExpress.
        ''' </summary>
        Public Property ToolTipController As Object

        Public Property DataSource As Object
            Get
                Return m_source
            End Get
            Set(value As Object)
                m_source = value
                ResolveList()
                View?.RaiseDataSourceChanged()
                RequestRefresh()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return m_member
            End Get
            Set(value As String)
                m_member = If(value, "")
                ResolveList()
                RequestRefresh()
            End Set
        End Property

        Friend ReadOnly Property DataList As IList
            Get
                Return m_list
            End Get
        End Property

        Private ReadOnly Property View As ColumnView
            Get
                Return TryCast(m_mainView, ColumnView)
            End Get
        End Property

        Private ReadOnly Property Grid As GridView
            Get
                Return TryCast(m_mainView, GridView)
            End Get
        End Property

        Private Sub ResolveList()
            If m_boundList IsNot Nothing Then RemoveHandler m_boundList.ListChanged, AddressOf List_Changed
            m_list = ListSourceHelper.GetList(m_source, m_member)
            m_boundList = TryCast(m_list, IBindingList)
            If m_boundList IsNot Nothing Then AddHandler m_boundList.ListChanged, AddressOf List_Changed
            If m_filterTexts.Count > 0 Then ApplyFilters()
        End Sub

        Private Sub List_Changed(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemAdded OrElse e.ListChangedType = ListChangedType.ItemDeleted OrElse e.ListChangedType = ListChangedType.Reset Then View?.RaiseRowCountChanged()
            If m_footer.Visible Then m_footer.Invalidate()
        End Sub

        Public Sub RefreshDataSource()
            ResolveList()
            RequestRefresh()
        End Sub

        Public Sub ForceInitialize()
            RefreshNow()
        End Sub

        Public Sub BeginUpdate()
            m_init += 1
        End Sub
        Public Sub EndUpdate()
            EndInit()
        End Sub

        ' ---- refresh ----
        Friend Sub RequestRefresh()
            m_dirty = True
            If m_init > 0 Then Return
            If IsHandleCreated Then
                If m_posted Then Return
                m_posted = True
                BeginInvoke(New MethodInvoker(AddressOf RefreshNow))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If m_dirty Then RefreshNow()
        End Sub

        Friend Sub InvalidateRows()
            m_dgv.Invalidate()
            If m_footer.Visible Then m_footer.Invalidate()
        End Sub

        ''' <summary>Rebuilds the DataGridView columns and options from the main view.</summary>
        Public Sub RefreshNow()
            m_posted = False
            m_dirty = False
            Dim v = View
            If v Is Nothing Then Return
            If v.Columns.Count = 0 AndAlso m_list IsNot Nothing AndAlso (Grid Is Nothing OrElse Grid.OptionsBehavior.AutoPopulateColumns) Then v.PopulateColumns()
            m_syncing = True
            Try
                Dim keepRow = v.FocusedRowHandle
                Dim keepCol = v.FocusedColumn
                If m_dgv.IsCurrentCellInEditMode Then m_dgv.EndEdit()
                m_dgv.Columns.Clear()
                Dim g = Grid
                Dim editable As Boolean = g Is Nothing OrElse (g.OptionsBehavior.Editable AndAlso Not g.OptionsBehavior.ReadOnly)
                For Each c In v.VisibleColumns
                    m_dgv.Columns.Add(CreateDgvColumn(c, editable))
                Next
                If g IsNot Nothing Then
                    m_dgv.RowHeadersVisible = g.OptionsView.ShowIndicator
                    m_dgv.ColumnHeadersVisible = g.OptionsView.ShowColumnHeaders
                    m_dgv.AutoSizeColumnsMode = If(g.OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                    m_dgv.MultiSelect = g.OptionsSelection.MultiSelect
                    m_dgv.SelectionMode = If(editable, DataGridViewSelectionMode.CellSelect, DataGridViewSelectionMode.FullRowSelect)
                    m_dgv.ReadOnly = Not editable
                    m_dgv.AllowUserToResizeColumns = g.OptionsCustomization.AllowColumnResizing
                    m_dgv.AllowUserToOrderColumns = False
                    m_dgv.CellBorderStyle = If(g.OptionsView.ShowHorzLines OrElse g.OptionsView.ShowVertLines, DataGridViewCellBorderStyle.Single, DataGridViewCellBorderStyle.None)
                    ' The group panel here is only a caption label, and dragging a column header
                    ' onto it does not group rows as it does in DevExpress.
                    m_groupPanel.Visible = g.OptionsView.ShowGroupPanel
                    m_groupPanel.Text = If(g.GroupPanelText <> "", g.GroupPanelText, "Arraste o cabeçalho de uma coluna aqui para agrupar por ela")
                    m_filterPanel.Visible = g.OptionsView.ShowAutoFilterRow
                    m_footer.Visible = g.OptionsView.ShowFooter
                    ApplyAppearances(g)
                End If
                If m_dgv.DataSource IsNot m_list Then m_dgv.DataSource = m_list
                BuildFilterRow()
                MoveCurrentRow(keepRow)
                If keepCol IsNot Nothing Then MoveCurrentColumn(keepCol)
            Finally
                m_syncing = False
            End Try
            m_footer.Invalidate()
        End Sub

        Private Sub ApplyAppearances(ByVal g As GridView)
            Dim a = g.Appearance
            If a.Row.Options.UseBackColor AndAlso Not a.Row.BackColor.IsEmpty Then m_dgv.DefaultCellStyle.BackColor = a.Row.BackColor
            If a.Row.Options.UseForeColor AndAlso Not a.Row.ForeColor.IsEmpty Then m_dgv.DefaultCellStyle.ForeColor = a.Row.ForeColor
            If a.Row.Options.UseFont AndAlso a.Row.Font IsNot Nothing Then m_dgv.DefaultCellStyle.Font = a.Row.Font
            If g.OptionsView.EnableAppearanceEvenRow AndAlso a.EvenRow.Options.UseBackColor Then m_dgv.AlternatingRowsDefaultCellStyle.BackColor = a.EvenRow.BackColor
            If g.OptionsView.EnableAppearanceOddRow AndAlso a.OddRow.Options.UseBackColor Then m_dgv.DefaultCellStyle.BackColor = a.OddRow.BackColor
            If a.FocusedRow.Options.UseBackColor AndAlso Not a.FocusedRow.BackColor.IsEmpty Then m_dgv.DefaultCellStyle.SelectionBackColor = a.FocusedRow.BackColor
            If a.FocusedRow.Options.UseForeColor AndAlso Not a.FocusedRow.ForeColor.IsEmpty Then m_dgv.DefaultCellStyle.SelectionForeColor = a.FocusedRow.ForeColor
            If a.HeaderPanel.Options.UseFont AndAlso a.HeaderPanel.Font IsNot Nothing Then m_dgv.ColumnHeadersDefaultCellStyle.Font = a.HeaderPanel.Font
            If a.Empty.Options.UseBackColor AndAlso Not a.Empty.BackColor.IsEmpty Then m_dgv.BackgroundColor = a.Empty.BackColor
            If a.GroupPanel.Options.UseBackColor AndAlso Not a.GroupPanel.BackColor.IsEmpty Then m_groupPanel.BackColor = a.GroupPanel.BackColor
        End Sub

        Private Function CreateDgvColumn(ByVal c As GridColumn, ByVal editable As Boolean) As DataGridViewColumn
            Dim v = View
            Dim bound As Boolean = v.IsBoundField(c.FieldName)
            Dim colType As Type = v.GetColumnType(c)
            Dim col As DataGridViewColumn
            Dim lookup = TryCast(c.ColumnEdit, RepositoryItemLookUpEditBase)
            If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit OrElse (c.ColumnEdit Is Nothing AndAlso colType Is GetType(Boolean)) Then
                col = New DataGridViewCheckBoxColumn() With {.ThreeState = False}
            ElseIf lookup IsNot Nothing AndAlso lookup.GetRows() IsNot Nothing AndAlso bound Then
                Dim cb As New DataGridViewComboBoxColumn()
                cb.DataSource = lookup.GetRows()
                cb.ValueMember = If(lookup.ValueMember <> "", lookup.ValueMember, lookup.DisplayMember)
                cb.DisplayMember = If(lookup.DisplayMember <> "", lookup.DisplayMember, lookup.ValueMember)
                cb.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
                col = cb
            Else
                col = New DataGridViewTextBoxColumn()
            End If
            col.Tag = c
            col.Name = If(c.Name <> "", c.Name, "col" & c.FieldName)
            col.HeaderText = c.GetTextCaption()
            If bound Then col.DataPropertyName = c.FieldName
            col.Width = Math.Max(c.MinWidth, c.Width)
            col.FillWeight = Math.Max(1, c.Width)
            col.MinimumWidth = Math.Max(2, Math.Min(c.MinWidth, c.Width))
            Dim colEditable As Boolean = editable AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly AndAlso (c.ColumnEdit Is Nothing OrElse Not c.ColumnEdit.ReadOnly)
            ' Check boxes are toggled by the view itself (so EditValueChanging runs first).
            col.ReadOnly = Not colEditable OrElse TypeOf col Is DataGridViewCheckBoxColumn
            col.SortMode = If(bound AndAlso c.OptionsColumn.AllowSort <> DefaultBoolean.False AndAlso (Grid Is Nothing OrElse Grid.OptionsCustomization.AllowSort), DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            Dim isNumber As Boolean = colType Is GetType(Decimal) OrElse colType Is GetType(Double) OrElse colType Is GetType(Single) OrElse colType Is GetType(Integer) OrElse colType Is GetType(Long) OrElse colType Is GetType(Short)
            Dim h = c.AppearanceCell.TextOptions.HAlignment
            If h = HorzAlignment.Center Then
                col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ElseIf h = HorzAlignment.Far OrElse (h = HorzAlignment.Default AndAlso isNumber) Then
                col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
            Dim hh = c.AppearanceHeader.TextOptions.HAlignment
            If hh = HorzAlignment.Center Then col.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            If hh = HorzAlignment.Far Then col.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            If c.AppearanceCell.Options.UseBackColor AndAlso Not c.AppearanceCell.BackColor.IsEmpty Then col.DefaultCellStyle.BackColor = c.AppearanceCell.BackColor
            If c.AppearanceCell.Options.UseForeColor AndAlso Not c.AppearanceCell.ForeColor.IsEmpty Then col.DefaultCellStyle.ForeColor = c.AppearanceCell.ForeColor
            If c.AppearanceCell.Options.UseFont AndAlso c.AppearanceCell.Font IsNot Nothing Then col.DefaultCellStyle.Font = c.AppearanceCell.Font
            If c.AppearanceHeader.Options.UseFont AndAlso c.AppearanceHeader.Font IsNot Nothing Then col.HeaderCell.Style.Font = c.AppearanceHeader.Font
            If c.ToolTip <> "" Then col.ToolTipText = c.ToolTip
            If c.Fixed = FixedStyle.Left Then col.Frozen = True
            If c.SortOrder <> ColumnSortOrder.None Then v.ApplySort()
            Return col
        End Function

        Private Function ColumnOf(ByVal dgvIndex As Integer) As GridColumn
            If dgvIndex < 0 OrElse dgvIndex >= m_dgv.Columns.Count Then Return Nothing
            Return TryCast(m_dgv.Columns(dgvIndex).Tag, GridColumn)
        End Function

        Private Function DgvIndexOf(ByVal c As GridColumn) As Integer
            For i As Integer = 0 To m_dgv.Columns.Count - 1
                If m_dgv.Columns(i).Tag Is c Then Return i
            Next
            Return -1
        End Function

        ' ---- focus and editing (called by the view) ----
        Friend Sub MoveCurrentRow(ByVal rowHandle As Integer)
            If rowHandle < 0 Then
                ' Leaving the data rows (auto-filter/new-item row) posts the cell being edited.
                If m_dgv.IsCurrentCellInEditMode Then m_dgv.EndEdit()
                Return
            End If
            If rowHandle < 0 OrElse rowHandle >= m_dgv.Rows.Count OrElse m_dgv.Columns.Count = 0 Then Return
            Dim colIndex As Integer = If(m_dgv.CurrentCell IsNot Nothing, m_dgv.CurrentCell.ColumnIndex, FirstVisibleDgvColumn())
            If colIndex < 0 Then Return
            Dim wasSyncing = m_syncing
            m_syncing = True
            Try
                m_dgv.CurrentCell = m_dgv.Rows(rowHandle).Cells(colIndex)
            Catch ex As InvalidOperationException
            Finally
                m_syncing = wasSyncing
            End Try
        End Sub

        Private Function FirstVisibleDgvColumn() As Integer
            For i As Integer = 0 To m_dgv.Columns.Count - 1
                If m_dgv.Columns(i).Visible Then Return i
            Next
            Return -1
        End Function

        Friend Sub MoveCurrentColumn(ByVal c As GridColumn)
            Dim i = DgvIndexOf(c)
            If i < 0 OrElse m_dgv.CurrentCell Is Nothing Then Return
            Dim wasSyncing = m_syncing
            m_syncing = True
            Try
                m_dgv.CurrentCell = m_dgv.Rows(m_dgv.CurrentCell.RowIndex).Cells(i)
            Catch ex As InvalidOperationException
            Finally
                m_syncing = wasSyncing
            End Try
        End Sub

        Friend ReadOnly Property IsEditing As Boolean
            Get
                Return m_dgv.IsCurrentCellInEditMode
            End Get
        End Property

        Friend Sub ShowEditor()
            Dim v = View
            If v Is Nothing Then Return
            If v.FocusedRowHandle = AutoFilterRowHandle OrElse (v.FocusedRowHandle < 0 AndAlso m_filterPanel.Visible) Then
                Dim c = If(v.FocusedColumn, v.VisibleColumns.FirstOrDefault())
                If c IsNot Nothing AndAlso m_filterBoxes.ContainsKey(c) Then
                    m_filterBoxes(c).Focus()
                    m_filterBoxes(c).SelectAll()
                End If
                Return
            End If
            If m_dgv.CurrentCell IsNot Nothing Then
                m_dgv.Focus()
                m_dgv.BeginEdit(True)
            End If
        End Sub

        Friend Sub CommitEdit()
            If m_dgv.IsCurrentCellDirty Then m_dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Friend Sub EndEdit()
            If m_dgv.IsCurrentCellInEditMode Then m_dgv.EndEdit()
        End Sub

        Friend Sub CancelEdit()
            If m_dgv.IsCurrentCellInEditMode Then m_dgv.CancelEdit()
            m_dgv.EndEdit()
        End Sub

        Friend Function SelectedRowHandles() As Integer()
            Dim rows As New SortedSet(Of Integer)
            For Each r As DataGridViewRow In m_dgv.SelectedRows
                rows.Add(r.Index)
            Next
            For Each c As DataGridViewCell In m_dgv.SelectedCells
                rows.Add(c.RowIndex)
            Next
            Return rows.ToArray()
        End Function

        Friend Sub SelectRowCore(ByVal rowHandle As Integer, ByVal selected As Boolean)
            If rowHandle >= 0 AndAlso rowHandle < m_dgv.Rows.Count Then m_dgv.Rows(rowHandle).Selected = selected
        End Sub

        Friend Sub ClearSelectionCore()
            m_dgv.ClearSelection()
        End Sub

        Friend Property TopRowIndexCore As Integer
            Get
                Return Math.Max(0, m_dgv.FirstDisplayedScrollingRowIndex)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < m_dgv.Rows.Count Then
                    Try
                        m_dgv.FirstDisplayedScrollingRowIndex = value
                    Catch ex As InvalidOperationException
                    End Try
                End If
                CheckScroll()
            End Set
        End Property

        Friend Property LeftCoordCore As Integer
            Get
                Return m_dgv.HorizontalScrollingOffset
            End Get
            Set(value As Integer)
                Try
                    m_dgv.HorizontalScrollingOffset = Math.Max(0, value)
                Catch ex As ArgumentException
                End Try
                CheckScroll()
            End Set
        End Property

        Private Sub CheckScroll()
            Dim g = Grid
            If g Is Nothing Then Return
            Dim top = TopRowIndexCore
            Dim left = LeftCoordCore
            If top <> m_lastTop Then
                m_lastTop = top
                g.RaiseTopRowChanged()
            End If
            If left <> m_lastLeft Then
                m_lastLeft = left
                g.RaiseLeftCoordChanged()
                LayoutFilterRow()
                m_footer.Invalidate()
            End If
        End Sub

        Friend Function CalcHitInfo(ByVal pt As Point) As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            Dim info As New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo()
            Dim p = m_dgv.PointToClient(PointToScreen(pt))
            Dim h = m_dgv.HitTest(p.X, p.Y)
            Select Case h.Type
                Case DataGridViewHitTestType.Cell
                    info.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowCell
                    info.RowHandle = h.RowIndex
                    info.Column = ColumnOf(h.ColumnIndex)
                Case DataGridViewHitTestType.RowHeader
                    info.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.RowIndicator
                    info.RowHandle = h.RowIndex
                Case DataGridViewHitTestType.ColumnHeader
                    info.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Column
                    info.Column = ColumnOf(h.ColumnIndex)
                Case Else
                    info.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.None
            End Select
            Return info
        End Function

        ' ---- auto-filter row ----
        Private Sub BuildFilterRow()
            For Each tb In m_filterBoxes.Values
                m_filterPanel.Controls.Remove(tb)
                tb.Dispose()
            Next
            m_filterBoxes.Clear()
            If Not m_filterPanel.Visible OrElse View Is Nothing Then Return
            For Each c In View.VisibleColumns
                Dim tb As New TextBox() With {.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle, .Tag = c}
                If m_filterTexts.ContainsKey(c) Then tb.Text = m_filterTexts(c)
                AddHandler tb.TextChanged, Sub(s, e)
                                               Dim col = DirectCast(DirectCast(s, TextBox).Tag, GridColumn)
                                               m_filterTexts(col) = DirectCast(s, TextBox).Text
                                               ApplyFilters()
                                           End Sub
                AddHandler tb.Enter, Sub(s, e) m_filterColumn = DirectCast(DirectCast(s, TextBox).Tag, GridColumn)
                AddHandler tb.KeyDown, Sub(s, e)
                                           If e.KeyCode = Keys.Down AndAlso m_dgv.Rows.Count > 0 Then
                                               m_dgv.Focus()
                                               e.Handled = True
                                           End If
                                       End Sub
                m_filterBoxes(c) = tb
                m_filterPanel.Controls.Add(tb)
            Next
            LayoutFilterRow()
        End Sub

        Private Sub LayoutFilterRow()
            If Not m_filterPanel.Visible Then Return
            Dim offset As Integer = If(m_dgv.RowHeadersVisible, m_dgv.RowHeadersWidth, 0) - m_dgv.HorizontalScrollingOffset
            Dim x As Integer = offset
            For i As Integer = 0 To m_dgv.Columns.Count - 1
                Dim c = ColumnOf(i)
                Dim w = m_dgv.Columns(i).Width
                If c IsNot Nothing AndAlso m_filterBoxes.ContainsKey(c) Then m_filterBoxes(c).SetBounds(x, 0, w, m_filterPanel.Height)
                x += w
            Next
        End Sub

        Friend Function GetFilterText(ByVal c As GridColumn) As String
            If m_filterTexts.ContainsKey(c) Then Return m_filterTexts(c)
            Return ""
        End Function

        Friend Sub SetFilterText(ByVal c As GridColumn, ByVal text As String)
            m_filterTexts(c) = If(text, "")
            If m_filterBoxes.ContainsKey(c) Then
                m_filterBoxes(c).Text = m_filterTexts(c)
            Else
                ApplyFilters()
            End If
        End Sub

        Friend Sub ClearFilters()
            m_filterTexts.Clear()
            For Each tb In m_filterBoxes.Values
                tb.Text = ""
            Next
            ApplyFilters()
        End Sub

        ''' <summary>Rows whose text starts with each filter box's text (as the auto-filter row does).</summary>
        Private Sub ApplyFilters()
            ' Filter texts take effect only when the list is a DataView. They are also matched as
            ' a string prefix of each column. For any other source the rows stay unfiltered,
            ' unlike the DevExpress auto-filter row, which filters any data source.
            Dim dv = TryCast(m_list, DataView)
            If dv Is Nothing Then Return
            Dim parts As New List(Of String)
            For Each kv In m_filterTexts
                If kv.Value = "" OrElse Not dv.Table.Columns.Contains(kv.Key.FieldName) Then Continue For
                Dim esc As New System.Text.StringBuilder()
                For Each ch In kv.Value
                    If ch = "*"c OrElse ch = "%"c OrElse ch = "["c OrElse ch = "]"c Then
                        esc.Append("[").Append(ch).Append("]")
                    ElseIf ch = "'"c Then
                        esc.Append("''")
                    Else
                        esc.Append(ch)
                    End If
                Next
                parts.Add("CONVERT([" & kv.Key.FieldName.Replace("]", "\]") & "], 'System.String') LIKE '" & esc.ToString() & "%'")
            Next
            Dim f = String.Join(" AND ", parts)
            Try
                If dv.RowFilter <> f Then dv.RowFilter = f
            Catch ex As EvaluateException
            End Try
            View?.RaiseColumnFilterChanged()
            If m_footer.Visible Then m_footer.Invalidate()
        End Sub

        ' ---- footer ----
        Private Sub Footer_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim v = View
            If v Is Nothing Then Return
            Dim x As Integer = If(m_dgv.RowHeadersVisible, m_dgv.RowHeadersWidth, 0) - m_dgv.HorizontalScrollingOffset
            Using pen As New Pen(SystemColors.ControlDark)
                e.Graphics.DrawLine(pen, 0, 0, m_footer.Width, 0)
            End Using
            For i As Integer = 0 To m_dgv.Columns.Count - 1
                Dim c = ColumnOf(i)
                Dim w = m_dgv.Columns(i).Width
                If c IsNot Nothing Then
                    Dim s = c.SummaryItem.SummaryText
                    If s <> "" Then TextRenderer.DrawText(e.Graphics, s, Font, New Rectangle(x + 2, 2, w - 4, m_footer.Height - 4), ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                End If
                x += w
            Next
        End Sub

        ' ---- DataGridView events ----
        Private Sub Dgv_CurrentCellChanged(sender As Object, e As EventArgs) Handles m_dgv.CurrentCellChanged
            If m_syncing OrElse View Is Nothing OrElse m_dgv.CurrentCell Is Nothing Then Return
            View.SetFocusedRow(m_dgv.CurrentCell.RowIndex, False)
            View.SetFocusedColumn(ColumnOf(m_dgv.CurrentCell.ColumnIndex), False)
        End Sub

        Private Sub Dgv_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles m_dgv.CellFormatting
            Dim v = View
            Dim c = ColumnOf(e.ColumnIndex)
            If v Is Nothing OrElse c Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= v.RowCount Then Return
            If TypeOf m_dgv.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                Dim raw = v.GetRowCellValue(e.RowIndex, c)
                Dim chk = TryCast(c.ColumnEdit, RepositoryItemCheckEdit)
                e.Value = If(chk IsNot Nothing, chk.IsChecked(raw), raw IsNot Nothing AndAlso Not IsDBNull(raw) AndAlso CBool(raw))
                e.FormattingApplied = True
            ElseIf TypeOf m_dgv.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then
                e.Value = v.FormatCellValue(e.RowIndex, c, v.GetRowCellValue(e.RowIndex, c))
                e.FormattingApplied = True
            End If
            Dim g = Grid
            If g IsNot Nothing Then
                Dim app = g.GetRowStyle(e.RowIndex, c)
                If app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty Then e.CellStyle.BackColor = app.BackColor
                If app.Options.UseForeColor AndAlso Not app.ForeColor.IsEmpty Then e.CellStyle.ForeColor = app.ForeColor
                If app.Options.UseFont AndAlso app.Font IsNot Nothing Then e.CellStyle.Font = app.Font
            End If
        End Sub

        Private Sub Dgv_CellParsing(sender As Object, e As DataGridViewCellParsingEventArgs) Handles m_dgv.CellParsing
            Dim v = View
            Dim c = ColumnOf(e.ColumnIndex)
            If v Is Nothing OrElse c Is Nothing OrElse e.Value Is Nothing Then Return
            Dim s As String = Convert.ToString(e.Value).Trim()
            Dim t = v.GetColumnType(c)
            If s = "" AndAlso t IsNot GetType(String) Then
                e.Value = DBNull.Value
                e.ParsingApplied = True
                Return
            End If
            Dim d As Decimal
            Dim dt As Date
            If (t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single) OrElse t Is GetType(Integer) OrElse t Is GetType(Long) OrElse t Is GetType(Short)) AndAlso Decimal.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then
                e.Value = Convert.ChangeType(d, t)
                e.ParsingApplied = True
            ElseIf t Is GetType(Date) AndAlso Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, dt) Then
                e.Value = dt
                e.ParsingApplied = True
            End If
        End Sub

        Private m_editOld As Object

        Private Sub Dgv_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles m_dgv.CellBeginEdit
            Dim v = View
            Dim c = ColumnOf(e.ColumnIndex)
            If v Is Nothing OrElse c Is Nothing Then Return
            If Not c.OptionsColumn.AllowFocus Then
                e.Cancel = True
                Return
            End If
            m_editOld = v.GetRowCellValue(e.RowIndex, c)
        End Sub

        Private Sub Dgv_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles m_dgv.CellValidating
            Dim v = View
            If v Is Nothing OrElse Not m_dgv.IsCurrentCellInEditMode Then Return
            Dim err As String = ""
            If Not v.RaiseValidatingEditor(e.FormattedValue, err) Then
                e.Cancel = True
                If err <> "" Then m_dgv.Rows(e.RowIndex).ErrorText = err
            Else
                m_dgv.Rows(e.RowIndex).ErrorText = ""
            End If
        End Sub

        Private Sub Dgv_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles m_dgv.CellEndEdit
            Dim v = View
            Dim c = ColumnOf(e.ColumnIndex)
            If v Is Nothing OrElse c Is Nothing Then Return
            If Not v.IsBoundField(c.FieldName) Then
                v.SetRowCellValue(e.RowIndex, c, m_dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            Else
                Dim now = v.GetRowCellValue(e.RowIndex, c)
                If Not Object.Equals(now, m_editOld) Then
                    c.ColumnEdit?.RaiseEditValueChanged(m_dgv.EditingControl, EventArgs.Empty)
                    v.RaiseCellValueChanged(e.RowIndex, c, now)
                End If
            End If
            c.ColumnEdit?.RaiseLeave(c.ColumnEdit, EventArgs.Empty)
            v.RaiseHiddenEditor()
            If m_footer.Visible Then m_footer.Invalidate()
        End Sub

        Private Sub Dgv_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles m_dgv.EditingControlShowing
            RemoveHandler e.Control.KeyPress, AddressOf Editor_KeyPress
            RemoveHandler e.Control.KeyDown, AddressOf Editor_KeyDown
            AddHandler e.Control.KeyPress, AddressOf Editor_KeyPress
            AddHandler e.Control.KeyDown, AddressOf Editor_KeyDown
            Dim c = If(m_dgv.CurrentCell IsNot Nothing, ColumnOf(m_dgv.CurrentCell.ColumnIndex), Nothing)
            c?.ColumnEdit?.RaiseEnter(c.ColumnEdit, EventArgs.Empty)
        End Sub

        Private Function CurrentEdit() As RepositoryItem
            If m_dgv.CurrentCell Is Nothing Then Return Nothing
            Return ColumnOf(m_dgv.CurrentCell.ColumnIndex)?.ColumnEdit
        End Function

        Private Sub Editor_KeyPress(sender As Object, e As KeyPressEventArgs)
            Dim item = CurrentEdit()
            If item Is Nothing Then Return
            item.RaiseKeyPress(item, e)
            Dim te = TryCast(item, RepositoryItemTextEdit)
            If Not e.Handled AndAlso te IsNot Nothing AndAlso te.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric AndAlso Not Char.IsControl(e.KeyChar) Then
                If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ","c OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c) Then e.Handled = True
            End If
        End Sub

        Private Sub Editor_KeyDown(sender As Object, e As KeyEventArgs)
            Dim item = CurrentEdit()
            item?.RaiseKeyDown(item, e)
        End Sub

        Private Sub Dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles m_dgv.CellContentClick
            ToggleCheck(e.RowIndex, e.ColumnIndex)
        End Sub

        ''' <summary>Toggles a check-box cell: EditValueChanging first (it may cancel), then the new value.</summary>
        Private Sub ToggleCheck(ByVal rowIndex As Integer, ByVal colIndex As Integer)
            Dim v = View
            Dim c = ColumnOf(colIndex)
            If v Is Nothing OrElse c Is Nothing OrElse rowIndex < 0 OrElse rowIndex >= v.RowCount Then Return
            If Not TypeOf m_dgv.Columns(colIndex) Is DataGridViewCheckBoxColumn Then Return
            Dim g = Grid
            Dim editable As Boolean = (g Is Nothing OrElse (g.OptionsBehavior.Editable AndAlso Not g.OptionsBehavior.ReadOnly)) AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
            If Not editable Then Return
            Dim chk = TryCast(c.ColumnEdit, RepositoryItemCheckEdit)
            Dim old = v.GetRowCellValue(rowIndex, c)
            Dim isOn As Boolean = If(chk IsNot Nothing, chk.IsChecked(old), old IsNot Nothing AndAlso Not IsDBNull(old) AndAlso CBool(old))
            Dim newValue As Object = If(chk IsNot Nothing, If(isOn, chk.ValueUnchecked, chk.ValueChecked), CObj(Not isOn))
            If chk IsNot Nothing Then
                Dim ce As New DevExpress.XtraEditors.Controls.ChangingEventArgs(old, newValue)
                chk.RaiseEditValueChanging(chk, ce)
                If ce.Cancel Then Return
                newValue = ce.NewValue
            End If
            v.SetRowCellValue(rowIndex, c, newValue)
            chk?.RaiseEditValueChanged(chk, EventArgs.Empty)
            chk?.RaiseCheckedChanged(chk)
            m_dgv.InvalidateRow(rowIndex)
        End Sub

        Private Sub Dgv_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles m_dgv.DataError
            e.ThrowException = False
            If (e.Context And DataGridViewDataErrorContexts.Commit) <> 0 OrElse (e.Context And DataGridViewDataErrorContexts.Parsing) <> 0 Then
                e.Cancel = True
                If e.RowIndex >= 0 AndAlso e.RowIndex < m_dgv.Rows.Count Then m_dgv.Rows(e.RowIndex).ErrorText = "Valor inválido"
            End If
        End Sub

        Private Sub Dgv_Scroll(sender As Object, e As ScrollEventArgs) Handles m_dgv.Scroll
            CheckScroll()
        End Sub

        Private Sub Dgv_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles m_dgv.ColumnWidthChanged
            Dim c = TryCast(e.Column.Tag, GridColumn)
            If c IsNot Nothing AndAlso Not m_syncing AndAlso m_dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None Then
                View?.RaiseColumnWidthChanged(c)
            End If
            LayoutFilterRow()
            m_footer.Invalidate()
        End Sub

        Private Sub Dgv_Sorted(sender As Object, e As EventArgs) Handles m_dgv.Sorted
            Dim v = View
            If v Is Nothing Then Return
            Dim sortedCol = If(m_dgv.SortedColumn IsNot Nothing, TryCast(m_dgv.SortedColumn.Tag, GridColumn), Nothing)
            For Each c As GridColumn In v.Columns
                If c Is sortedCol Then
                    c.SetSortOrderSilently(If(m_dgv.SortOrder = SortOrder.Descending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending))
                Else
                    c.SetSortOrderSilently(ColumnSortOrder.None)
                End If
            Next
        End Sub

        Private Sub Dgv_SelectionChanged(sender As Object, e As EventArgs) Handles m_dgv.SelectionChanged
            If Not m_syncing Then View?.RaiseSelectionChanged()
        End Sub

        Private Sub Dgv_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles m_dgv.CellMouseClick
            Dim g = Grid
            If g Is Nothing OrElse e.RowIndex < 0 Then Return
            g.RaiseRowClick(New RowClickEventArgs(New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, e.Delta), e.RowIndex))
        End Sub

        Private Sub Dgv_Click(sender As Object, e As EventArgs) Handles m_dgv.Click
            OnClick(e)
            m_mainView?.RaiseClick(e)
        End Sub

        Private Sub Dgv_DoubleClick(sender As Object, e As EventArgs) Handles m_dgv.DoubleClick
            OnDoubleClick(e)
            m_mainView?.RaiseDoubleClick(e)
        End Sub

        ' A cell's in-place editor (read-only ones too) receives the double-click on its cell.
        Private Sub Dgv_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles m_dgv.CellDoubleClick
            If e.RowIndex < 0 Then Return
            Dim item = ColumnOf(e.ColumnIndex)?.ColumnEdit
            item?.RaiseDoubleClick(item, EventArgs.Empty)
        End Sub

        Private Sub Dgv_MouseDown(sender As Object, e As MouseEventArgs) Handles m_dgv.MouseDown
            OnMouseDown(TranslateMouse(e))
            m_mainView?.RaiseMouseDown(e)
        End Sub

        Private Sub Dgv_MouseUp(sender As Object, e As MouseEventArgs) Handles m_dgv.MouseUp
            OnMouseUp(TranslateMouse(e))
            m_mainView?.RaiseMouseUp(e)
        End Sub

        Private Function TranslateMouse(ByVal e As MouseEventArgs) As MouseEventArgs
            Dim p = PointToClient(m_dgv.PointToScreen(e.Location))
            Return New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function

        Private Sub Dgv_KeyDown(sender As Object, e As KeyEventArgs) Handles m_dgv.KeyDown
            m_mainView?.RaiseKeyDown(e)
            If Not e.Handled Then OnKeyDown(e)
            ' Keys on a focused cell that is not being edited reach its (read-only) in-place editor too.
            If Not e.Handled AndAlso Not m_dgv.IsCurrentCellInEditMode Then
                Dim item = CurrentEdit()
                item?.RaiseKeyDown(item, e)
                ' As in the real grid, Enter on such a cell does not move to the next row.
                If item IsNot Nothing AndAlso e.KeyCode = Keys.Enter Then e.Handled = True
            End If
            If Not e.Handled AndAlso e.KeyCode = Keys.Space AndAlso m_dgv.CurrentCell IsNot Nothing Then
                If TypeOf m_dgv.Columns(m_dgv.CurrentCell.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                    ToggleCheck(m_dgv.CurrentCell.RowIndex, m_dgv.CurrentCell.ColumnIndex)
                    e.Handled = True
                End If
            End If
        End Sub

        Private Sub Dgv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles m_dgv.KeyPress
            m_mainView?.RaiseKeyPress(e)
            If Not e.Handled Then OnKeyPress(e)
        End Sub

        Private Sub Dgv_KeyUp(sender As Object, e As KeyEventArgs) Handles m_dgv.KeyUp
            m_mainView?.RaiseKeyUp(e)
            If Not e.Handled Then OnKeyUp(e)
        End Sub

        Private Sub Dgv_Enter(sender As Object, e As EventArgs) Handles m_dgv.Enter
            m_mainView?.RaiseGotFocus()
        End Sub

        Private Sub Dgv_Leave(sender As Object, e As EventArgs) Handles m_dgv.Leave
            m_mainView?.RaiseLostFocus()
        End Sub

        Private Sub Dgv_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles m_dgv.DataBindingComplete
            If m_footer.Visible Then m_footer.Invalidate()
            Dim v = View
            If v Is Nothing OrElse m_syncing Then Return
            Dim want = v.FocusedRowHandle
            If want >= 0 AndAlso want < m_dgv.Rows.Count AndAlso (m_dgv.CurrentCell Is Nothing OrElse m_dgv.CurrentCell.RowIndex <> want) Then MoveCurrentRow(want)
        End Sub

        ' ---- output ----
        Public Sub ShowPrintPreview()
            View?.ShowPrintPreview()
        End Sub
        Public Sub Print()
            View?.Print()
        End Sub
        Public Sub ExportToXls(ByVal filePath As String)
            View?.ExportToXls(filePath)
        End Sub
        Public Sub ExportToPdf(ByVal filePath As String)
            View?.ExportToPdf(filePath)
        End Sub
        Public Sub ExportToRtf(ByVal filePath As String)
            View?.ExportToRtf(filePath)
        End Sub
        Public Sub ExportToHtml(ByVal filePath As String)
            View?.ExportToHtml(filePath)
        End Sub
        Public Sub ExportToText(ByVal filePath As String)
            View?.ExportToText(filePath)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_init > 0 Then m_init -= 1
            If m_init = 0 Then
                ResolveList()
                If IsHandleCreated Then RefreshNow() Else m_dirty = True
            End If
        End Sub
    End Class
End Namespace
