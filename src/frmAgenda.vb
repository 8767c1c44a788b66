' Shows one user's agenda in a DevExpress scheduler bound to the agenda table of SfdbDataSet, and
' writes inserts, changes and deletions back through AgendaTableAdapter. Load fills the users and
' agenda tables for the user code wn_usuarioagenda over the shared connection cn and picks the
' starting view. The storage events then save edits, with a cap of 20 agenda rows when wl_demo is
' set. The wl_recarregar flag, set on load, makes the first insert refetch the agenda table.
' Appointment editing uses AptForm in place of the built-in dialog, and two navigation links set
' up five print styles before printing.
Imports DevExpress.XtraScheduler, CydeVel.CydeVelAgenda
Imports DevExpress.XtraNavBar

Public Class frmAgenda
    ''' <summary>
    ''' True from load until the first inserted appointment has caused a full reload of the agenda
    ''' table.
    ''' </summary>
    Dim wl_recarregar As Boolean
    Private Sub frmAgenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            wl_recarregar = True

            ' Opens the scheduler on the current date.
            SchedulerControl1.Start = Today

            Me.Text = "Agenda de " & Trim(wc_usuarioagenda)

            Me.Size = New Point(wn_widthform, wn_heightform)
            Me.CenterToParent()

            ' Both adapters use the shared connection cn before filling, so they read from the
            ' same database as the rest of the program.
            UsuariosTableAdapter.Connection = cn
            Me.UsuariosTableAdapter.FillBy_Codusuario(Me.SfdbDataSet.usuarios, wn_usuarioagenda)

            AgendaTableAdapter.Connection = cn
            Me.AgendaTableAdapter.FillBy_CODIGOUSUARIO(Me.SfdbDataSet.agenda, wn_usuarioagenda)

            'Define a visualização inicial da agenda

            Select Case stUsuario.VISUALAGENDA
                ' Maps the user's stored letter to a view; any unlisted letter falls back to Day.
                Case "D"
                    SchedulerControl1.ActiveViewType = SchedulerViewType.Day
                Case "S"
                    SchedulerControl1.ActiveViewType = SchedulerViewType.Week
                Case "M"
                    SchedulerControl1.ActiveViewType = SchedulerViewType.Month
                Case "T"
                    SchedulerControl1.ActiveViewType = SchedulerViewType.WorkWeek
                Case "L"
                    SchedulerControl1.ActiveViewType = SchedulerViewType.Timeline
                Case Else
                    SchedulerControl1.ActiveViewType = SchedulerViewType.Day
            End Select

        Catch ex As Exception
            erro_comum()
        End Try
    End Sub
    Private Sub SchedulerStorage1_AppointmentsChanged(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsChanged
        Try
            'VERSÃO DE DEMONSTRAÇÃO
            If wl_demo = True Then
                ' The check runs after the row is already in the table: with 21 rows the message
                ' is shown and Update is skipped, so the change stays only in memory.
                If SfdbDataSet.agenda.Rows.Count > 20 Then
                    mensagem("Esta é uma versão de demonstração do RensaRa. O número máximo de cadastros da agenda foi atingido. O compromisso não poderá ser incluido." & vbCrLf & "Na versão completa não existe limite de cadastros.")
                    Exit Sub
                End If
            End If

            ' Update sends pending row changes; AcceptChanges then marks all rows unchanged so the
            ' next Update does not resend them.
            AgendaTableAdapter.Update(SfdbDataSet)
            SfdbDataSet.AcceptChanges()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub
    Private Sub SchedulerStorage1_AppointmentsInserted(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsInserted
        'EVENTO DISPARADO NA inserção de um compromisso 

        Try
            'Verifica se é um novo evento
            If IsDBNull(SfdbDataSet.agenda.Rows(SfdbDataSet.agenda.Rows.Count - 1).Item("codigousuario")) Then
                ' Treats the last row of agenda as the new appointment; a row with no owner is
                ' given the current agenda user so it is saved under that user.
                SfdbDataSet.agenda.Rows(SfdbDataSet.agenda.Rows.Count - 1).Item("codigousuario") = wn_usuarioagenda
            End If

            'VERSÃO DE DEMONSTRAÇÃO
            If wl_demo = True Then
                If SfdbDataSet.agenda.Rows.Count > 20 Then
                    mensagem("Esta é uma versão de demonstração do RensaRa. O número máximo de cadastros da agenda foi atingido. O compromisso não poderá ser incluido." & vbCrLf & "Na versão completa não existe limite de cadastros.")
                    Exit Sub
                End If
            End If

            AgendaTableAdapter.Update(SfdbDataSet.agenda)
            SfdbDataSet.AcceptChanges()

            ''PROCEDIMENTO PARA RECARREGAR A PÁGINA ANTES DA IDENTIFICAÇÃO DO COMPROMISSO
            If SfdbDataSet.agenda.Rows.Count = 1 Or wl_recarregar = True Then
                ' Refetches this user's rows after the save when the table holds a single row or
                ' the flag is still set; e.g. on the first insert after load wl_recarregar is
                ' True, so the table is cleared and refilled and the flag is cleared, and later
                ' inserts skip this unless only one row remains.
                SfdbDataSet.agenda.Rows.Clear()
                AgendaTableAdapter.FillBy_CODIGOUSUARIO(SfdbDataSet.agenda, wn_usuarioagenda)
                wl_recarregar = False
            End If

            '' esta rotina foi inserida por causa de um estranho comportamento do mapeamento da tabela
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub SchedulerStorage1_AppointmentsDeleted(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsDeleted
        Try
            ' Deleted rows are sent to the database here, and AcceptChanges removes them from the
            ' dataset's pending changes.
            AgendaTableAdapter.Update(SfdbDataSet)
            SfdbDataSet.AcceptChanges()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub SchedulerControl1_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As DevExpress.XtraScheduler.AppointmentFormEventArgs) Handles SchedulerControl1.EditAppointmentFormShowing
        Try
            Dim appt As Appointment = e.Appointment
            ' createNew is True only for a recurring appointment not yet in storage; AptForm
            ' receives it along with the control and the appointment.
            Dim createNew As Boolean = appt.IsRecurring AndAlso SchedulerStorage1.Appointments.IsNewAppointment(appt)
            Dim form As New AptForm(CType(sender, SchedulerControl), appt, createNew)
            ' The dialog takes on the scheduler's look and feel.
            form.LookAndFeel.ParentLookAndFeel = Me.SchedulerControl1.LookAndFeel
            e.DialogResult = form.ShowDialog()
            SchedulerControl1.Refresh()
            ' Marking the event handled keeps the scheduler from opening its own edit form after
            ' AptForm closes.
            e.Handled = True
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub NavBarItem1_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        Dim indice As Integer
        ' Sets the first five print styles (indices 0 to 4) to 7-point Arial, top and bottom
        ' margins of 50 and monochrome output, then opens the print preview.
        For indice = 0 To 4
            SchedulerControl1.PrintStyles(indice).AppointmentFont = New System.Drawing.Font("Arial", 7.0!)
            SchedulerControl1.PrintStyles(indice).HeadingsFont = New System.Drawing.Font("Arial", 7.0!)
            SchedulerControl1.PrintStyles(indice).PageSettings.Margins.Top = 50
            SchedulerControl1.PrintStyles(indice).PageSettings.Margins.Bottom = 50
            SchedulerControl1.PrintStyles(indice).PageSettings.Color = False
        Next
        SchedulerControl1.ShowPrintPreview()
    End Sub

    Private Sub NavBarItem2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        Dim indice As Integer
        ' Same setup as the preview link, so the options dialog starts from the same styles; this
        ' link opens the print options form instead.
        For indice = 0 To 4
            SchedulerControl1.PrintStyles(indice).AppointmentFont = New System.Drawing.Font("Arial", 7.0!)
            SchedulerControl1.PrintStyles(indice).HeadingsFont = New System.Drawing.Font("Arial", 7.0!)
            SchedulerControl1.PrintStyles(indice).PageSettings.Margins.Top = 50
            SchedulerControl1.PrintStyles(indice).PageSettings.Margins.Bottom = 50
            SchedulerControl1.PrintStyles(indice).PageSettings.Color = False
        Next
        SchedulerControl1.ShowPrintOptionsForm()
    End Sub
End Class
