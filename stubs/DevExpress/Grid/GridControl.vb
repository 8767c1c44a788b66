' Stand-in for DevExpress (XtraGrid: GridControl on a WinForms DataGridView, format conditions, summaries), written from the program's use.
Imports System.Collections.ObjectModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraGrid
    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum
    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

    ' Compares cell values the way the grid does: as numbers, dates or text.
    Friend Module GridValues
        Public Function CompareValues(a As Object, b As Object) As Integer
            Dim an = a Is Nothing OrElse IsDBNull(a), bn = b Is Nothing OrElse IsDBNull(b)
            If an OrElse bn Then Return If(an, 0, 1) - If(bn, 0, 1)
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not (TypeOf a Is String AndAlso TypeOf b Is String) Then Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
            If TypeOf a Is Date OrElse TypeOf b Is Date Then
                If IsDate(a) AndAlso IsDate(b) Then Return CDate(a).CompareTo(CDate(b))
            End If
            Return String.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCultureIgnoreCase)
        End Function
    End Module

    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object
        Public Property Value2 As Object
        Friend Function Matches(v As Object) As Boolean
            Select Case Condition
                Case FormatConditionEnum.Equal : Return CompareValues(v, Value1) = 0
                Case FormatConditionEnum.NotEqual : Return CompareValues(v, Value1) <> 0
                Case FormatConditionEnum.Less : Return CompareValues(v, Value1) < 0
                Case FormatConditionEnum.Greater : Return CompareValues(v, Value1) > 0
                Case FormatConditionEnum.LessOrEqual : Return CompareValues(v, Value1) <= 0
                Case FormatConditionEnum.GreaterOrEqual : Return CompareValues(v, Value1) >= 0
                Case FormatConditionEnum.Between : Return CompareValues(v, Value1) >= 0 AndAlso CompareValues(v, Value2) <= 0
                Case FormatConditionEnum.NotBetween : Return CompareValues(v, Value1) < 0 OrElse CompareValues(v, Value2) > 0
            End Select
            ' Expression and None fall through to here, so such a condition never matches in this
            ' stub; DevExpress evaluates the condition's expression string instead, a property
            ' this class lacks.
            Return False
        End Function
    End Class

    Public Class StyleFormatConditionCollection
        Inherits Collection(Of StyleFormatCondition)
        Public Sub AddRange(items As StyleFormatCondition())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ' A summary over the rows the view shows (column footer or group summary).
    Public Class GridSummaryItem
        Friend Column As GridColumn
        Public Sub New()
        End Sub
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public ReadOnly Property SummaryValue As Object
            Get
                Dim view = Column?.View
                Dim field = If(FieldName <> "", FieldName, Column?.FieldName)
                If view Is Nothing OrElse SummaryType = SummaryItemType.None Then Return Nothing
                Dim n = view.RowCount
                If SummaryType = SummaryItemType.Count Then Return n
                Dim values = Enumerable.Range(0, n).Select(Function(i) view.GetRowCellValue(i, field)).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
                Select Case SummaryType
                    Case SummaryItemType.Sum : Return values.Sum(Function(v) Convert.ToDecimal(v))
                    Case SummaryItemType.Average : Return If(values.Count = 0, 0D, values.Average(Function(v) Convert.ToDecimal(v)))
                    Case SummaryItemType.Min : Return values.OrderBy(Function(v) v, Comparer(Of Object).Create(AddressOf CompareValues)).FirstOrDefault()
                    Case SummaryItemType.Max : Return values.OrderBy(Function(v) v, Comparer(Of Object).Create(AddressOf CompareValues)).LastOrDefault()
                End Select
                Return Nothing
            End Get
        End Property
        Public Function GetDisplayText() As String
            Dim v = SummaryValue
            If v Is Nothing Then Return ""
            Return If(DisplayFormat.Contains("{"), String.Format(DisplayFormat, v), Convert.ToString(v))
        End Function
    End Class

    ''' <summary>
    ''' DevExpress computes a group summary separately for each group of rows. This class inherits
    ''' SummaryValue, which runs over all rows of the view, and the constructor leaves Column unset,
    ''' so SummaryValue gives Nothing until Column is assigned.
    ''' </summary>
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInColumn As GridColumn, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.ShowInColumn = showInColumn
            Me.DisplayFormat = displayFormat
        End Sub
        Public Property ShowInColumn As GridColumn
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits Collection(Of GridSummaryItem)
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class ViewCollection
        Inherits Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class ControlNavigator
        Public Property Name As String = ""
    End Class

    ' Shows the rows of DataSource in the columns of MainView; the view holds the grid logic.
    Public Class GridControl
        Inherits DataGridView
        Implements IPrintable
        Private _mainView As BaseView
        Private _editor As Control
        Private ReadOnly _filterBoxes As New Dictionary(Of GridColumn, TextBox)
        Private _syncingBoxes As Boolean
        Private _footer As Panel
        Public Event EditorKeyPress As KeyPressEventHandler

        ''' <summary>
        ''' Unlike DevExpress's GridControl, this class is a DataGridView, so the DataGridView
        ''' members it inherits (Rows, Columns, CurrentCell and the rest) are reachable through it.
        ''' </summary>
        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            RowHeadersWidth = 24
            BackgroundColor = SystemColors.Window
            EnableHeadersVisualStyles = False
        End Sub
        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property Views As ViewCollection
            Get
                Return ViewCollection
            End Get
        End Property
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        ''' <summary>
        ''' Holds only a Name: no navigator buttons are ever shown, unlike DevExpress's embedded
        ''' navigator.
        ''' </summary>
        Public ReadOnly Property EmbeddedNavigator As New ControlNavigator
        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value Is Nothing Then Return
                value._grid = Me
                ViewCollection.AddRange({value})
                View?.RebuildColumns()
            End Set
        End Property
        Friend ReadOnly Property View As GridView
            Get
                Return TryCast(_mainView, GridView)
            End Get
        End Property
        Friend Function ColumnOf(index As Integer) As GridColumn
            Return If(index < 0 OrElse index >= Columns.Count, Nothing, TryCast(Columns(index).Tag, GridColumn))
        End Function

        ' The auto filter row: one text box per visible column, in the lower part of the column headers. A box keeps the
        ' height its font gives it: asked for another, it would lay the grid out again at every paint, and paint it for ever.
        Friend Sub LayoutFilterRow()
            Dim v = View
            Dim show = v IsNot Nothing AndAlso v.OptionsView.ShowAutoFilterRow
            For Each kv In _filterBoxes.ToList()
                If Not show OrElse kv.Key.DgvColumn Is Nothing OrElse kv.Key.DgvColumn.DataGridView IsNot Me OrElse Not v.Columns.Contains(kv.Key) Then
                    Controls.Remove(kv.Value)
                    kv.Value.Dispose()
                    _filterBoxes.Remove(kv.Key)
                End If
            Next
            If Not show Then Return
            For Each c In v.Columns
                If c.DgvColumn Is Nothing OrElse c.DgvColumn.DataGridView IsNot Me Then Continue For
                Dim box As TextBox = Nothing
                If Not _filterBoxes.TryGetValue(c, box) Then
                    box = New TextBox With {.BorderStyle = BorderStyle.FixedSingle, .Enabled = c.OptionsFilter.AllowAutoFilter}
                    Dim col = c
                    AddHandler box.TextChanged, Sub() If Not _syncingBoxes Then v.AutoFilter(col, box.Text)
                    _filterBoxes(c) = box
                    Controls.Add(box)
                End If
                Dim r = GetColumnDisplayRectangle(c.DgvColumn.Index, False)
                Dim shown = c.Visible AndAlso r.Width > 4
                If shown Then box.SetBounds(r.X + 1, ColumnHeadersHeight - box.Height - 1, r.Width - 2, 0, BoundsSpecified.Location Or BoundsSpecified.Width)
                box.Visible = shown
            Next
        End Sub
        Friend Sub ClearFilterBoxes()
            _syncingBoxes = True
            For Each kv In _filterBoxes
                If kv.Key.FilterInfo Is Nothing Then kv.Value.Text = ""
            Next
            _syncingBoxes = False
        End Sub
        ' Painting follows every scroll, resize and column width change, so the filter boxes and the footer follow it here.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _filterBoxes.Count > 0 Then LayoutFilterRow()
            _footer?.Invalidate()
        End Sub

        ' The footer with the column summaries: a strip docked below a grid that fills its parent.
        Friend Sub UpdateFooter()
            ' Here a footer appears only for a grid docked Fill inside a parent; with any other
            ' dock, ShowFooter shows no summaries, while DevExpress draws the footer inside the
            ' grid whatever its dock.
            Dim show = View IsNot Nothing AndAlso View.OptionsView.ShowFooter AndAlso View.Columns.Any(Function(c) c.SummaryItem.SummaryType <> SummaryItemType.None) AndAlso Dock = DockStyle.Fill AndAlso Parent IsNot Nothing
            If Not show Then
                _footer?.Parent?.Controls.Remove(_footer)
                Return
            End If
            If _footer Is Nothing Then
                _footer = New Panel With {.Height = 20, .Dock = DockStyle.Bottom, .BackColor = SystemColors.Control}
                AddHandler _footer.Paint, AddressOf PaintFooter
            End If
            If _footer.Parent IsNot Parent Then
                _footer.Parent?.Controls.Remove(_footer)
                Parent.Controls.Add(_footer)
                Parent.Controls.SetChildIndex(_footer, Parent.Controls.GetChildIndex(Me) + 1)
            End If
            _footer.Visible = Visible
        End Sub
        Private Sub PaintFooter(sender As Object, e As PaintEventArgs)
            For Each c In View.VisibleColumns
                Dim text = c.SummaryItem.GetDisplayText()
                If text = "" OrElse c.DgvColumn Is Nothing OrElse c.DgvColumn.DataGridView IsNot Me Then Continue For
                Dim r = GetColumnDisplayRectangle(c.DgvColumn.Index, False)
                If r.Width <= 4 Then Continue For
                TextRenderer.DrawText(e.Graphics, text, Font, New Rectangle(r.X + 2, 2, r.Width - 4, 16), ForeColor, TextFormatFlags.Right Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            UpdateFooter()
        End Sub
        Protected Overrides Sub OnDockChanged(e As EventArgs)
            MyBase.OnDockChanged(e)
            UpdateFooter()
        End Sub
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If _footer IsNot Nothing Then _footer.Visible = Visible
        End Sub
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso View IsNot Nothing AndAlso View.OptionsNavigation.EnterMoveNextColumn Then Return MyBase.ProcessDialogKey(Keys.Tab)
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Public Function GetPrintText() As String Implements IPrintable.GetPrintText
            Return If(View Is Nothing, "", View.GetPrintText())
        End Function

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            View?.ApplyPendingFocus()
            View?.CheckFocus()
        End Sub
        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            View?.ApplyPendingFocus()
            View?.CheckCount()
            View?.CheckFocus()
        End Sub
        Protected Overrides Sub OnRowsAdded(e As DataGridViewRowsAddedEventArgs)
            MyBase.OnRowsAdded(e)
            View?.CheckCount()
        End Sub
        Protected Overrides Sub OnRowsRemoved(e As DataGridViewRowsRemovedEventArgs)
            MyBase.OnRowsRemoved(e)
            View?.CheckCount()
            View?.CheckFocus()
        End Sub
        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            View?.ApplySort()
            View?.ApplyFilter()
        End Sub
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            View?.FormatCell(e)
        End Sub
        Protected Overrides Sub OnCellParsing(e As DataGridViewCellParsingEventArgs)
            MyBase.OnCellParsing(e)
            View?.ParseCell(e)
        End Sub
        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
            MyBase.OnDataError(False, e)
        End Sub
        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If e.RowIndex >= 0 Then View?.OnCellValueChanged(e.RowIndex, ColumnOf(e.ColumnIndex))
        End Sub
        Protected Overrides Sub OnRowValidated(e As DataGridViewCellEventArgs)
            MyBase.OnRowValidated(e)
            View?.PostRow()
        End Sub
        Protected Overrides Sub OnLeave(e As EventArgs)
            If IsCurrentCellInEditMode Then EndEdit()
            MyBase.OnLeave(e)
            View?.PostRow()
        End Sub
        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            View?.OnCellEndEdit()
        End Sub
        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            MyBase.OnCellBeginEdit(e)
            If View IsNot Nothing AndAlso Not e.Cancel Then e.Cancel = View.OnShowingEditor()
        End Sub
        Protected Overrides Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
            MyBase.OnCellValidating(e)
            If IsCurrentCellInEditMode AndAlso View IsNot Nothing Then View.OnValidatingEditor(e)
        End Sub
        Protected Overrides Sub OnCurrentCellDirtyStateChanged(e As EventArgs)
            MyBase.OnCurrentCellDirtyStateChanged(e)
            Dim ed = TryCast(ColumnOf(CurrentCellAddress.X)?.ColumnEdit, RepositoryItemCheckEdit)
            ' The check box's new value is committed to the cell at once, after CheckedChanged and
            ' EditValueChanged are raised. In DevExpress the value reaches the row only when the
            ' editor closes or PostEditor is called, so a handler reading the cell may see the new
            ' value here and the old one there.
            If ed IsNot Nothing AndAlso IsCurrentCellDirty Then
                ed.RaiseCheckedChanged(View, EventArgs.Empty)
                ed.RaiseEditValueChanged(View, EventArgs.Empty)
                CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub
        Protected Overrides Sub OnEditingControlShowing(e As DataGridViewEditingControlShowingEventArgs)
            MyBase.OnEditingControlShowing(e)
            If _editor IsNot Nothing Then RemoveHandler _editor.KeyPress, AddressOf EditorKeyPressed
            If TypeOf _editor Is ComboBox Then RemoveHandler DirectCast(_editor, ComboBox).SelectionChangeCommitted, AddressOf ComboSelected
            _editor = e.Control
            AddHandler _editor.KeyPress, AddressOf EditorKeyPressed
            If TypeOf _editor Is ComboBox Then AddHandler DirectCast(_editor, ComboBox).SelectionChangeCommitted, AddressOf ComboSelected
        End Sub
        Private Sub ComboSelected(sender As Object, e As EventArgs)
            View?.OnComboSelected(ColumnOf(CurrentCellAddress.X), DirectCast(sender, ComboBox).SelectedIndex)
        End Sub
        Private Sub EditorKeyPressed(sender As Object, e As KeyPressEventArgs)
            RaiseEvent EditorKeyPress(Me, e)
            ColumnOf(CurrentCellAddress.X)?.ColumnEdit?.RaiseKeyPress(sender, e)
        End Sub
        Protected Overrides Sub OnCellClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellClick(e)
            If e.RowIndex >= 0 Then ColumnOf(e.ColumnIndex)?.ColumnEdit?.RaiseClick(Me, e)
        End Sub
        ' A Click or DoubleClick handler often closes the form (a choice made); Mono's DataGridView goes on with the disposed grid.
        Protected Overrides Sub OnClick(e As EventArgs)
            Try
                MyBase.OnClick(e)
            Catch ex As ObjectDisposedException When IsDisposed
            End Try
            If Not IsDisposed Then View?.RaiseClick(e)
        End Sub
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            Try
                MyBase.OnDoubleClick(e)
            Catch ex As ObjectDisposedException When IsDisposed
            End Try
        End Sub
        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            If Not IsDisposed Then MyBase.OnMouseDoubleClick(e)
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            If Not IsDisposed Then MyBase.OnMouseUp(e)
        End Sub
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            If Not IsDisposed Then MyBase.OnMouseClick(e)
        End Sub
        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            Dim c = ColumnOf(e.ColumnIndex)
            If c Is Nothing OrElse c.DgvColumn.SortMode = DataGridViewColumnSortMode.NotSortable OrElse e.Button <> MouseButtons.Left Then Return
            View.SortBy(c, If(c.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending))
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    ''' <summary>
    ''' No Bands here: a banded view behaves as a plain GridView, with all its columns in one header
    ''' row.
    ''' </summary>
    Public Class BandedGridView
        Inherits GridView
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Card
    ''' <summary>
    ''' Not a GridView, so a grid whose MainView is a CardView gets no columns, summaries or print
    ''' text from it, and shows no cards.
    ''' </summary>
    Public Class CardView
        Inherits BaseView
    End Class
End Namespace
