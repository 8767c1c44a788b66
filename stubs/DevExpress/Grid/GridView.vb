' Stand-in for DevExpress (XtraGrid.Views.Base and .Grid: GridView, its options, appearances and events), written from the program's use.
Imports System.Globalization
Imports System.Text
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Base
    ''' <summary>
    ''' Models the DevExpress grid view on top of a WinForms DataGridView. GridView reads its rows
    ''' from the GridControl's data source through the CurrencyManager's list. RebuildColumns, run
    ''' at EndInit, builds one DataGridView column for each GridColumn. Sorts and filters are pushed
    ''' into the underlying BindingSource or DataView. Row handles are plain indexes into that list,
    ''' so there are no group rows and no special negative handles. The Friend members (FormatCell,
    ''' ParseCell, CheckFocus, PostRow and the editor hooks) turn the control's events into
    ''' DevExpress-style ones such as FocusedRowChanged and RowUpdated.
    ''' </summary>
    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public MustInherit Class BaseView
        Inherits DxComponent
        Friend _grid As GridControl
        Public Property Name As String = ""
        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
            End Set
        End Property
        Friend ReadOnly Property Initializing As Boolean
            Get
                Return IsInitializing
            End Get
        End Property
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
    End Class
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class
    Public Delegate Sub RowObjectEventHandler(sender As Object, e As RowObjectEventArgs)

    Public Class ViewFilter
        Private ReadOnly _view As Grid.GridView
        Friend Sub New(view As Grid.GridView)
            _view = view
        End Sub
        Public Sub Clear()
            For Each c In _view.Columns
                c.FilterInfo = Nothing
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        [Default]
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Class GridOptionsView
        Friend Owner As GridView
        Private _autoFilter As Boolean
        ''' <summary>
        ''' Setting ShowAutoFilterRow reapplies the view options to the control at once. The other
        ''' options in these classes reach the control only when ApplyOptions runs, through
        ''' RebuildColumns or this setter. DevExpress, by contrast, updates the view whenever any
        ''' option changes.
        ''' </summary>
        Public Property ShowAutoFilterRow As Boolean
            Get
                Return _autoFilter
            End Get
            Set(value As Boolean)
                _autoFilter = value
                Owner?.OptionsChanged()
            End Set
        End Property
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property RowAutoHeight As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
    End Class
    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property FocusLeaveOnTab As Boolean
        Public Property MoveFocusRowsByArrowKeys As Boolean = True
    End Class
    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowRowSizing As Boolean
        Public Property AllowSort As Boolean = True
    End Class
    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
    End Class
    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
    End Class
    Public Class GridOptionsFilter
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
    End Class
    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class
    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
    End Class

    ' The grid logic: columns, focus, values, sort and filter over the GridControl's data source.
    Public Class GridView
        Inherits BaseView
        Private Const InvalidRowHandle As Integer = Integer.MinValue
        Private _lastFocus As Integer = InvalidRowHandle, _lastCount, _quiet As Integer, _inFocusEvent, _building As Boolean
        Private _dirtyRow As Object
        Private ReadOnly _sorted As New List(Of GridColumn)
        Private _pending As Tuple(Of Integer, Integer, Object)
        Private _pendingFocus As Integer = -1
        Private ReadOnly _hooked As New HashSet(Of RepositoryItem)

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Public Event RowCountChanged As EventHandler
        Public Event Click As EventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ValidatingEditor As BaseContainerValidateEditorEventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            ActiveFilter = New ViewFilter(Me)
            OptionsView.Owner = Me
        End Sub
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property ActiveFilter As ViewFilter
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public ReadOnly Property SortInfo As New GridColumnSortInfoCollection
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property RowHeight As Integer = -1
        Public Property RowSeparatorHeight As Integer
        Public Property FocusRectStyle As DrawFocusRectStyle

        ' The grid this view is shown in, when it is the grid's main view and set up.
        Private ReadOnly Property Grid As GridControl
            Get
                Return If(_grid IsNot Nothing AndAlso _grid.MainView Is Me AndAlso Not Initializing, _grid, Nothing)
            End Get
        End Property
        ' The rows in view order: the list of the grid's CurrencyManager (a DataSet with DataMember gets a new DataView at each lookup).
        Private Function List() As IList
            Dim g = Grid
            If g Is Nothing OrElse g.DataSource Is Nothing Then Return Nothing
            Dim cm = If(g.BindingContext Is Nothing, Nothing, TryCast(g.BindingContext(g.DataSource, g.DataMember), CurrencyManager))
            If cm IsNot Nothing Then Return cm.List
            Return TryCast(ListBindingHelper.GetList(g.DataSource, g.DataMember), IList)
        End Function
        Private Function GetRow(rowHandle As Integer) As Object
            Dim l = List()
            Return If(l Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= l.Count, Nothing, l(rowHandle))
        End Function
        Private Function HasField(field As String) As Boolean
            Dim l = List()
            Return l IsNot Nothing AndAlso ListBindingHelper.GetListItemProperties(l).Find(field, True) IsNot Nothing
        End Function

        Public ReadOnly Property RowCount As Integer
            Get
                Dim l = List()
                Return If(l Is Nothing, 0, l.Count)
            End Get
        End Property
        Public Property FocusedRowHandle As Integer
            Get
                If RowCount = 0 Then Return InvalidRowHandle
                Return Math.Min(Math.Max(If(_pendingFocus >= 0, _pendingFocus, Grid.CurrentCellAddress.Y), 0), RowCount - 1)
            End Get
            Set(value As Integer)
                Dim g = Grid
                If g Is Nothing OrElse RowCount = 0 Then Return
                value = Math.Min(Math.Max(value, 0), RowCount - 1)
                ' A grid not shown yet (Mono binds its rows when it becomes visible) takes the focus when its rows come.
                _pendingFocus = If(g.Rows.Count = 0, value, -1)
                If _pendingFocus >= 0 OrElse value >= g.Rows.Count Then
                    CheckFocus()
                    Return
                End If
                Dim col = g.CurrentCellAddress.X
                If col < 0 OrElse Not g.Columns(col).Visible Then col = If(g.Columns.GetFirstColumn(DataGridViewElementStates.Visible)?.Index, -1)
                If col < 0 Then Return
                Try
                    g.CurrentCell = g.Rows(value).Cells(col)
                Catch ex As InvalidOperationException
                End Try
                CheckFocus()
            End Set
        End Property
        Public ReadOnly Property FocusedColumn As GridColumn
            Get
                Return If(Grid?.ColumnOf(Grid.CurrentCellAddress.X), VisibleColumns.FirstOrDefault())
            End Get
        End Property
        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            End Get
        End Property
        Public ReadOnly Property FilteredColumnsCount As Integer
            Get
                Return Columns.Where(Function(c) c.FilterInfo IsNot Nothing AndAlso c.FilterInfo.FilterString <> "").Count()
            End Get
        End Property

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return GetValue(GetRow(rowHandle), fieldName)
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function
        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function
        Private Shared Function GetValue(row As Object, field As String) As Object
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then Return If(drv.Row.Table.Columns.Contains(field), drv(field), Nothing)
            Return RepositoryItemLookUpEdit.GetField(row, field)
        End Function
        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            ' Only rows that are DataRowView objects are written. For any other row type this
            ' method does nothing, whereas DevExpress sets the value through the data source's
            ' property descriptor.
            Dim drv = TryCast(GetRow(rowHandle), DataRowView)
            If drv Is Nothing Then Return
            drv.Row(fieldName) = If(value, DBNull.Value)
            Grid.InvalidateRow(rowHandle)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, Columns(fieldName), value))
        End Sub
        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Return TryCast(GetRow(rowHandle), DataRowView)?.Row
        End Function
        ' The row's index in its DataTable, whatever the view's sort and filter.
        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim row = GetRow(rowHandle)
            If row Is Nothing Then Return InvalidRowHandle
            Dim drv = TryCast(row, DataRowView)
            If drv IsNot Nothing Then Return drv.Row.Table.Rows.IndexOf(drv.Row)
            Dim inner = TryCast(ListBindingHelper.GetList(TryCast(Grid.DataSource, BindingSource)?.DataSource), IList)
            Return If(inner Is Nothing, rowHandle, inner.IndexOf(row))
        End Function

        Public Sub SelectRow(rowHandle As Integer)
            If Grid IsNot Nothing AndAlso rowHandle >= 0 AndAlso rowHandle < Grid.Rows.Count Then Grid.Rows(rowHandle).Selected = True
        End Sub
        Public Sub ClearSelection()
            Grid?.ClearSelection()
        End Sub
        Public Sub RefreshData()
            If Grid Is Nothing Then Return
            TryCast(Grid.DataSource, BindingSource)?.ResetBindings(False)
            Grid.Invalidate()
        End Sub
        Public Function Focus() As Boolean
            Return If(Grid?.Focus(), False)
        End Function

        ' Text of a cell as the grid shows and prints it.
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Return DisplayText(column, GetRowCellValue(rowHandle, column))
        End Function
        Private Shared Function DisplayText(c As GridColumn, v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Dim ed = c.ColumnEdit
            If TypeOf ed Is RepositoryItemCheckEdit Then Return If((TypeOf v Is Boolean AndAlso CBool(v)) OrElse (IsNumeric(v) AndAlso Val(v) <> 0), "[X]", "[ ]")
            If TypeOf ed Is RepositoryItemLookUpEdit OrElse TypeOf ed Is RepositoryItemImageComboBox Then Return ed.GetDisplayText(v)
            If c.DisplayFormat.FormatType <> FormatType.None AndAlso c.DisplayFormat.FormatString <> "" Then Return c.DisplayFormat.GetDisplayText(v)
            If ed IsNot Nothing Then Return ed.GetDisplayText(v)
            If TypeOf v Is Date Then Return CDate(v).ToString("d")
            Return Convert.ToString(v)
        End Function

        ' The visible columns and rows in view order, as a text table with the column summaries below.
        Public Function GetPrintText() As String
            Dim cols = VisibleColumns
            Dim table As New List(Of String())
            table.Add(cols.Select(Function(c) If(c.Caption <> "", c.Caption, c.FieldName)).ToArray())
            Dim right = cols.Select(Function(c) False).ToArray()
            For r = 0 To RowCount - 1
                Dim row = r
                table.Add(cols.Select(Function(c) GetRowCellDisplayText(row, c).Replace(vbCrLf, " ").Replace(vbLf, " ")).ToArray())
                For i = 0 To cols.Count - 1
                    Dim v = GetRowCellValue(r, cols(i))
                    If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v) AndAlso Not TypeOf v Is String Then right(i) = True
                Next
            Next
            Dim hasFooter = cols.Any(Function(c) c.SummaryItem.SummaryType <> SummaryItemType.None)
            If hasFooter Then table.Add(cols.Select(Function(c) c.SummaryItem.GetDisplayText()).ToArray())
            Dim widths = Enumerable.Range(0, cols.Count).Select(Function(i) Math.Min(60, table.Max(Function(t) t(i).Length))).ToArray()
            Dim sb As New StringBuilder
            For r = 0 To table.Count - 1
                If r = 1 OrElse (hasFooter AndAlso r = table.Count - 1) Then sb.AppendLine(String.Join("  ", widths.Select(Function(w) New String("-"c, w))))
                Dim cells = table(r)
                sb.AppendLine(String.Join("  ", Enumerable.Range(0, cols.Count).Select(Function(i)
                                                                                       Dim s = If(cells(i).Length > widths(i), cells(i).Substring(0, widths(i)), cells(i))
                                                                                       Return If(right(i) AndAlso r > 0, s.PadLeft(widths(i)), s.PadRight(widths(i)))
                                                                                   End Function)).TrimEnd())
            Next
            Return sb.ToString()
        End Function

        ' --- columns ---
        Protected Overrides Sub OnEndInit()
            RebuildColumns()
        End Sub
        Friend Sub RebuildColumns()
            Dim g = Grid
            If g Is Nothing OrElse _building Then Return
            Dim keep = FocusedRowHandle
            _building = True
            Try
                Renumber(Nothing, 0)
                g.Columns.Clear()
                ' Added in visible order: Mono's DataGridView does not reorder by DisplayIndex.
                For Each c In Columns.OrderBy(Function(x) If(x.Visible, x.VisibleIndex, Integer.MaxValue))
                    Dim dc As DataGridViewColumn = New DataGridViewTextBoxColumn()
                    If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then dc = New DataGridViewCheckBoxColumn()
                    If IsListCombo(c.ColumnEdit) Then
                        dc = New DataGridViewComboBoxColumn With {.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing}
                        FillCombo(dc, c.ColumnEdit)
                        If _hooked.Add(c.ColumnEdit) Then AddHandler c.ColumnEdit.PropertiesChanged, AddressOf ComboItemsChanged
                    End If
                    dc.Tag = c
                    dc.DataPropertyName = c.FieldName
                    dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                    dc.Visible = c.Visible
                    c.DgvColumn = dc
                    g.Columns.Add(dc)
                    ApplyColumn(c)
                Next
                ApplyOptions(g)
            Finally
                _building = False
            End Try
            ApplySort()
            ApplyFilter()
            If keep >= 0 Then FocusedRowHandle = keep
        End Sub
        Private Shared Function IsListCombo(ed As RepositoryItem) As Boolean
            Return TypeOf ed Is RepositoryItemComboBox AndAlso Not TypeOf ed Is RepositoryItemImageComboBox
        End Function
        Private Shared Sub FillCombo(dc As DataGridViewColumn, ed As RepositoryItem)
            Dim items = DirectCast(dc, DataGridViewComboBoxColumn).Items
            items.Clear()
            For Each it In DirectCast(ed, RepositoryItemComboBox).Items
                items.Add(Convert.ToString(it))
            Next
        End Sub
        Private Sub ComboItemsChanged(sender As Object, e As EventArgs)
            For Each c In Columns
                If c.ColumnEdit Is sender AndAlso TypeOf c.DgvColumn Is DataGridViewComboBoxColumn Then FillCombo(c.DgvColumn, c.ColumnEdit)
            Next
        End Sub
        ' A choice in a grid combo box: the handlers get an editor that shows it, as with a DevExpress in-place editor.
        Friend Sub OnComboSelected(c As GridColumn, index As Integer)
            Dim ed = TryCast(c?.ColumnEdit, RepositoryItemComboBox)
            If ed Is Nothing OrElse Not IsListCombo(ed) Then Return
            Using cmb As New XtraEditors.ComboBoxEdit()
                cmb.Properties.Items.AddRange(ed.Items.ToArray())
                cmb.SelectedIndex = index
                ed.RaiseSelectedIndexChanged(cmb, EventArgs.Empty)
            End Using
        End Sub
        Friend Sub ApplyColumn(c As GridColumn)
            Dim dc = c.DgvColumn
            If Grid Is Nothing OrElse dc Is Nothing OrElse dc.DataGridView IsNot Grid Then Return
            dc.HeaderText = If(c.Caption <> "", c.Caption, c.FieldName)
            If c.Width > 0 Then
                dc.Width = c.Width
                dc.FillWeight = c.Width
            End If
            If c.OptionsColumn.FixedWidth Then dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            dc.ReadOnly = Not OptionsBehavior.Editable OrElse Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly OrElse (c.ColumnEdit IsNot Nothing AndAlso c.ColumnEdit.ReadOnly)
            dc.SortMode = If(c.OptionsColumn.AllowSort = DefaultBoolean.False OrElse Not OptionsCustomization.AllowSort, DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Programmatic)
            dc.DefaultCellStyle = StyleOf(c.AppearanceCell)
            dc.HeaderCell.Style = StyleOf(c.AppearanceHeader)
        End Sub
        Private Shared Function StyleOf(a As AppearanceObject) As DataGridViewCellStyle
            Dim st As New DataGridViewCellStyle
            If a.Font IsNot Nothing Then st.Font = a.Font
            If Not a.BackColor.IsEmpty Then st.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then st.ForeColor = a.ForeColor
            If a.TextOptions.HAlignment <> HorzAlignment.Default Then st.Alignment = CType(CInt(a.TextOptions.ToContentAlignment()), DataGridViewContentAlignment)
            If a.TextOptions.WordWrap = WordWrap.Wrap Then st.WrapMode = DataGridViewTriState.True
            Return st
        End Function
        Friend Sub OptionsChanged()
            If Grid IsNot Nothing AndAlso Not _building Then ApplyOptions(Grid)
        End Sub
        Private Sub ApplyOptions(g As GridControl)
            g.RowHeadersVisible = OptionsView.ShowIndicator
            g.MultiSelect = OptionsSelection.MultiSelect
            g.AllowUserToResizeRows = OptionsCustomization.AllowRowSizing
            g.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            g.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            g.ColumnHeadersHeight = If(ColumnPanelRowHeight > 0, ColumnPanelRowHeight, 23) + If(OptionsView.ShowAutoFilterRow, 36, 0)
            If RowHeight > 0 Then g.RowTemplate.Height = RowHeight
            Dim rowStyle = StyleOf(Appearance.Row)
            If OptionsView.EnableAppearanceEvenRow Then rowStyle = StyleOf(Appearance.EvenRow)
            Dim focused = Appearance.FocusedRow
            If Not focused.BackColor.IsEmpty Then rowStyle.SelectionBackColor = focused.BackColor
            If Not focused.ForeColor.IsEmpty Then rowStyle.SelectionForeColor = focused.ForeColor
            g.RowsDefaultCellStyle = rowStyle
            If OptionsView.EnableAppearanceOddRow Then
                Dim odd = StyleOf(Appearance.OddRow)
                odd.SelectionBackColor = rowStyle.SelectionBackColor
                odd.SelectionForeColor = rowStyle.SelectionForeColor
                g.AlternatingRowsDefaultCellStyle = odd
            End If
            g.ColumnHeadersDefaultCellStyle = StyleOf(Appearance.HeaderPanel)
            If g.ColumnHeadersDefaultCellStyle.BackColor.IsEmpty Then g.ColumnHeadersDefaultCellStyle.BackColor = SystemColors.Control
            If Not Appearance.Empty.BackColor.IsEmpty Then g.BackgroundColor = Appearance.Empty.BackColor
            If OptionsView.ShowAutoFilterRow Then g.ColumnHeadersDefaultCellStyle.Padding = New Padding(0, 0, 0, 22)
            g.LayoutFilterRow()
            g.UpdateFooter()
        End Sub
        ' Puts column c at visible position index (-1 hides it) and renumbers the visible columns.
        Friend Sub MoveColumn(c As GridColumn, index As Integer)
            Dim order = Renumber(c, index)
            Dim g = Grid
            If g Is Nothing OrElse _building Then Return
            If order.Any(Function(x) x.DgvColumn Is Nothing OrElse x.DgvColumn.DataGridView IsNot g) Then Return
            Dim inOrder = Enumerable.Range(1, Math.Max(order.Count - 1, 0)).All(Function(i) order(i - 1).DgvColumn.Index < order(i).DgvColumn.Index)
            If Not inOrder Then
                RebuildColumns()
            Else
                For Each x In Columns
                    If x.DgvColumn IsNot Nothing AndAlso x.DgvColumn.DataGridView Is g Then x.DgvColumn.Visible = x.Visible
                Next
            End If
        End Sub
        Private Function Renumber(c As GridColumn, index As Integer) As List(Of GridColumn)
            Dim order = Columns.Where(Function(x) x.Visible AndAlso x IsNot c).OrderBy(Function(x) If(x._visibleIndex < 0, Integer.MaxValue, x._visibleIndex)).ToList()
            If c IsNot Nothing Then
                c._visible = index >= 0
                c._visibleIndex = -1
                If index >= 0 Then order.Insert(Math.Min(index, order.Count), c)
            End If
            For i = 0 To order.Count - 1
                order(i)._visibleIndex = i
            Next
            Return order
        End Function

        ' --- sort and filter ---
        Friend Sub SortChanged(c As GridColumn)
            _sorted.Remove(c)
            If c.SortOrder <> ColumnSortOrder.None Then _sorted.Add(c)
            ApplySort()
        End Sub
        Friend Sub SortBy(c As GridColumn, order As ColumnSortOrder)
            For Each x In _sorted
                x._sortOrder = ColumnSortOrder.None
            Next
            _sorted.Clear()
            c.SortOrder = order
        End Sub
        Friend Sub ApplySort()
            If Grid Is Nothing OrElse _building Then Return
            Dim keep = GetRow(FocusedRowHandle)
            _quiet += 1
            Try
                SetListOrder(keep)
            Finally
                _quiet -= 1
            End Try
            CheckFocus()
        End Sub
        Private Sub SetListOrder(keep As Object)
            ' The sort reaches only a BindingSource or DataView list, as a DataView-style Sort
            ' string. Sorted columns whose field is missing from the list are dropped. Any other
            ' list type stays in source order, unlike DevExpress, which sorts every kind of source
            ' itself.
            Dim s = String.Join(", ", _sorted.Where(Function(c) HasField(c.FieldName)).Select(Function(c) c.FieldName & If(c.SortOrder = ColumnSortOrder.Descending, " DESC", " ASC")))
            Dim l = List()
            If TypeOf l Is BindingSource Then
                Dim bs = DirectCast(l, BindingSource)
                If s = "" Then
                    If bs.IsSorted Then bs.RemoveSort()
                ElseIf bs.Sort <> s Then
                    bs.Sort = s
                End If
            ElseIf TypeOf l Is DataView AndAlso DirectCast(l, DataView).Sort <> s Then
                DirectCast(l, DataView).Sort = s
            End If
            For Each c In Columns
                If c.DgvColumn IsNot Nothing AndAlso c.DgvColumn.DataGridView Is Grid Then c.DgvColumn.HeaderCell.SortGlyphDirection = If(c.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, If(c.SortOrder = ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.None))
            Next
            Refocus(keep)
        End Sub
        Friend Sub ApplyFilter()
            If Grid Is Nothing OrElse _building Then Return
            Dim keep = GetRow(FocusedRowHandle)
            _quiet += 1
            Try
                ' Each column's FilterString is joined into a DataView RowFilter expression. It is
                ' applied only to a BindingSource or DataView list, so filter strings must use
                ' that expression syntax. DevExpress instead parses its own criteria language and
                ' can filter any source.
                Dim f = String.Join(" AND ", Columns.Where(Function(c) c.FilterInfo IsNot Nothing AndAlso c.FilterInfo.FilterString <> "").Select(Function(c) "(" & c.FilterInfo.FilterString & ")"))
                Dim l = List()
                If TypeOf l Is BindingSource Then
                    Dim bs = DirectCast(l, BindingSource)
                    If If(bs.Filter, "") <> f Then bs.Filter = If(f = "", Nothing, f)
                ElseIf TypeOf l Is DataView AndAlso DirectCast(l, DataView).RowFilter <> f Then
                    DirectCast(l, DataView).RowFilter = f
                End If
                Grid.ClearFilterBoxes()
                Refocus(keep)
            Finally
                _quiet -= 1
            End Try
            CheckFocus()
        End Sub
        ' A text typed in the auto filter row: text columns match its start, other columns its value.
        Friend Sub AutoFilter(c As GridColumn, text As String)
            Dim l = List()
            Dim pd = If(l Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(l).Find(c.FieldName, True))
            Dim t = If(pd Is Nothing, GetType(String), If(Nullable.GetUnderlyingType(pd.PropertyType), pd.PropertyType))
            Dim f = "", d As Decimal, dt As Date, b As Boolean
            If text.Trim() = "" OrElse pd Is Nothing Then
            ElseIf t Is GetType(String) Then
                f = "[" & c.FieldName & "] LIKE '" & text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]") & "%'"
            ElseIf t Is GetType(Date) AndAlso Date.TryParse(text, dt) Then
                f = "[" & c.FieldName & "] >= #" & dt.Date.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "# AND [" & c.FieldName & "] < #" & dt.Date.AddDays(1).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
            ElseIf t Is GetType(Boolean) AndAlso Boolean.TryParse(text, b) Then
                f = "[" & c.FieldName & "] = " & b.ToString()
            ElseIf (t.IsPrimitive OrElse t Is GetType(Decimal)) AndAlso Decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then
                f = "[" & c.FieldName & "] = " & d.ToString(CultureInfo.InvariantCulture)
            End If
            c.FilterInfo = If(f = "", Nothing, New ColumnFilterInfo(f))
        End Sub
        Private Sub Refocus(row As Object)
            Dim i = If(row Is Nothing, -1, List().IndexOf(row))
            If i >= 0 Then FocusedRowHandle = i
        End Sub

        ' --- cells and events, called by the GridControl ---
        Friend Sub FormatCell(e As DataGridViewCellFormattingEventArgs)
            Dim c = Grid?.ColumnOf(e.ColumnIndex)
            If c Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim v = e.Value
            If Not TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then
                e.Value = DisplayText(c, v)
                e.FormattingApplied = True
                If c.DgvColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.NotSet AndAlso v IsNot Nothing AndAlso Not TypeOf v Is String AndAlso IsNumeric(v) Then e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
            For Each fc In FormatConditions
                If Not (fc.ApplyToRow OrElse fc.Column Is c) Then Continue For
                If Not fc.Matches(If(fc.Column Is Nothing, v, GetRowCellValue(e.RowIndex, fc.Column))) Then Continue For
                If Not fc.Appearance.BackColor.IsEmpty Then e.CellStyle.BackColor = fc.Appearance.BackColor
                If Not fc.Appearance.ForeColor.IsEmpty Then e.CellStyle.ForeColor = fc.Appearance.ForeColor
                If fc.Appearance.Font IsNot Nothing Then e.CellStyle.Font = fc.Appearance.Font
            Next
        End Sub
        Friend Sub ParseCell(e As DataGridViewCellParsingEventArgs)
            Dim c = Grid?.ColumnOf(e.ColumnIndex)
            If c Is Nothing OrElse Not TypeOf e.Value Is String Then Return
            Dim text = CStr(e.Value)
            Dim t = If(Nullable.GetUnderlyingType(e.DesiredType), e.DesiredType)
            Dim lookup = TryCast(c.ColumnEdit, RepositoryItemLookUpEdit)
            Dim images = TryCast(c.ColumnEdit, RepositoryItemImageComboBox)
            Dim d As Decimal, dt As Date
            If lookup IsNot Nothing Then
                Dim list = lookup.GetList()
                Dim row = If(list Is Nothing, Nothing, list.Cast(Of Object).FirstOrDefault(Function(r) Convert.ToString(RepositoryItemLookUpEdit.GetField(r, lookup.DisplayMember)) = text))
                If row Is Nothing Then Return
                e.Value = RepositoryItemLookUpEdit.GetField(row, lookup.ValueMember)
            ElseIf images IsNot Nothing Then
                Dim item = images.Items.OfType(Of ImageComboBoxItem).FirstOrDefault(Function(i) i.Description = text)
                If item Is Nothing Then Return
                e.Value = item.Value
            ElseIf text.Trim() = "" AndAlso t IsNot GetType(String) Then
                e.Value = DBNull.Value
            ElseIf t Is GetType(Date) AndAlso Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, dt) Then
                e.Value = dt
            ElseIf t.IsPrimitive OrElse t Is GetType(Decimal) Then
                If Not Decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return
                e.Value = Convert.ChangeType(d, t)
            Else
                Return
            End If
            e.ParsingApplied = True
        End Sub
        Friend Sub CheckFocus()
            If _inFocusEvent OrElse _building OrElse _quiet > 0 OrElse Grid Is Nothing Then Return
            Dim cur = FocusedRowHandle
            If cur = _lastFocus Then Return
            Dim prev = _lastFocus
            _lastFocus = cur
            PostRow()
            _inFocusEvent = True
            Try
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, cur))
            Finally
                _inFocusEvent = False
            End Try
        End Sub
        Friend Sub ApplyPendingFocus()
            If _pendingFocus < 0 OrElse Grid Is Nothing OrElse Grid.Rows.Count = 0 OrElse Not Grid.IsHandleCreated Then Return
            Grid.BeginInvoke(New MethodInvoker(Sub() If _pendingFocus >= 0 Then FocusedRowHandle = _pendingFocus))
        End Sub
        Friend Sub CheckCount()
            Dim n = RowCount
            If n = _lastCount Then Return
            _lastCount = n
            RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub OnCellValueChanged(rowHandle As Integer, c As GridColumn)
            If c Is Nothing OrElse _building Then Return
            _dirtyRow = GetRow(rowHandle)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, c, GetRowCellValue(rowHandle, c)))
        End Sub
        ' Ends the edit of a changed row and raises RowUpdated (on leaving the row or the grid).
        Friend Sub PostRow()
            Dim row = _dirtyRow
            If row Is Nothing Then Return
            _dirtyRow = Nothing
            TryCast(row, IEditableObject)?.EndEdit()
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(If(List()?.IndexOf(row), -1), row))
        End Sub
        Friend Function OnShowingEditor() As Boolean
            Dim e As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, e)
            Return e.Cancel
        End Function
        Friend Sub OnValidatingEditor(e As DataGridViewCellValidatingEventArgs)
            Dim a As New BaseContainerValidateEditorEventArgs(e.FormattedValue)
            RaiseEvent ValidatingEditor(Me, a)
            If Not a.Valid Then
                e.Cancel = True
                Grid.Rows(e.RowIndex).ErrorText = a.ErrorText
                Return
            End If
            Grid.Rows(e.RowIndex).ErrorText = ""
            If Not Object.Equals(a.Value, e.FormattedValue) Then _pending = Tuple.Create(e.RowIndex, e.ColumnIndex, a.Value)
        End Sub
        ' Writes the value a ValidatingEditor handler put in place of the typed one.
        Friend Sub OnCellEndEdit()
            Dim p = _pending
            _pending = Nothing
            If p IsNot Nothing AndAlso p.Item1 < Grid.Rows.Count Then Grid.Rows(p.Item1).Cells(p.Item2).Value = If(p.Item3, DBNull.Value)
        End Sub
        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class
End Namespace
