''' <summary>
''' Shows the clauses of a chosen ramo in a grid and lets the user add, edit, delete, reorder and
''' mark them as default. When the form opens, only the ramo picker is usable. cmdOk loads the grid
''' through carrega_grid and locks the picker, and each successful change reloads the grid from the
''' database through carrega_grid. Adding and editing hand off to frmClausulasManutencao through the
''' shared globals wc_auxoperacao, wl_confirmanivel2 and stRamo.codramo. Direct writes use the
''' shared connection cn, opened by abrir_cn and closed after the command succeeds.
''' </summary>
Public Class frmClausulas

    ''' <summary>
    ''' Holds the "ordem" scratch table built on load, which cmdAlfa_Click fills with the clauses
    ''' sorted by description before renumbering them.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmClausulas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before cmdAlfa_Click, which clears and fills ds.Tables("ordem") without
        ' creating it.
        criar_tabela("ordem", ds)

        carrega_combos()

        ' The clause panel stays hidden until a ramo is confirmed with cmdOk.
        fraClausulas.Visible = False
        fraRamo.Enabled = True

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        carrega_grid()

        fraClausulas.Visible = True
        fraRamo.Enabled = False

    End Sub
    ''' <summary>
    ''' Fills the ramo list and preselects the first ramo's codramo, so LookUpEdit1.EditValue
    ''' already has a value when cmdOk is pressed. Reading Rows(0) assumes at least one ramo row was
    ''' loaded, and the function returns True.
    ''' </summary>
    Public Function carrega_combos()

        RamosTableAdapter.Connection = cn

        RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)

        Me.LookUpEdit1.EditValue = Me.DsetCadastro.ramos.Rows(0).Item("codramo")


        Return True

    End Function
    ''' <summary>
    ''' Reloads the clauses of the ramo selected in LookUpEdit1, then derives the boolean unb_padrao
    ''' from the text column usopadrao. For example, "S" becomes True, and "N" or any other value
    ''' becomes False.
    ''' </summary>
    Public Function carrega_grid()

        ClausulasTableAdapter.Connection = cn

        ClausulasTableAdapter.Fill(Me.DsetCadastro.clausulas, Me.LookUpEdit1.EditValue)

        Dim lin As Integer

        For lin = 0 To Me.DsetCadastro.clausulas.Rows.Count - 1
            If Me.DsetCadastro.clausulas.Rows.Item(lin).Item("usopadrao") = "S" Then
                Me.DsetCadastro.clausulas.Rows.Item(lin).Item("unb_padrao") = True
            Else
                Me.DsetCadastro.clausulas.Rows.Item(lin).Item("unb_padrao") = False
            End If
        Next

        Return True

    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click

        ' "I" tells the maintenance dialog to insert a new clause.
        wc_auxoperacao = "I"

        ' Reset before the dialog opens, so the grid reloads only if this run of the dialog sets
        ' the flag to True.
        wl_confirmanivel2 = False

        stRamo.codramo = Me.LookUpEdit1.EditValue

        frmClausulasManutencao.ShowDialog()

        If wl_confirmanivel2 = True Then
            carrega_grid()
        End If

    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click

        ' Does nothing when the grid is empty or no data row is focused.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' "A" tells the maintenance dialog to edit a clause.
        wc_auxoperacao = "A"

        wl_confirmanivel2 = False
        stRamo.codramo = Me.LookUpEdit1.EditValue

        frmClausulasManutencao.ShowDialog()

        If wl_confirmanivel2 = True Then
            carrega_grid()
        End If


    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim Cmd As OleDb.OleDbCommand

        Dim wn_chaveclausula As Integer

        ' The key is read through wn_linhadev(GridView1), the same row lookup used for the
        ' description shown in the confirmation prompt below.
        wn_chaveclausula = Me.DsetCadastro.clausulas.Rows(wn_linhadev(GridView1)).Item("chaveclausula")

        ' Refuses the delete when verifica_utilizacao finds this key in seg_itensclausula.
        If verifica_utilizacao("seg_itensclausula", "chaveclausula", wn_chaveclausula) = True Then
            mensagem("Cláusula está sendo utilizada. Não pode ser excluída.")
            Exit Sub
        End If

        If MsgBox("Pode excluir a cláusula " + Trim(Me.DsetCadastro.clausulas.Rows(wn_linhadev(GridView1)).Item("descr")) + " ?", vbYesNo, "Excluir") = vbNo Then
            Exit Sub
        End If

        Cmd = New OleDb.OleDbCommand

        ' OleDb binds parameters by position, so the one added parameter fills this single
        ' placeholder.
        Cmd.CommandText = "delete from clausulas where chaveclausula=@pchaveclausula"

        Cmd.Parameters.Add("pchaveclausula", OleDb.OleDbType.Integer)

        Cmd.Parameters("pchaveclausula").Value = wn_chaveclausula

        Cmd.Connection = cn

        Try
            abrir_cn()

            Cmd.ExecuteNonQuery()

            cn.Close()

            carrega_grid()

        Catch ex As Exception

            ' If the delete fails, cn.Close and the grid reload are both skipped.
            erro_comum()

        End Try

    End Sub

    Private Sub cmdCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCima.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' Moves work on the focused row handle, so they are refused while any column filter is
        ' active.
        If GridView1.FilteredColumnsCount <> 0 Then
            mensagem("Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        Dim wn_indcur As Integer
        wn_indcur = GridView1.FocusedRowHandle

        ' On success, the grid is reloaded and focus goes to the row above the value wn_reg_move
        ' left by the helper. For example, 3 gives handle 2.
        If move_para_cima_dev(Me.DsetCadastro.clausulas, "chaveclausula", "ordem", "clausulas", wn_indcur) = True Then

            carrega_grid()
            GridView1.FocusedRowHandle = wn_reg_move - 1

        End If


    End Sub

    Private Sub cmdBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If GridView1.FilteredColumnsCount <> 0 Then
            mensagem("Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        Dim wn_indcur As Integer
        wn_indcur = GridView1.FocusedRowHandle

        If move_para_baixo_dev(Me.DsetCadastro.clausulas, "chaveclausula", "ordem", "clausulas", wn_indcur) = True Then

            carrega_grid()
            ' Focus follows the clause down one row. For example, wn_reg_move 3 gives handle 4.
            GridView1.FocusedRowHandle = wn_reg_move + 1

        End If


    End Sub

    Private Sub cmdAlfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlfa.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        If MsgBox("Deseja colocar em ordem alfabética ?", vbYesNo, "Ordem Alfabética") = vbNo Then
            Exit Sub
        End If

        ' Cleared so rows from an earlier run are not renumbered again.
        ds.Tables("ordem").Clear()

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        ' Clauses of the current ramo come back sorted by descr, and their list position becomes
        ' the new ordem.
        cmd.CommandText = "select * from clausulas where codramo=@pcodramo order by descr"
        cmd.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmd.Parameters("pcodramo").Value = Me.LookUpEdit1.EditValue

        Dim Da As OleDb.OleDbDataAdapter

        Da = New OleDb.OleDbDataAdapter(cmd)

        Dim cmdUp As New OleDb.OleDbCommand
        cmdUp.Connection = cn
        cmdUp.CommandText = "update clausulas set ordem=@pordem where chaveclausula=@pchaveclausula"
        cmdUp.Parameters.Add("pordem", OleDb.OleDbType.Integer)
        cmdUp.Parameters.Add("pchaveclausula", OleDb.OleDbType.Integer)

        Try
            abrir_cn()

        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        Dim Tr As OleDb.OleDbTransaction

        ' The select and every update share one transaction, so a failure in any update rolls back
        ' the whole renumbering.
        Tr = cn.BeginTransaction
        cmd.Transaction = Tr
        cmdUp.Transaction = Tr

        Dim lin As Integer
        Dim dr As DataRow

        Try
            Da.Fill(ds.Tables("ordem"))

            For lin = 0 To ds.Tables("ordem").Rows.Count - 1

                dr = ds.Tables("ordem").Rows.Item(lin)

                ' For example, clauses with descr "A", "B" and "C" get ordem 1, 2 and 3.
                cmdUp.Parameters("pordem").Value = lin + 1
                cmdUp.Parameters("pchaveclausula").Value = dr.Item("chaveclausula")

                cmdUp.ExecuteNonQuery()

                dr = Nothing

            Next lin

            Tr.Commit()

            cn.Close()

            carrega_grid()

        Catch ex As Exception
            ' Undoes all ordem updates, and cn is not closed on this path.
            Tr.Rollback()
            erro_comum()

        End Try


    End Sub

    ''' <summary>
    ''' Flips unb_padrao on the focused row and writes the matching "S" or "N" to usopadrao right
    ''' away, which is the same mapping carrega_grid reads. The new value is based on the row's
    ''' stored flag, not on the checkbox state.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.CheckedChanged

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update clausulas set usopadrao=@pusopadrao where chaveclausula=@pchaveclausula"
        cmd.Parameters.Add("pusopadrao", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("pchaveclausula", OleDb.OleDbType.Integer)

        If Me.DsetCadastro.clausulas.Rows.Item(wn_linhadev(GridView1)).Item("unb_padrao") = False Then
            Me.DsetCadastro.clausulas.Rows.Item(wn_linhadev(GridView1)).Item("unb_padrao") = True
            cmd.Parameters("pusopadrao").Value = "S"
        Else
            Me.DsetCadastro.clausulas.Rows.Item(wn_linhadev(GridView1)).Item("unb_padrao") = False
            cmd.Parameters("pusopadrao").Value = "N"
        End If

        cmd.Parameters("pchaveclausula").Value = Me.DsetCadastro.clausulas.Rows.Item(wn_linhadev(GridView1)).Item("chaveclausula")

        Try
            abrir_cn()

            cmd.ExecuteNonQuery()

            cn.Close()

        Catch ex As Exception
            erro_comum()
        End Try


    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp tells frmHelp which form opened it.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
