''' <summary>
''' Edits one insurer agenda contact, keyed by wn_codaux, or creates it when none exists. Load fills
''' the table and, if it is empty, adds a blank row through the binding source; wl_existe records
''' which case applies and steers the confirm handler. Confirm checks the name, commits the bound
''' edit, sets the keys, saves through the adapter and sets wl_confirma. For an existing contact it
''' also copies the fields into the selected row of the agenda list form. Both buttons close the
''' form by disposing it.
''' </summary>
Public Class frmSeguradorasAgendaManutencao
    Private wl_existe As Boolean
    Private Sub frmSeguradorasAgendaManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Seguradoras_agendaTableAdapter.Connection = cn
        Seguradoras_agendaTableAdapter.FillBy(DsCadAux.seguradoras_agenda, wn_codaux)
        If DsCadAux.seguradoras_agenda.Count = 0 Then
            wl_existe = False
            SeguradorasagendaBindingSource.AddNew()
        Else
            wl_existe = True
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If txtNome.Text = "" Then
            mensagem("Informe o nome do contato.")
            Exit Sub
        End If

        Try
            SeguradorasagendaBindingSource.EndEdit()
            ' Only a newly added row gets its key; an existing row keeps its own.
            If Not wl_existe Then DsCadAux.seguradoras_agenda.Rows(0).Item("chagenda") = wn_codaux
            ' The insurer code comes from the row selected in frmSeguradoras GridView2, so that
            ' form must still have a selection.
            DsCadAux.seguradoras_agenda.Rows(0).Item("codseg") = frmSeguradoras.DsetCadastro.seguradoras.Rows(wn_linhadev(frmSeguradoras.GridView2)).Item("codseg")

            Seguradoras_agendaTableAdapter.Update(DsCadAux.seguradoras_agenda)
            wl_confirma = True

            If wl_existe Then
                With frmSeguradorasAgenda.DsCadAux.seguradoras_agenda.Rows(wn_linhadev(frmSeguradorasAgenda.GridView1))
                    .Item("nome") = txtNome.Text
                    .Item("depto") = TextEdit2.Text
                    .Item("fones") = TextEdit3.Text
                    .Item("email") = TextEdit4.Text
                    .Item("obs") = TextEdit5.Text
                    ' AcceptChanges marks the copied values as unchanged, so the list's dataset
                    ' does not treat them as pending edits.
                    frmSeguradorasAgenda.DsCadAux.seguradoras_agenda.AcceptChanges()
                End With
            End If
            Me.Dispose()

        Catch ex As Exception
            ' Any exception skips Dispose, so the form stays open for another try.
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
