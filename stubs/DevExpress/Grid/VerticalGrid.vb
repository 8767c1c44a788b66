' Stand-in for DevExpress (XtraVerticalGrid: VGridControl and its rows), written from the program's use: one caption/value line per row for the current record.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraVerticalGrid.Rows

Namespace DevExpress.XtraVerticalGrid
    Public Class VGridAppearances
        Public ReadOnly Property ReadOnlyRow As New AppearanceObject
        Public ReadOnly Property ReadOnlyRecordValue As New AppearanceObject
    End Class

    Public Class VGridRows
        Inherits Collection(Of BaseRow)
        Friend Event Changed As EventHandler
        Public Sub AddRange(rows As BaseRow())
            For Each r In rows
                Items.Add(r)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ' Shows the current record of DataSource, one line per EditorRow: caption, then the field's value.
    Public Class VGridControl
        Inherits UserControl
        Implements ISupportInitialize
        Private ReadOnly _table As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .RowHeadersVisible = False, .ColumnHeadersVisible = True, .SelectionMode = DataGridViewSelectionMode.CellSelect, .BackgroundColor = SystemColors.Window}
        Private _dataSource As Object
        Private _bs As BindingSource
        Private _init As Boolean

        Public Sub New()
            _table.Columns.Add("caption", "")
            _table.Columns.Add("value", "")
            _table.Columns(0).ReadOnly = True
            ' Mono's DataGridView hides the first row when the headers are hidden, so they are kept, 4 pixels high.
            _table.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            _table.ColumnHeadersHeight = 4
            _table.Columns(0).DefaultCellStyle.BackColor = SystemColors.Control
            _table.DefaultCellStyle.SelectionBackColor = SystemColors.Window
            _table.DefaultCellStyle.SelectionForeColor = SystemColors.ControlText
            Controls.Add(_table)
            AddHandler Rows.Changed, Sub() RefreshRows()
            AddHandler _table.CellEndEdit, AddressOf ValueEdited
        End Sub
        Public ReadOnly Property Rows As New VGridRows
        Public ReadOnly Property Appearance As New VGridAppearances
        Public Property RowHeaderWidth As Integer
            Get
                Return _table.Columns(0).Width
            End Get
            Set(value As Integer)
                _table.Columns(0).Width = value
            End Set
        End Property
        Public Property RecordWidth As Integer
            Get
                Return _table.Columns(1).Width
            End Get
            Set(value As Integer)
                _table.Columns(1).Width = value
            End Set
        End Property
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                If _bs IsNot Nothing Then
                    RemoveHandler _bs.CurrentChanged, AddressOf SourceChanged
                    RemoveHandler _bs.ListChanged, AddressOf SourceChanged
                End If
                _dataSource = value
                _bs = TryCast(value, BindingSource)
                If _bs IsNot Nothing Then
                    AddHandler _bs.CurrentChanged, AddressOf SourceChanged
                    AddHandler _bs.ListChanged, AddressOf SourceChanged
                End If
                RefreshRows()
            End Set
        End Property
        Private Function CurrentRecord() As Object
            If _bs IsNot Nothing Then Return If(_bs.Count > 0, _bs.Current, Nothing)
            If _dataSource Is Nothing OrElse BindingContext Is Nothing Then Return Nothing
            Dim cm = BindingContext(_dataSource)
            Return If(cm.Count > 0, cm.Current, Nothing)
        End Function
        Private Sub SourceChanged(sender As Object, e As EventArgs)
            RefreshRows()
        End Sub
        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            RefreshRows()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False
            RefreshRows()
        End Sub
        Private Sub RefreshRows()
            If _init Then Return
            Dim rec = CurrentRecord()
            Dim editors = Rows.OfType(Of EditorRow)().ToList()
            If _table.Rows.Count <> editors.Count Then
                _table.Rows.Clear()
                For Each r In editors
                    _table.Rows.Add()
                Next
            End If
            For i = 0 To editors.Count - 1
                Dim r = editors(i), line = _table.Rows(i)
                line.Tag = r
                line.Height = Math.Max(r.Height, 18)
                line.Cells(0).Value = r.Properties.Caption
                Dim v = If(rec Is Nothing, Nothing, XtraEditors.Repository.RepositoryItemLookUpEdit.GetField(rec, r.Properties.FieldName))
                line.Cells(1).Value = If(v Is Nothing OrElse IsDBNull(v), "", If(TypeOf v Is Date, CDate(v).ToString("d"), Convert.ToString(v)))
                line.Cells(1).ReadOnly = r.Properties.ReadOnly OrElse rec Is Nothing
                If r.Properties.ReadOnly AndAlso Not Appearance.ReadOnlyRecordValue.ForeColor.IsEmpty Then line.Cells(1).Style.ForeColor = Appearance.ReadOnlyRecordValue.ForeColor
            Next
            _table.Invalidate()
        End Sub
        Private Sub ValueEdited(sender As Object, e As DataGridViewCellEventArgs)
            Dim r = TryCast(_table.Rows(e.RowIndex).Tag, EditorRow)
            Dim drv = TryCast(CurrentRecord(), DataRowView)
            If r Is Nothing OrElse drv Is Nothing OrElse e.ColumnIndex <> 1 Then Return
            Dim text = Convert.ToString(_table.Rows(e.RowIndex).Cells(1).Value)
            Dim col = drv.Row.Table.Columns(r.Properties.FieldName)
            If col Is Nothing Then Return
            Try
                drv.Row(col) = If(text = "" AndAlso col.DataType IsNot GetType(String), DBNull.Value, Convert.ChangeType(text, col.DataType))
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                RefreshRows()
            End Try
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class RowProperties
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class RowEditOptions
        Public Property VGridControl As VGridControl
    End Class

    Public Class VGridOptionsRow
        Public ReadOnly Property RowEdit As New RowEditOptions
    End Class

    Public MustInherit Class BaseRow
        Public Property Name As String = ""
        Public Property Height As Integer = -1
        Public ReadOnly Property OptionsRow As New VGridOptionsRow
        Public ReadOnly Property Properties As New RowProperties
    End Class

    Public Class EditorRow
        Inherits BaseRow
    End Class
End Namespace

Namespace DevExpress.XtraVerticalGrid.Events
    Public Class RowChangedEventArgs
        Inherits EventArgs
    End Class
End Namespace

Namespace DevExpress.XtraVerticalGrid.Editors
    Public Class RowEditorInfo
    End Class
End Namespace
