' Lets the user choose a ramo and then list, add, edit, delete and reorder the coberturas that
' belong to it. Load fills the ramo lookup, and OK loads the grid for the chosen ramo and locks
' that choice. The handlers that write open the shared connection cn through abrir_cn and send
' their SQL straight to the table. Most of them then reload the grid with carrega_grid so that the
' typed dataset matches the table. Add and edit pass the operation code, the ramo and a
' confirmation flag to frmCoberturasManutencao through shared variables.
Imports System.Data.OleDb

Public Class frmCoberturas
    ''' <summary>
    ''' Holds only the scratch "ordem" table, which the alphabetical reorder uses.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmCoberturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "ordem" table has to exist before cmdAlfa_Click clears and fills it.
        criar_tabela("ordem", ds)

        carrega_combos()
        ' The coverage frame stays hidden until OK has loaded a ramo.
        fraCoberturas.Visible = False
        fraRamo.Enabled = True
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        carrega_grid()

        fraCoberturas.Visible = True
        ' The ramo frame is locked because the grid handlers read the ramo from LookUpEdit1, so it
        ' must not change while its coverages are shown.
        fraRamo.Enabled = False
    End Sub

    ''' <summary>
    ''' Fills ramos through cn and preselects the codramo of the first row; with no ramos, Rows(0)
    ''' raises an exception.
    ''' </summary>
    Function carrega_combos()

        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)

        Me.LookUpEdit1.EditValue = Me.DsetCadastro.ramos.Rows(0).Item("codramo")

        Return True
    End Function

    ''' <summary>
    ''' Reloads the coverages of the ramo in LookUpEdit1 and sets the boolean column unb_padrao from
    ''' the text flag usopadrao: "S" gives True and any other value, such as "N", gives False.
    ''' </summary>
    Function carrega_grid()
        Me.CoberturasTableAdapter.Connection = cn
        Me.CoberturasTableAdapter.Fill(Me.DsetCadastro.coberturas, Me.LookUpEdit1.EditValue)

        For lin = 0 To Me.DsetCadastro.coberturas.Rows.Count - 1
            If Me.DsetCadastro.coberturas.Rows(lin).Item("usopadrao") = "S" Then
                Me.DsetCadastro.coberturas.Rows(lin).Item("unb_padrao") = True
            Else
                Me.DsetCadastro.coberturas.Rows(lin).Item("unb_padrao") = False
            End If
        Next

        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' "I" asks the maintenance form to insert. The flag starts False, and the grid is reloaded
        ' only if the dialog sets it True.
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        stRamo.codramo = Me.LookUpEdit1.EditValue
        frmCoberturasManutencao.ShowDialog()
        If wl_confirmanivel2 = True Then
            carrega_grid()
        End If
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        ' A negative handle is not a data row, so there is nothing to act on.
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirmanivel2 = False
        stRamo.codramo = Me.LookUpEdit1.EditValue
        frmCoberturasManutencao.ShowDialog()
        If wl_confirmanivel2 = True Then
            carrega_grid()
        End If
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        ' Each ramo must keep at least one coverage, so the only remaining row cannot be deleted.
        If Me.DsetCadastro.coberturas.Rows.Count = 1 Then
            mensagem("Último registro não pode ser excluido. Cadastre um novo antes de excluir este.")
            Exit Sub
        End If

        Dim cm As OleDbCommand
        Dim vcodcobertura As Integer

        vcodcobertura = Me.DsetCadastro.coberturas.Rows(wn_linhadev(Me.GridView1)).Item("chavecobertura")

        ' A coverage that is referenced in seg_itenscobertura is kept.
        If verifica_utilizacao("seg_itenscobertura", "chavecobertura", vcodcobertura) = True Then
            mensagem("Cobertura está sendo utilizada. Não pode ser excluída.")
            Exit Sub
        End If

        If MsgBox("Pode excluir a cobertura " + Trim(Me.DsetCadastro.coberturas.Rows(wn_linhadev(Me.GridView1)).Item("descr")) + " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        cm = New OleDbCommand
        cm.CommandText = "delete from coberturas where chavecobertura=@pchavecobertura"
        cm.Parameters.Add("pchavecobertura", OleDbType.Integer)
        cm.Parameters("pchavecobertura").Value = vcodcobertura
        cm.Connection = cn

        ' Any failure while opening, deleting or reloading is passed to erro_comum.
        Try
            abrir_cn()

            cm.ExecuteNonQuery()

            cn.Close()

            carrega_grid()

        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCima_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCima.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' The count is used as a Boolean: any active column filter blocks the move, because the
        ' visible row positions would not match the stored order.
        If Me.GridView1.FilteredColumnsCount Then
            mensagem("Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        Dim linha As Integer
        linha = Me.GridView1.FocusedRowHandle

        ' On success the grid is reloaded and focus moves to one row above wn_reg_move; for
        ' example, 3 focuses row 2.
        If move_para_cima_dev(Me.DsetCadastro.coberturas, "chavecobertura", "ordem", "coberturas", linha) = True Then
            carrega_grid()

            Me.GridView1.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub

    Private Sub cmdBaixo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        If Me.GridView1.FilteredColumnsCount Then
            mensagem("Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If

        Dim linha As Integer
        linha = Me.GridView1.FocusedRowHandle
        ' Same as moving up, but focus lands one row below wn_reg_move; for example, 3 focuses row
        ' 4.
        If move_para_baixo_dev(Me.DsetCadastro.coberturas, "chavecobertura", "ordem", "coberturas", linha) = True Then
            carrega_grid()

            Me.GridView1.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub

    Private Sub cmdAlfa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAlfa.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        If MsgBox("Deseja colocar em ordem alfabética ?", MsgBoxStyle.YesNo, "Ordem Alfabética") = MsgBoxResult.No Then Exit Sub

        ' Clearing first keeps rows left from an earlier run out of the renumbering.
        ds.Tables("ordem").Clear()

        Dim cm As New OleDbCommand
        Dim dadp As OleDbDataAdapter

        cm.Connection = cn
        ' Sorting by descr makes each row's position in the fill its new ordem.
        cm.CommandText = "select * from coberturas where codramo=@pcodramo order by descr"
        cm.Parameters.Add("pcodramo", OleDbType.Integer)
        cm.Parameters("pcodramo").Value = Me.LookUpEdit1.EditValue

        dadp = New OleDbDataAdapter(cm)

        Dim cmordem As New OleDbCommand
        cmordem.Connection = cn
        cmordem.CommandText = "update coberturas set ordem=@pordem where chavecobertura=@pchavecobertura"
        cmordem.Parameters.Add("pordem", OleDbType.Integer)
        cmordem.Parameters.Add("pchavecobertura", OleDbType.Integer)

        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        Dim tran As OleDbTransaction
        ' A single transaction covers the read and every update, so a failure partway through can
        ' be rolled back to the previous order.
        tran = cn.BeginTransaction

        cm.Transaction = tran
        cmordem.Transaction = tran

        Try
            dadp.Fill(ds.Tables("ordem"))

            Dim dr As DataRow

            For lin = 0 To ds.Tables("ordem").Rows.Count - 1
                dr = ds.Tables("ordem").Rows(lin)
                ' Numbering starts at 1, so the third description alphabetically gets ordem 3.
                cmordem.Parameters("pordem").Value = lin + 1
                cmordem.Parameters("pchavecobertura").Value = dr("chavecobertura")
                cmordem.ExecuteNonQuery()

                dr = Nothing
            Next

            tran.Commit()

            cn.Close()

            carrega_grid()

        Catch ex As Exception
            ' The transaction's Connection is Nothing once it has been committed, so a failure in
            ' the reload after the commit does not try to roll back.
            If tran.Connection IsNot Nothing Then tran.Rollback()
            erro_comum()
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the default flag of the focused coverage, both in the dataset and in the usopadrao
    ''' column.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.CheckedChanged
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        Dim cm As New OleDbCommand

        cm.Connection = cn
        cm.CommandText = "update coberturas set usopadrao=@pusopadrao where chavecobertura=@pchavecobertura"
        cm.Parameters.Add("pusopadrao", OleDbType.VarChar)
        cm.Parameters.Add("pchavecobertura", OleDbType.Integer)

        ' The new value is the inverse of the stored unb_padrao, not a value read from the editor;
        ' for example, False becomes True and "S" is saved.
        If Me.DsetCadastro.coberturas.Rows(wn_linhadev(Me.GridView1)).Item("unb_padrao") = False Then
            Me.DsetCadastro.coberturas.Rows(wn_linhadev(Me.GridView1)).Item("unb_padrao") = True
            cm.Parameters("pusopadrao").Value = "S"
        Else
            Me.DsetCadastro.coberturas.Rows(wn_linhadev(Me.GridView1)).Item("unb_padrao") = False
            cm.Parameters("pusopadrao").Value = "N"
        End If
        cm.Parameters("pchavecobertura").Value = Me.DsetCadastro.coberturas.Rows(wn_linhadev(Me.GridView1)).Item("chavecobertura")

        Try
            abrir_cn()

            cm.ExecuteNonQuery()

            cn.Close()

        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes the trimmed name of this form in wc_formhelp before showing frmHelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
