' Stand-in for DevExpress (XtraGrid.Columns: grid columns, their options, sort and filter info), written from the program's use.
Imports System.Collections.ObjectModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Columns
    Public Class OptionsColumn
        Private ReadOnly _owner As GridColumn
        Private _allowEdit As Boolean = True, _allowFocus As Boolean = True, _readOnly As Boolean
        Private _allowSort As DefaultBoolean = DefaultBoolean.Default
        Friend Sub New(owner As GridColumn)
            _owner = owner
        End Sub
        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value
                _owner.OnChanged()
            End Set
        End Property
        Public Property AllowFocus As Boolean
            Get
                Return _allowFocus
            End Get
            Set(value As Boolean)
                _allowFocus = value
                _owner.OnChanged()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                _owner.OnChanged()
            End Set
        End Property
        Public Property AllowSort As DefaultBoolean
            Get
                Return _allowSort
            End Get
            Set(value As DefaultBoolean)
                _allowSort = value
                _owner.OnChanged()
            End Set
        End Property
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowIncrementalSearch As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property FixedWidth As Boolean
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property ImmediateUpdateAutoFilter As Boolean = True
    End Class

    Public Class ColumnFilterInfo
        Public Sub New()
        End Sub
        Public Sub New(filterString As String)
            Me.FilterString = filterString
        End Sub
        Public Property FilterString As String = ""
    End Class

    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits Collection(Of GridColumnSortInfo)
        Public Sub AddRange(items As GridColumnSortInfo())
            For Each si In items
                Add(si)
                si.Column.SortOrder = si.SortOrder
            Next
        End Sub
    End Class

    ' A column of a GridView; setting its properties in code updates the grid at once.
    Public Class GridColumn
        Inherits Component
        Friend View As GridView
        Friend DgvColumn As DataGridViewColumn
        Friend _visible As Boolean
        Friend _visibleIndex As Integer = -1
        Friend _sortOrder As ColumnSortOrder = ColumnSortOrder.None
        Private _fieldName As String = "", _caption As String = "", _width As Integer = 75
        Private _columnEdit As RepositoryItem
        Private _filterInfo As ColumnFilterInfo

        Public Sub New()
            OptionsColumn = New OptionsColumn(Me)
            SummaryItem = New GridSummaryItem With {.Column = Me}
            AddHandler AppearanceCell.Changed, Sub() OnChanged()
            AddHandler AppearanceHeader.Changed, Sub() OnChanged()
        End Sub
        Public Property Name As String = ""
        Public ReadOnly Property OptionsColumn As OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property SummaryItem As GridSummaryItem
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property GroupFormat As New FormatInfo
        Public Property FilterMode As ColumnFilterMode
        Public Property UnboundType As UnboundColumnType
        Public Property ImageAlignment As StringAlignment

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                View?.RebuildColumns()
            End Set
        End Property
        Public Property ColumnEdit As RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As RepositoryItem)
                _columnEdit = value
                View?.RebuildColumns()
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnChanged()
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                OnChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                If View Is Nothing OrElse View.Initializing Then
                    _visible = value
                    If Not value Then _visibleIndex = -1
                Else
                    View.MoveColumn(Me, If(value, Integer.MaxValue, -1))
                End If
            End Set
        End Property
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                If View Is Nothing OrElse View.Initializing Then
                    _visibleIndex = value
                    _visible = value >= 0
                Else
                    View.MoveColumn(Me, value)
                End If
            End Set
        End Property
        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                _sortOrder = value
                View?.SortChanged(Me)
            End Set
        End Property
        Public Property FilterInfo As ColumnFilterInfo
            Get
                Return _filterInfo
            End Get
            Set(value As ColumnFilterInfo)
                _filterInfo = value
                View?.ApplyFilter()
            End Set
        End Property
        Public Sub ClearFilter()
            FilterInfo = Nothing
        End Sub
        Friend Sub OnChanged()
            View?.ApplyColumn(Me)
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Private ReadOnly _view As GridView
        Friend Sub New(view As GridView)
            _view = view
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Items.Add(c)
                c.View = _view
                If c.SortOrder <> ColumnSortOrder.None Then _view.SortChanged(c)
            Next
            _view.RebuildColumns()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.RebuildColumns()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.RebuildColumns()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.RebuildColumns()
        End Sub
    End Class
End Namespace
