' Stand-in for DevExpress XtraScheduler.UI (appointment edit form, its controller, recurrence form), written from the program's use.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraScheduler.UI

    ' Edits a copy of the appointment; ApplyChanges writes it back and adds a new one to the storage.
    Public Class AppointmentFormController
        Private ReadOnly _control As SchedulerControl
        Private ReadOnly _source As Appointment
        Public Sub New(control As SchedulerControl, apt As Appointment)
            _control = control
            _source = apt
            EditedAppointmentCopy = apt.Copy()
        End Sub
        Public Property EditedAppointmentCopy As Appointment
        Public ReadOnly Property SourceAppointment As Appointment
            Get
                Return _source
            End Get
        End Property
        Public ReadOnly Property EditedPattern As Appointment
            Get
                Return If(EditedAppointmentCopy.Type = AppointmentType.Pattern, EditedAppointmentCopy, Nothing)
            End Get
        End Property
        Public ReadOnly Property IsNewAppointment As Boolean
            Get
                Return _control.Storage.Appointments.IsNewAppointment(_source)
            End Get
        End Property
        Public Function PrepareToRecurrenceEdit() As Appointment
            Return EditedAppointmentCopy.Copy()
        End Function
        Public Sub ApplyRecurrence(pattern As Appointment)
            Dim copy = pattern.Copy()
            copy.Type = AppointmentType.Pattern
            EditedAppointmentCopy = copy
        End Sub
        Public Sub RemoveRecurrence()
            Dim copy = EditedAppointmentCopy.Copy()
            copy.Type = AppointmentType.Normal
            EditedAppointmentCopy = copy
        End Sub
        Public Sub ApplyChanges()
            _source.Assign(EditedAppointmentCopy)
            If IsNewAppointment Then
                _control.Storage.Appointments.Add(_source)
            Else
                _control.Storage.Appointments.Update(_source)
            End If
        End Sub
        Public Sub DeleteAppointment()
            _control.Storage.Appointments.Remove(_source)
        End Sub
    End Class

    Public Class AppointmentForm
        Inherits Form
        ''' <summary>
        ''' Labels and statuses are fixed lists in this stub, whereas the DevExpress form takes them
        ''' from the scheduler storage, so custom labels or statuses set there do not appear here.
        ''' </summary>
        Private Shared ReadOnly Labels As String() = {"Nenhum", "Importante", "Negócios", "Pessoal", "Férias", "Presença obrigatória", "Viagem", "Preparação necessária", "Aniversário", "Data comemorativa", "Telefonema"}
        Private Shared ReadOnly Statuses As String() = {"Livre", "Provisório", "Ocupado", "Fora do escritório"}
        Private Shared ReadOnly Reminders As TimeSpan() = {TimeSpan.Zero, TimeSpan.FromMinutes(5), TimeSpan.FromMinutes(10), TimeSpan.FromMinutes(15), TimeSpan.FromMinutes(30), TimeSpan.FromHours(1), TimeSpan.FromHours(2), TimeSpan.FromDays(1)}
        Private ReadOnly _control As SchedulerControl
        Private ReadOnly _openRecurrence As Boolean
        Private _resources As List(Of KeyValuePair(Of Object, String))
        Protected Friend tbSubject As New TextEdit
        Protected Friend tbLocation As New TextEdit
        Protected Friend edtLabel As New ComboBoxEdit
        Protected Friend edtShowTimeAs As New ComboBoxEdit
        Protected Friend edtStartDate As New DateEdit
        Protected Friend edtEndDate As New DateEdit
        Protected Friend edtStartTime As New TimeEdit
        Protected Friend edtEndTime As New TimeEdit
        Protected Friend chkAllDay As New CheckEdit
        Protected Friend lblResource As New LabelControl
        Protected Friend edtResource As New ComboBoxEdit
        Protected Friend edtResources As New CheckedComboBoxEdit
        Protected Friend chkReminder As New CheckEdit
        Protected Friend cbReminder As New ComboBoxEdit
        Protected Friend tbDescription As New MemoEdit
        Protected Friend btnOk As New SimpleButton
        Protected Friend btnCancel As New SimpleButton
        Protected Friend btnDelete As New SimpleButton
        Protected Friend btnRecurrence As New SimpleButton

        Public Sub New(control As SchedulerControl, apt As Appointment, openRecurrenceForm As Boolean)
            _control = control
            _openRecurrence = openRecurrenceForm
            Controller = New AppointmentFormController(control, apt)
            Text = "Compromisso"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            MinimizeBox = False
            MaximizeBox = False
            ClientSize = New Size(528, 382)
            Dim put = Sub(caption As String, c As System.Windows.Forms.Control, x As Integer, y As Integer, w As Integer)
                          If caption <> "" Then Controls.Add(New Label With {.Text = caption, .Location = New Point(x - 90, y + 3), .AutoSize = True})
                          c.Location = New Point(x, y)
                          c.Width = w
                          Controls.Add(c)
                      End Sub
            put("Assunto:", tbSubject, 100, 12, 416)
            put("Local:", tbLocation, 100, 40, 170)
            put("Rótulo:", edtLabel, 370, 40, 146)
            put("Início:", edtStartDate, 100, 76, 110)
            put("", edtStartTime, 216, 76, 80)
            chkAllDay.Text = "Dia inteiro"
            put("", chkAllDay, 310, 76, 120)
            put("Fim:", edtEndDate, 100, 104, 110)
            put("", edtEndTime, 216, 104, 80)
            put("Mostrar como:", edtShowTimeAs, 100, 140, 150)
            lblResource.Text = "Recurso:"
            lblResource.Location = New Point(280, 143)
            lblResource.AutoSize = True
            Controls.Add(lblResource)
            put("", edtResource, 370, 140, 146)
            ' edtResources stays hidden in this stub, so the form assigns at most one resource,
            ' whereas the DevExpress form switches to the checked resource list when resource
            ' sharing is on.
            edtResources.Visible = False
            put("", edtResources, 370, 140, 146)
            chkReminder.Text = "Lembrete"
            put("", chkReminder, 10, 172, 86)
            put("", cbReminder, 100, 172, 150)
            tbDescription.Multiline = True
            tbDescription.Height = 150
            put("", tbDescription, 10, 200, 506)
            btnOk.Text = "OK"
            btnCancel.Text = "Cancelar"
            btnDelete.Text = "Excluir"
            btnRecurrence.Text = "Recorrência"
            put("", btnOk, 10, 356, 80)
            put("", btnCancel, 96, 356, 80)
            put("", btnDelete, 182, 356, 80)
            put("", btnRecurrence, 288, 348, 100)
            CancelButton = btnCancel
            For Each s In Labels
                edtLabel.Properties.Items.Add(s)
            Next
            For Each s In Statuses
                edtShowTimeAs.Properties.Items.Add(s)
            Next
            For Each t In Reminders
                cbReminder.Properties.Items.Add(If(t.TotalDays >= 1, t.TotalDays & " dia(s)", If(t.TotalHours >= 1, t.TotalHours & " hora(s)", t.TotalMinutes & " minutos")))
            Next
            AddHandler btnOk.Click, AddressOf OnOk
            AddHandler btnCancel.Click, Sub() DialogResult = DialogResult.Cancel
            AddHandler btnDelete.Click, Sub()
                                            Controller.DeleteAppointment()
                                            DialogResult = DialogResult.Abort
                                        End Sub
            AddHandler btnRecurrence.Click, Sub() OnRecurrenceButton()
            AddHandler chkAllDay.CheckedChanged, Sub() UpdateIntervalControls()
            AddHandler chkReminder.CheckedChanged, Sub() cbReminder.Enabled = chkReminder.Checked
        End Sub

        Public ReadOnly Property Control As SchedulerControl
            Get
                Return _control
            End Get
        End Property
        Public ReadOnly Property Controller As AppointmentFormController
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        ' Shows the edited copy in the fields.
        Public Sub UpdateForm()
            Dim a = Controller.EditedAppointmentCopy
            tbSubject.Text = a.Subject
            tbLocation.Text = a.Location
            tbDescription.Text = a.Description
            edtLabel.SelectedIndex = Math.Max(0, Math.Min(Labels.Length - 1, a.LabelId))
            edtShowTimeAs.SelectedIndex = Math.Max(0, Math.Min(Statuses.Length - 1, a.StatusId))
            edtStartDate.DateTime = a.Start.Date
            edtStartTime.Time = a.Start
            edtEndDate.DateTime = If(a.AllDay AndAlso a.End > a.Start, a.End.AddDays(-1), a.End).Date
            edtEndTime.Time = a.End
            chkAllDay.Checked = a.AllDay
            _resources = _control.Storage.Resources.Items()
            edtResource.Properties.Items.Clear()
            edtResource.Properties.Items.Add("(Nenhum)")
            For Each r In _resources
                edtResource.Properties.Items.Add(r.Value)
            Next
            edtResource.SelectedIndex = _resources.FindIndex(Function(r) a.ResourceId IsNot Nothing AndAlso Object.Equals(r.Key, a.ResourceId)) + 1
            Dim before As TimeSpan
            chkReminder.Checked = TimeSpan.TryParse(a.ReminderInfo, before)
            cbReminder.SelectedIndex = Math.Max(0, Array.IndexOf(Reminders, before))
            cbReminder.Enabled = chkReminder.Checked
            UpdateIntervalControls()
        End Sub

        Public Sub UpdateIntervalControls()
            edtStartTime.Enabled = Not chkAllDay.Checked
            edtEndTime.Enabled = Not chkAllDay.Checked
            btnRecurrence.Text = If(Controller.EditedAppointmentCopy.IsRecurring, "Recorrência (sim)", "Recorrência")
            btnDelete.Enabled = Not Controller.IsNewAppointment
        End Sub

        Protected Overridable Sub OnRecurrenceButton()
            Dim pattern = Controller.PrepareToRecurrenceEdit()
            Using f As New AppointmentRecurrenceForm(pattern, _control.OptionsView.FirstDayOfWeek)
                Dim result = f.ShowDialog(Me)
                If result = DialogResult.Abort Then Controller.RemoveRecurrence()
                If result = DialogResult.OK Then Controller.ApplyRecurrence(pattern)
            End Using
            UpdateIntervalControls()
        End Sub

        ' The fields are filled at load, after a derived form's designer code has run.
        Protected Overrides Sub OnLoad(e As EventArgs)
            UpdateForm()
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            If _openRecurrence Then OnRecurrenceButton()
        End Sub

        Private Sub OnOk(sender As Object, e As EventArgs)
            Dim a = Controller.EditedAppointmentCopy
            Dim allDay = chkAllDay.Checked
            Dim start = edtStartDate.DateTime.Date + If(allDay, TimeSpan.Zero, edtStartTime.Time.TimeOfDay)
            Dim [end] = If(allDay, edtEndDate.DateTime.Date.AddDays(1), edtEndDate.DateTime.Date + edtEndTime.Time.TimeOfDay)
            If [end] < start Then
                MessageBox.Show(Me, "O fim do compromisso é anterior ao início.", Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
            a.Subject = tbSubject.Text
            a.Location = tbLocation.Text
            a.Description = tbDescription.Text
            a.LabelId = Math.Max(0, edtLabel.SelectedIndex)
            a.StatusId = Math.Max(0, edtShowTimeAs.SelectedIndex)
            a.AllDay = allDay
            a.Start = start
            a.End = [end]
            a.ResourceId = If(edtResource.SelectedIndex > 0 AndAlso edtResource.SelectedIndex <= _resources.Count, _resources(edtResource.SelectedIndex - 1).Key, Nothing)
            a.ReminderInfo = If(chkReminder.Checked, Reminders(Math.Max(0, cbReminder.SelectedIndex)).ToString(), "")
            Controller.ApplyChanges()
            DialogResult = DialogResult.OK
        End Sub
    End Class

    ' Confirms the recurrence of the pattern (OK), keeps it as it was (Cancel) or removes it (Abort).
    Public Class AppointmentRecurrenceForm
        Inherits Form
        ''' <summary>
        ''' The pattern is only shown here, not edited: the stub offers just OK, Cancel and Remove
        ''' buttons, whereas the DevExpress recurrence form edits the recurrence type, interval and
        ''' range.
        ''' </summary>
        Public Sub New(pattern As Appointment, firstDayOfWeek As DayOfWeek)
            Text = "Recorrência"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(340, 110)
            Controls.Add(New Label With {.Text = pattern.Subject & " - " & pattern.Start.ToString("g") & " (" & pattern.Start.ToString("dddd") & ")", .Location = New Point(12, 12), .AutoSize = True})
            For Each b In {New Button With {.Text = "OK", .DialogResult = DialogResult.OK}, New Button With {.Text = "Cancelar", .DialogResult = DialogResult.Cancel}, New Button With {.Text = "Remover", .DialogResult = DialogResult.Abort}}
                b.Location = New Point(12 + Controls.OfType(Of Button)().Count() * 100, 70)
                Controls.Add(b)
            Next
        End Sub
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

End Namespace
