' Lets the user pick an account group and then list, add, edit, delete or regroup the accounts in
' that group. Two tables in the form's shared DataSet drive everything: "grupos" fills the combo
' once at load, and "contas" is reloaded for the chosen group by carrega_grid after every
' confirmed change. The group frame and the account frame are toggled so that only one is active
' at a time. Add, edit and regroup open modal dialogs and talk to them through the global flags
' wc_auxoperacao and wl_confirma.
Imports System.Data.OleDb

Public Class frmTipoConta
    Public ds As DataSet = New DataSet()

    Private Sub frmTipoConta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables must exist before the loaders fill them, because later code reads them by
        ' name.
        Rotinas.criar_tabela("grupos", ds)
        Rotinas.criar_tabela("contas", ds)

        carrega_combos()

        fraConta.Visible = False
        fraGrupo.Enabled = True

        Rotinas.trava_grid(dbgApoio)
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If Not CBool(carrega_grid()) Then Exit Sub
        fraConta.Visible = True
        fraGrupo.Enabled = False
    End Sub

    Function carrega_combos()
        Try
            Rotinas.abrir_cn()
            Rotinas.carrega_tabela("grupos", "grupoconta", "ordem", ds)
            cn.Close()

            ' With no groups there is nothing to pick, so the form disposes itself.
            If ds.Tables("grupos").Rows.Count <> 0 Then
                Rotinas.preenche_combo(cmbGrupos, "grupos", "nomegrupo", ds)
            Else
                Rotinas.mensagem("Cadastre os grupos antes de cadastrar as contas.")
                Me.Dispose()
            End If
        Catch ex As Exception
            Rotinas.erro_comum()
        End Try

        ' Returns True even after a caught error, so callers cannot detect a failed load.
        Return True
    End Function

    Function carrega_grid()
        Dim i As Integer

        Try
            Rotinas.abrir_cn()
            ' The combo index picks the group row, so the combo items must follow the order of the
            ' "grupos" table. Any exception here, such as no selection (index -1), returns False,
            ' and the account frame stays hidden.
            Rotinas.carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", CInt(ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex)("chavegrupo")))
            cn.Close()
        Catch ex As Exception
            Rotinas.erro_comum()
            Return False
        End Try

        ' Grid row i is filled from table row i, so the grid's current row index can be used
        ' directly as an index into "contas".
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For i = 0 To ds.Tables("contas").Rows.Count - 1
            dbgApoio.Rows.Add()
            dbgApoio.Item("CONTA", i).Value = ds.Tables("contas").Rows(i)("descrconta").ToString
        Next i
        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        fraConta.Visible = False
        fraGrupo.Enabled = True
        cmbGrupos.Focus()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        ' The flag is reset before the dialog opens, so the grid reloads only if this dialog sets
        ' it to True.
        wl_confirma = False
        frmTipoContaManutencao.ShowDialog()
        If wl_confirma Then
            Call carrega_grid()
        End If
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If ds.Tables("contas").Rows.Count = 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmTipoContaManutencao.ShowDialog()
        If wl_confirma Then
            Call carrega_grid()
        End If

    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If ds.Tables("contas").Rows.Count = 0 Then Exit Sub
        Dim cmd As OleDbCommand
        Dim pchaveconta As Integer

        pchaveconta = CInt(ds.Tables("contas").Rows(dbgApoio.CurrentRow.Index)("chaveconta"))

        ' An account that is still referenced in "cabpagar" is never deleted.
        If Rotinas.verifica_utilizacao("cabpagar", "chaveconta", pchaveconta) Then
            Rotinas.mensagem("Conta está sendo utilizada. Não pode ser excluída.")
            Exit Sub
        End If

        If MsgBox("Pode excluir a conta " & Trim(CStr(ds.Tables("contas").Rows(dbgApoio.CurrentRow.Index)("descrconta"))) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        cmd = New OleDbCommand
        cmd.CommandText = "delete from conta where chaveconta=@pchaveconta"
        ' OleDb binds parameters by position, not by name, so only the single parameter's order
        ' matters.
        cmd.Parameters.Add("pchaveconta", OleDbType.Integer)
        cmd.Parameters("pchaveconta").Value = pchaveconta
        cmd.Connection = cn

        Try
            Rotinas.abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' Reloading keeps the grid rows aligned with the refreshed table.
            Call carrega_grid()
        Catch ex As Exception
            Rotinas.erro_comum()
        End Try

    End Sub

    Private Sub cmdTrocarGrupo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrocarGrupo.Click
        If ds.Tables("contas").Rows.Count = 0 Then Exit Sub
        wl_confirma = False
        frmTrocaGrupo.ShowDialog()
        If wl_confirma Then
            Call carrega_grid()
        End If

    End Sub

    Private Sub cmdFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFechar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads this global to find out which screen asked for help.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub


End Class
