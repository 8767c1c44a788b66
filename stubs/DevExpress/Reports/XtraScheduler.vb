' Stand-in for DevExpress XtraScheduler (scheduler control, storage mapped to a DataTable, appointments, date navigator), written from the program's use.
Imports System.Text
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraScheduler

    Public Enum SchedulerViewType
        Day
        Week
        Month
        WorkWeek
        Timeline
    End Enum
    Public Enum AppointmentType
        Normal
        Pattern
        Occurrence
        ChangedOccurrence
        DeletedOccurrence
    End Enum

    Public Class Appointment
        Friend Row As DataRow
        Public Sub New(type As AppointmentType)
            Me.Type = type
        End Sub
        Public Property Type As AppointmentType
        Public Property Start As Date
        Public Property [End] As Date
        Public Property Subject As String = ""
        Public Property Location As String = ""
        Public Property Description As String = ""
        Public Property AllDay As Boolean
        Public Property LabelId As Integer
        Public Property StatusId As Integer
        Public Property ResourceId As Object
        Public Property ReminderInfo As String = ""
        Public ReadOnly Property IsRecurring As Boolean
            Get
                Return Type <> AppointmentType.Normal
            End Get
        End Property
        Public Property Duration As TimeSpan
            Get
                Return [End] - Start
            End Get
            Set(value As TimeSpan)
                [End] = Start + value
            End Set
        End Property
        Public Function Copy() As Appointment
            Dim a = CType(MemberwiseClone(), Appointment)
            a.Row = Nothing
            Return a
        End Function
        Public Sub Assign(src As Appointment)
            Dim r = Row
            For Each p In GetType(Appointment).GetProperties().Where(Function(x) x.CanWrite AndAlso x.Name <> "Duration")
                p.SetValue(Me, p.GetValue(src, Nothing), Nothing)
            Next
            Row = r
        End Sub
    End Class

    Public Class AppointmentMappingInfo
        Public Property Start As String = ""
        Public Property [End] As String = ""
        Public Property Subject As String = ""
        Public Property Location As String = ""
        Public Property Description As String = ""
        Public Property AllDay As String = ""
        Public Property Label As String = ""
        Public Property Status As String = ""
        Public Property ResourceId As String = ""
        Public Property ReminderInfo As String = ""
        Public Property Type As String = ""
        Public Property RecurrenceInfo As String = ""
    End Class
    Public Class ResourceMappingInfo
        Public Property Id As String = ""
        Public Property Caption As String = ""
    End Class

    Public Class PersistentObjectsEventArgs
        Inherits EventArgs
        Public ReadOnly Property Objects As IList
        Public Sub New(objects As IList)
            Me.Objects = objects
        End Sub
    End Class
    Public Delegate Sub PersistentObjectsEventHandler(sender As Object, e As PersistentObjectsEventArgs)

    Public Class AppointmentFormEventArgs
        Inherits EventArgs
        Public ReadOnly Property Appointment As Appointment
        Public Property DialogResult As DialogResult
        Public Property Handled As Boolean
        Public Sub New(apt As Appointment)
            Appointment = apt
        End Sub
    End Class
    Public Delegate Sub AppointmentFormEventHandler(sender As Object, e As AppointmentFormEventArgs)

    Friend Module DataSourceHelper
        Public Function TableOf(src As Object) As DataTable
            If TypeOf src Is DataTable Then Return CType(src, DataTable)
            If TypeOf src Is DataView Then Return CType(src, DataView).Table
            If TypeOf src Is BindingSource Then Return TableOf(CType(src, BindingSource).List)
            If TypeOf src Is DataSet AndAlso CType(src, DataSet).Tables.Count > 0 Then Return CType(src, DataSet).Tables(0)
            Return Nothing
        End Function
        Public Function Has(t As DataTable, column As String) As Boolean
            Return Not String.IsNullOrEmpty(column) AndAlso t.Columns.Contains(column)
        End Function
    End Module

    Public Class ResourceStorage
        Public Property DataSource As Object
        Public ReadOnly Property Mappings As New ResourceMappingInfo
        Public Function Items() As List(Of KeyValuePair(Of Object, String))
            Dim list As New List(Of KeyValuePair(Of Object, String))
            Dim t = TableOf(DataSource)
            If t Is Nothing OrElse Not Has(t, Mappings.Id) Then Return list
            For Each r As DataRow In t.Rows
                If r.RowState <> DataRowState.Deleted Then list.Add(New KeyValuePair(Of Object, String)(r(Mappings.Id), If(Has(t, Mappings.Caption), Convert.ToString(r(Mappings.Caption)), Convert.ToString(r(Mappings.Id)))))
            Next
            Return list
        End Function
    End Class

    ' Appointments are the rows of the mapped table; changes are written back to the rows and reported by the storage's events.
    Public Class AppointmentStorage
        Private ReadOnly _owner As SchedulerStorage
        Private _source As Object
        Friend Sub New(owner As SchedulerStorage)
            _owner = owner
        End Sub
        Public ReadOnly Property Mappings As New AppointmentMappingInfo
        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                ' The handler is moved from the old list to the new one, so after reassignment
                ' only the current source's ListChanged events trigger a refresh.
                If TypeOf _source Is IBindingList Then RemoveHandler CType(_source, IBindingList).ListChanged, AddressOf OnListChanged
                _source = value
                If TypeOf _source Is IBindingList Then AddHandler CType(_source, IBindingList).ListChanged, AddressOf OnListChanged
                _owner.OnDataChanged()
            End Set
        End Property
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            _owner.OnDataChanged()
        End Sub

        Public Function Items() As List(Of Appointment)
            Dim list As New List(Of Appointment)
            Dim t = TableOf(_source)
            If t Is Nothing Then Return list
            For Each r As DataRow In t.Rows
                If r.RowState <> DataRowState.Deleted AndAlso r.RowState <> DataRowState.Detached Then list.Add(Read(r))
            Next
            Return list.OrderBy(Function(a) a.Start).ToList()
        End Function

        Public Function GetAppointments(start As Date, [end] As Date) As List(Of Appointment)
            ' Zero-length appointments that start inside the range are kept. Recurring patterns
            ' are returned once, at their stored Start, and are never expanded into occurrences as
            ' DevExpress does. For a range from 1 to 2 March, an appointment from 28 February to 1
            ' March is excluded because its End is not after the start, while one at 1 March 10:00
            ' with End equal to Start is included.
            Return Items().Where(Function(a) a.Start < [end] AndAlso (a.End > start OrElse a.Start >= start)).ToList()
        End Function

        Public Function IsNewAppointment(apt As Appointment) As Boolean
            Return apt.Row Is Nothing OrElse apt.Row.RowState = DataRowState.Detached
        End Function

        Private Function Read(r As DataRow) As Appointment
            Dim t = r.Table, m = Mappings
            Dim get_ = Function(c As String) If(Has(t, c) AndAlso Not IsDBNull(r(c)), r(c), Nothing)
            ' The Type column is cast straight to AppointmentType. Because Read and Write never
            ' touch the RecurrenceInfo mapping, a pattern row loses its recurrence rule, unlike
            ' DevExpress, which stores and reads the rule through that mapping.
            Dim a As New Appointment(If(get_(m.Type) Is Nothing, AppointmentType.Normal, CType(CInt(get_(m.Type)), AppointmentType)))
            a.Row = r
            If get_(m.Start) IsNot Nothing Then a.Start = CDate(get_(m.Start))
            a.End = If(get_(m.End) Is Nothing, a.Start, CDate(get_(m.End)))
            a.Subject = Convert.ToString(get_(m.Subject))
            a.Location = Convert.ToString(get_(m.Location))
            a.Description = Convert.ToString(get_(m.Description))
            a.AllDay = get_(m.AllDay) IsNot Nothing AndAlso CBool(get_(m.AllDay))
            a.LabelId = If(get_(m.Label) Is Nothing, 0, CInt(get_(m.Label)))
            a.StatusId = If(get_(m.Status) Is Nothing, 0, CInt(get_(m.Status)))
            a.ResourceId = get_(m.ResourceId)
            a.ReminderInfo = Convert.ToString(get_(m.ReminderInfo))
            Return a
        End Function

        Private Sub Write(a As Appointment, r As DataRow)
            Dim t = r.Table, m = Mappings
            Dim put = Sub(c As String, v As Object)
                          ' An empty string written to a non-string column is stored as DBNull.
                          ' This is why an empty ReminderInfo is passed as Nothing above.
                          If Has(t, c) Then r(c) = If(v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso t.Columns(c).DataType IsNot GetType(String)), DBNull.Value, v)
                      End Sub
            put(m.Start, a.Start)
            put(m.End, a.End)
            put(m.Subject, a.Subject)
            put(m.Location, a.Location)
            put(m.Description, a.Description)
            put(m.AllDay, a.AllDay)
            put(m.Label, a.LabelId)
            put(m.Status, a.StatusId)
            put(m.ResourceId, a.ResourceId)
            put(m.ReminderInfo, If(a.ReminderInfo = "", Nothing, a.ReminderInfo))
            put(m.Type, CInt(a.Type))
        End Sub

        ''' <summary>
        ''' This assumes the source resolves to a DataTable through TableOf. The return value is the
        ''' row's index in the table, not an appointment id generated by a data store.
        ''' </summary>
        Public Function Add(apt As Appointment) As Integer
            Dim t = TableOf(_source)
            Dim r = t.NewRow()
            Write(apt, r)
            t.Rows.Add(r)
            apt.Row = r
            _owner.Raise(0, apt)
            Return t.Rows.IndexOf(r)
        End Function

        Friend Sub Update(apt As Appointment)
            Write(apt, apt.Row)
            _owner.Raise(1, apt)
        End Sub

        Public Sub Remove(apt As Appointment)
            If IsNewAppointment(apt) Then Return
            apt.Row.Delete()
            _owner.Raise(2, apt)
        End Sub
    End Class

    Public Class SchedulerStorage
        Inherits DevExpress.DxComponent
        Public Event AppointmentsInserted As PersistentObjectsEventHandler
        Public Event AppointmentsChanged As PersistentObjectsEventHandler
        Public Event AppointmentsDeleted As PersistentObjectsEventHandler
        Friend Event DataChanged As EventHandler
        Public Sub New()
            Appointments = New AppointmentStorage(Me)
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
            Appointments = New AppointmentStorage(Me)
        End Sub
        Public ReadOnly Property Appointments As AppointmentStorage
        Public ReadOnly Property Resources As New ResourceStorage
        Public Function CreateAppointment(type As AppointmentType) As Appointment
            Return New Appointment(type)
        End Function
        Friend Sub OnDataChanged()
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub
        Friend Sub Raise(kind As Integer, apt As Appointment)
            Dim e As New PersistentObjectsEventArgs(New List(Of Object) From {apt})
            Select Case kind
                Case 0 : RaiseEvent AppointmentsInserted(Me, e)
                Case 1 : RaiseEvent AppointmentsChanged(Me, e)
                Case Else : RaiseEvent AppointmentsDeleted(Me, e)
            End Select
            OnDataChanged()
        End Sub
    End Class

    Public Class TimeRuler
    End Class
    Public Class SchedulerViewBase
        Public Property Enabled As Boolean = True
        Public ReadOnly Property TimeRulers As New List(Of TimeRuler)
        Public Property TimeScale As TimeSpan = TimeSpan.FromMinutes(30)
    End Class
    Public Class SchedulerViewRepository
        Public ReadOnly Property DayView As New SchedulerViewBase
        Public ReadOnly Property WorkWeekView As New SchedulerViewBase
        Public ReadOnly Property TimelineView As New SchedulerViewBase
    End Class
    Public Class NavigationButtonOptions
        Public Property NextCaption As String = ">"
        Public Property PrevCaption As String = "<"
    End Class
    Public Class SchedulerOptionsView
        Public ReadOnly Property NavigationButtons As New NavigationButtonOptions
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Sunday
    End Class
    Public Class PrintPageSettings
        Public Property Margins As New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Public Property Color As Boolean = True
    End Class
    Public Class SchedulerPrintStyle
        Public Sub New(name As String, view As SchedulerViewType)
            Me.Name = name
            Me.View = view
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property View As SchedulerViewType
        Public Property AppointmentFont As Font
        Public Property HeadingsFont As Font
        Public ReadOnly Property PageSettings As New PrintPageSettings
        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class

    ' The appointments of the visible range listed one per line; double-click or "Novo" edits through the appointment form.
    Public Class SchedulerControl
        Inherits UserControl
        Implements ISupportInitialize
        Public Event EditAppointmentFormShowing As AppointmentFormEventHandler
        Private _storage As SchedulerStorage
        Private _start As Date = Today
        Private _view As SchedulerViewType
        Private ReadOnly _list As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .HideSelection = False, .MultiSelect = False}
        Private ReadOnly _caption As New Label With {.AutoSize = False, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly _prev As New Button With {.Dock = DockStyle.Left, .Width = 80}
        Private ReadOnly _next As New Button With {.Dock = DockStyle.Right, .Width = 80}
        Private ReadOnly _new As New Button With {.Dock = DockStyle.Left, .Width = 80, .Text = "Novo"}

        Public Sub New()
            Dim bar As New Panel With {.Dock = DockStyle.Top, .Height = 28}
            bar.Controls.AddRange(New Control() {_caption, _new, _prev, _next})
            _list.Columns.Add("Início", 120)
            _list.Columns.Add("Fim", 120)
            _list.Columns.Add("Assunto", 200)
            _list.Columns.Add("Local", 150)
            Controls.Add(_list)
            Controls.Add(bar)
            AddHandler _prev.Click, Sub() Start = Shift(-1)
            AddHandler _next.Click, Sub() Start = Shift(1)
            AddHandler _new.Click, Sub() NewAppointment()
            AddHandler _list.DoubleClick, Sub()
                                              If _list.SelectedItems.Count > 0 Then EditAppointment(CType(_list.SelectedItems(0).Tag, Appointment))
                                          End Sub
            AddHandler _list.KeyDown, Sub(s, e)
                                          If e.KeyCode = Keys.Delete AndAlso _list.SelectedItems.Count > 0 AndAlso _storage IsNot Nothing Then _storage.Appointments.Remove(CType(_list.SelectedItems(0).Tag, Appointment))
                                      End Sub
            For Each v In {"Diário", "Semanal", "Mensal", "Tripartido", "Detalhes do calendário", "Memorando"}
                PrintStyles.Add(New SchedulerPrintStyle(v, If(v = "Semanal", SchedulerViewType.Week, If(v = "Mensal" OrElse v = "Tripartido", SchedulerViewType.Month, SchedulerViewType.Day))))
            Next
            RefreshList()
        End Sub

        Public ReadOnly Property OptionsView As New SchedulerOptionsView
        Public ReadOnly Property Views As New SchedulerViewRepository
        Public ReadOnly Property PrintStyles As New List(Of SchedulerPrintStyle)
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Property Storage As SchedulerStorage
            Get
                Return _storage
            End Get
            Set(value As SchedulerStorage)
                If _storage IsNot Nothing Then RemoveHandler _storage.DataChanged, AddressOf OnDataChanged
                _storage = value
                If _storage IsNot Nothing Then AddHandler _storage.DataChanged, AddressOf OnDataChanged
                RefreshList()
            End Set
        End Property
        Public Property Start As Date
            Get
                Return _start
            End Get
            Set(value As Date)
                _start = value.Date
                RefreshList()
            End Set
        End Property
        Public Property ActiveViewType As SchedulerViewType
            Get
                Return _view
            End Get
            Set(value As SchedulerViewType)
                _view = value
                RefreshList()
            End Set
        End Property
        Public ReadOnly Property SupportsRecurrence As Boolean
            Get
                Return _storage IsNot Nothing AndAlso _storage.Appointments.Mappings.RecurrenceInfo <> ""
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshList()
        End Sub

        Private Sub OnDataChanged(sender As Object, e As EventArgs)
            RefreshList()
        End Sub

        Public Overrides Sub Refresh()
            RefreshList()
            MyBase.Refresh()
        End Sub

        Friend Function Range(view As SchedulerViewType, day As Date) As Date()
            Select Case view
                Case SchedulerViewType.Week
                    ' The offset counts the days back to FirstDayOfWeek. For example, a Wednesday
                    ' with Sunday as the first day gives (7 + 3 - 0) Mod 7 = 3, which lands on
                    ' Sunday. WorkWeek always starts on Monday and spans five days, regardless of
                    ' any work-day settings.
                    Dim first = day.AddDays(-((7 + day.DayOfWeek - OptionsView.FirstDayOfWeek) Mod 7))
                    Return {first, first.AddDays(7)}
                Case SchedulerViewType.WorkWeek
                    Dim first = day.AddDays(-((7 + day.DayOfWeek - DayOfWeek.Monday) Mod 7))
                    Return {first, first.AddDays(5)}
                Case SchedulerViewType.Month
                    Dim first = New Date(day.Year, day.Month, 1)
                    Return {first, first.AddMonths(1)}
                Case SchedulerViewType.Timeline
                    Return {day, day.AddDays(10)}
                Case Else
                    Return {day, day.AddDays(1)}
            End Select
        End Function

        Private Function Shift(direction As Integer) As Date
            Select Case _view
                Case SchedulerViewType.Month : Return _start.AddMonths(direction)
                Case SchedulerViewType.Week, SchedulerViewType.WorkWeek : Return _start.AddDays(7 * direction)
                Case SchedulerViewType.Timeline : Return _start.AddDays(10 * direction)
                Case Else : Return _start.AddDays(direction)
            End Select
        End Function

        Public Function VisibleAppointments() As List(Of Appointment)
            If _storage Is Nothing Then Return New List(Of Appointment)
            Dim r = Range(_view, _start)
            Return _storage.Appointments.GetAppointments(r(0), r(1))
        End Function

        ''' <summary>
        ''' The visible range is shown as a flat list of rows in a ListView, with no time grid.
        ''' ActiveViewType only changes which date range is listed, not the layout, unlike the
        ''' DevExpress views, which draw calendar cells.
        ''' </summary>
        Private Sub RefreshList()
            _prev.Text = OptionsView.NavigationButtons.PrevCaption
            _next.Text = OptionsView.NavigationButtons.NextCaption
            Dim r = Range(_view, _start)
            _caption.Text = If(r(1) = r(0).AddDays(1), r(0).ToString("D"), r(0).ToString("d") & " - " & r(1).AddDays(-1).ToString("d"))
            _list.BeginUpdate()
            _list.Items.Clear()
            For Each a In VisibleAppointments()
                Dim it As New ListViewItem({a.Start.ToString("g"), a.End.ToString("g"), a.Subject, a.Location}) With {.Tag = a}
                _list.Items.Add(it)
            Next
            _list.EndUpdate()
        End Sub

        Public Sub NewAppointment()
            If _storage Is Nothing Then Return
            Dim apt = _storage.CreateAppointment(AppointmentType.Normal)
            ' A new appointment always starts at 9:00 on the first visible day and lasts
            ' DayView.TimeScale (30 minutes unless changed). DevExpress, by contrast, takes the
            ' time cells the user selected.
            apt.Start = _start.AddHours(9)
            apt.End = apt.Start + Views.DayView.TimeScale
            EditAppointment(apt)
        End Sub

        Public Sub EditAppointment(apt As Appointment)
            Dim e As New AppointmentFormEventArgs(apt)
            RaiseEvent EditAppointmentFormShowing(Me, e)
            If Not e.Handled Then
                Using f As New UI.AppointmentForm(Me, apt, False)
                    e.DialogResult = f.ShowDialog(Me)
                End Using
            End If
            RefreshList()
        End Sub

        Friend Function PrintText(style As SchedulerPrintStyle, first As Date, last As Date) As String
            Dim sb As New StringBuilder
            sb.AppendLine(If(FindForm() Is Nothing, "Agenda", FindForm().Text) & " - " & style.Name)
            sb.AppendLine(first.ToString("d") & " - " & last.AddDays(-1).ToString("d"))
            ' This throws when no storage is attached, so both callers check _storage first.
            ' Appointments are grouped by start day, and each multi-day appointment is listed only
            ' under the day it starts.
            For Each day In _storage.Appointments.GetAppointments(first, last).GroupBy(Function(a) a.Start.Date)
                sb.AppendLine("--- " & day.Key.ToString("D"))
                For Each a In day
                    sb.AppendLine(If(a.AllDay, "Dia inteiro", a.Start.ToString("t") & " - " & a.End.ToString("t")) & "   " & a.Subject & If(a.Location <> "", " (" & a.Location & ")", "") & If(a.Description <> "", "   " & a.Description.Replace(vbCrLf, " "), ""))
                Next
            Next
            Return sb.ToString()
        End Function

        Public Sub ShowPrintPreview()
            If _storage Is Nothing Then Return
            Dim style = PrintStyles.FirstOrDefault(Function(s) s.View = _view)
            If style Is Nothing Then style = PrintStyles(0)
            Dim r = Range(_view, _start)
            DevExpress.XtraPrinting.DocumentWriter.Publish("Agenda", PrintText(style, r(0), r(1)), True, False)
        End Sub

        ' Choice of print style and date range, then the preview of that range.
        Public Sub ShowPrintOptionsForm()
            If _storage Is Nothing Then Return
            Using f As New Form With {.Text = "Opções de impressão", .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent, .ClientSize = New Size(320, 150), .MinimizeBox = False, .MaximizeBox = False}
                Dim styles As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(90, 12), .Width = 210}
                styles.Items.AddRange(PrintStyles.ToArray())
                styles.SelectedIndex = 0
                Dim r = Range(_view, _start)
                Dim dFrom As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Location = New Point(90, 44), .Width = 210, .Value = r(0)}
                Dim dTo As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Location = New Point(90, 76), .Width = 210, .Value = r(1).AddDays(-1)}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(144, 112)}
                Dim cancel As New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel, .Location = New Point(226, 112)}
                f.Controls.AddRange(New Control() {New Label With {.Text = "Estilo:", .Location = New Point(12, 15), .AutoSize = True}, styles,
                    New Label With {.Text = "De:", .Location = New Point(12, 47), .AutoSize = True}, dFrom, New Label With {.Text = "Até:", .Location = New Point(12, 79), .AutoSize = True}, dTo, ok, cancel})
                f.AcceptButton = ok
                f.CancelButton = cancel
                If f.ShowDialog(Me) = DialogResult.OK Then
                    DevExpress.XtraPrinting.DocumentWriter.Publish("Agenda", PrintText(CType(styles.SelectedItem, SchedulerPrintStyle), dFrom.Value.Date, dTo.Value.Date.AddDays(1)), True, False)
                End If
            End Using
        End Sub
    End Class

    Public Class DateNavigator
        Inherits MonthCalendar
        Implements ISupportInitialize
        Public Property SchedulerControl As SchedulerControl
        Public Property View As DevExpress.XtraEditors.Controls.DateEditCalendarViewType
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub OnDateSelected(e As DateRangeEventArgs)
            MyBase.OnDateSelected(e)
            ' Only the first selected day is passed on, and the view type is kept, so a multi-day
            ' selection does not widen the scheduler's visible interval as the DevExpress
            ' DateNavigator does.
            If SchedulerControl IsNot Nothing Then SchedulerControl.Start = e.Start
        End Sub
    End Class

End Namespace
