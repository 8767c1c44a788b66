#If Not wpf Then
#Region "#appointmentform"
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.UI

Namespace CydeVelAgenda
Partial Public Class AptForm
    Inherits AppointmentForm

    Public Sub New(ByVal control As SchedulerControl, ByVal apt As Appointment, ByVal openRecurrenceForm As Boolean)
        MyBase.New(control, apt, openRecurrenceForm)
        InitializeComponent()
    End Sub

    ' Show our custom recurrence form when the 'Recurrence' button is pressed.
    Protected Overrides Sub OnRecurrenceButton()
        Dim control As SchedulerControl = Me.Control
        Dim controller As AppointmentFormController = Me.Controller

        ' Returns before UpdateIntervalControls runs, so the form stays unchanged.
        If Not control.SupportsRecurrence Then
            Return
        End If

        ' Keep this reference so the ReferenceEquals check below can tell whether applying the
        ' recurrence replaced the edited copy, and redraw the form only then.
        Dim editedAppointmentCopy As Appointment = controller.EditedAppointmentCopy
        Dim editedPattern As Appointment = controller.EditedPattern
        ' The dialog edits this copy; it reaches the appointment only through ApplyRecurrence when
        ' OK is returned.
        Dim patternCopy As Appointment = controller.PrepareToRecurrenceEdit()

        Dim form As New AppointmentRecurrenceForm(patternCopy, control.OptionsView.FirstDayOfWeek)
        ' Customize the dialog.
        ' Use DevExpress changeable Skins to draw the dialog.
        form.LookAndFeel.ParentLookAndFeel = Me.LookAndFeel.ParentLookAndFeel
        MessageBox.Show("A custom recurrence form is about to show..")
        Dim result As DialogResult = form.ShowDialog(Me)
        ' A form shown with ShowDialog is not disposed on close, so dispose it here, after its
        ' result is read.
        form.Dispose()
        If result = DialogResult.Abort Then
            ' The Remove button was clicked. 
            ' Remove the event from recurrence.
            controller.RemoveRecurrence()
        Else
            If result = DialogResult.OK Then
                ' The OK button was clicked.
                ' Modify the recurrence options for the existing event.
                controller.ApplyRecurrence(patternCopy)
                ' Synchronize the appointment form edit fields with modified recurrence options. 
                If Not Object.ReferenceEquals(controller.EditedAppointmentCopy, editedAppointmentCopy) Then
                    Me.UpdateForm()
                End If
            End If
        End If

        ' Update the RecurrenceInfo text for the Recurrence button.
        Me.UpdateIntervalControls()
    End Sub

    Private Sub AptForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 1 picks the second resource; the picker is hidden, so users cannot change it.
        Me.edtResource.SelectedIndex = 1
        Me.edtResource.Visible = False
        lblResource.Visible = False
        btnRecurrence.Visible = False
        tbLocation.Properties.MaxLength = 50
    End Sub

End Class
End Namespace
#End Region
#End If
