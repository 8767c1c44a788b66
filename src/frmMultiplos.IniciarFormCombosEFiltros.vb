' Sets up a multiple-payments form that runs in one of two modes, chosen by wn_auxvarint. The
' value 1 shows the cheque fields and limits payment methods to cheque types and accounts to
' non-cash ones. Any other value gives the generic mode. On load, the form resets its filter
' controls and grids, creates the named tables in ds, and then fills them and binds the combos
' through carrega_combos. Each filter checkbox enables its own input, and the filter button
' reloads the dataset before refilling the grid from it.
Imports DevExpress.XtraPrinting
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraEditors.Controls
Partial Public Class frmMultiplos
    Inherits System.Windows.Forms.Form

    Private Sub frmMultiplos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' carrega_combos reads the same flag again to choose its payment-method and account
        ' queries, so the labels set here and the data loaded later agree only while the flag is
        ' unchanged between the two.
        If wn_auxvarint = 1 Then
            Me.Text = "Pagamentos Múltiplos com Cheque"
            lblTitCheque.Text = "Valor do Cheque"
            lblCheque.Visible = True
            txtCheque.Visible = True
            chkCompensado.Visible = True
        Else
            Me.Text = "Pagamentos Múltiplos Genérico"
            lblTitCheque.Text = "Valor Total"
            lblCheque.Visible = False
            txtCheque.Visible = False
            chkCompensado.Visible = False
        End If
        ' iniciar_form runs before the tables below are created and filled, so it only resets
        ' controls and grids and never reads ds.
        Call iniciar_form()
        ' carrega_combos and preenche_combo_dev later look these tables up in ds by these exact
        ' names, so a renamed table here must be renamed there too.
        Call criar_tabela("tipolanca", ds)
        Call criar_tabela("lojas", ds)
        Call criar_tabela("grupos", ds)
        Call criar_tabela("contas", ds)
        Call criar_tabela("fornecedores", ds)
        Call criar_tabela("cabpagar", ds)
        Call criar_tabela("autocabpagar", ds)
        Call criar_tabela("autodetpagar", ds)
        Call criar_tabela("parametros", ds)
        Call criar_tabela("formas", ds)
        Call criar_tabela("contacorrente", ds)
        ' If carrega_combos returns False, the form is closed and Load stops here. In that case
        ' wl_primeira is never cleared and the grid is never locked.
        If carrega_combos() Then
            wl_primeira = False
            Call trava_grid(dbg)
        Else
            Me.Close()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Declared without a return type, so it returns Object, and it always returns True. The
    ''' default filter keeps only the end date active, set to today; every other criterion is
    ''' unchecked with its input disabled.
    ''' </summary>
    Public Function iniciar_form()
        chkDe.Checked = False
        chkAte.Checked = True
        dteInicio.Enabled = False
        dteFinal.Enabled = True
        dteFinal.DateTime = Today
        chkNumero.Checked = False
        calNumero.Enabled = False
        chkTipo.Checked = False
        cmbTipo.Enabled = False
        chkLoja.Checked = False
        cmbLoja.Enabled = False
        chkGrupo.Checked = False
        cmbGrupo.Enabled = False
        chkConta.Checked = False
        ' The account checkbox starts disabled because chkGrupo_CheckedChanged only enables it
        ' once a group filter is on.
        chkConta.Enabled = False
        cmbConta.Enabled = False
        chkFornecedor.Checked = False
        cmbFornecedor.Enabled = False
        chkValor.Checked = False
        calValor.Enabled = False
        cmbTipo.SelectedIndex = 0
        chkUltimos.Checked = False
        cmbUltimos.Enabled = False
        cmbUltimos.SelectedIndex = 0
        chkDoc.Checked = False
        txtDoc.Text = ""
        txtDoc.Enabled = False
        dbg.Rows.Clear()
        dbg2.Rows.Clear()
        dbg.Columns(1).HeaderText = "Loja/Centro Custo" & Chr(13) & Chr(10) & "Tipo de Lançamento"
        dbg.Columns(3).HeaderText = "Fornecedor" & Chr(13) & Chr(10) & "Nº Documento"
        Dim i As Integer
        ' Both loops start at index 1, so column 0 of each grid keeps whatever ReadOnly setting it
        ' already had.
        For i = 1 To dbg.Columns.Count - 1
            dbg.Columns(i).ReadOnly = True
        Next
        For i = 1 To dbg2.Columns.Count - 1
            dbg2.Columns(i).ReadOnly = True
        Next
        ' The loop above made every dbg2 column from index 1 read-only, and this reopens VALORPAGO
        ' as the one editable amount column.
        dbg2.Columns("VALORPAGO").ReadOnly = False
        lblTotal.Text = "Total Marcado para Seleção: R$ 0,00"
        calCheque.Value = 0
        dtePagto.DateTime = Today
        Return True
    End Function


    ''' <summary>
    ''' Opens the connection, loads every lookup table, and closes the connection before checking
    ''' with falta_cadastro. It returns False before any combo is bound, so on that path the combos
    ''' keep their earlier contents.
    ''' </summary>
    Public Function carrega_combos() As Boolean
        Call abrir_cn()
        carrega_tabela("tipolanca", "tipolanca", "codigo", ds)
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        ' Only accounts of the first group row are loaded, using its chavegrupo value. If there
        ' are no groups, the contas table is left as criar_tabela created it.
        If ds.Tables("grupos").Rows.Count <> 0 Then
            carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", CInt(ds.Tables("grupos").Rows(0).Item("chavegrupo")))
        End If
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by fantasia")
        carrega_tabela_cm("parametros", "parametros", "nome", ds, "select nome from parametros")
        ' In mode 1, payment methods are limited to icheque='S' and accounts to caixa='N'.
        ' Otherwise methods need icheque='N' and iterceiros='N', and every current account is
        ' listed.
        If wn_auxvarint = 1 Then
            carrega_tabela_cm("formas", "tipopagamento", "ordem", ds, "select chavetipopagto,descrtipo from tipopagamento where icheque='S' order by ordem")
            carrega_tabela_cm("contacorrente", "contacorrente", "ordem", ds, "select chave,nome from contacorrente where caixa='N' order by ordem")
        Else
            carrega_tabela_cm("formas", "tipopagamento", "ordem", ds, "select chavetipopagto,descrtipo from tipopagamento where icheque='N' and iterceiros='N' order by ordem")
            carrega_tabela_cm("contacorrente", "contacorrente", "ordem", ds, "select chave,nome from contacorrente order by ordem")
        End If
        VariaveisPublicas.cn.Close()
        If falta_cadastro(ds) Then
            Return False
        End If
        preenche_combo_dev(cmbTipo, "tipolanca", "descr", ds)
        preenche_combo_dev(cmbLoja, "lojas", "nome", ds)
        preenche_combo_dev(cmbGrupo, "grupos", "nomegrupo", ds)
        preenche_combo_dev(cmbForma, "formas", "descrtipo", ds)
        preenche_combo_dev(cmbContaDebitada, "contacorrente", "nome", ds)
        ' The contas table is empty when there are no groups or when the first group has no
        ' accounts. In that case cmbConta is emptied by hand instead of being bound.
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If
        preenche_combo_dev(cmbFornecedor, "fornecedores", "fantasia", ds)
        ' Leaves the supplier combo with no selection after binding.
        cmbFornecedor.SelectedIndex = -1
        Return True
    End Function

    Private Sub chkDe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDe.CheckedChanged
        dteInicio.Enabled = chkDe.Checked
    End Sub

    Private Sub chkAte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAte.CheckedChanged
        dteFinal.Enabled = chkAte.Checked
    End Sub

    Private Sub chkNumero_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNumero.CheckedChanged
        calNumero.Enabled = chkNumero.Checked
    End Sub

    Private Sub chkTipo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTipo.CheckedChanged
        cmbTipo.Enabled = chkTipo.Checked
    End Sub

    Private Sub chkLoja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoja.CheckedChanged
        cmbLoja.Enabled = chkLoja.Checked
    End Sub

    ''' <summary>
    ''' Unchecking the group also unchecks the account checkbox, whose handler then disables
    ''' cmbConta. This keeps an account filter from staying active without its group.
    ''' </summary>
    Private Sub chkGrupo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrupo.CheckedChanged
        If chkGrupo.Checked = True Then
            cmbGrupo.Enabled = True
            chkConta.Enabled = True
        Else
            cmbGrupo.Enabled = False
            chkConta.Checked = False
            chkConta.Enabled = False
        End If
    End Sub

    Private Sub chkConta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkConta.CheckedChanged
        cmbConta.Enabled = chkConta.Checked
    End Sub

    Private Sub chkFornecedor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFornecedor.CheckedChanged
        cmbFornecedor.Enabled = chkFornecedor.Checked
    End Sub

    Private Sub chkValor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkValor.CheckedChanged
        calValor.Enabled = chkValor.Checked
    End Sub

    Private Sub chkUltimos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUltimos.CheckedChanged
        cmbUltimos.Enabled = chkUltimos.Checked
    End Sub

    Private Sub chkDoc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDoc.CheckedChanged
        txtDoc.Enabled = chkDoc.Checked
    End Sub


    Private Sub cmdFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltro.Click
        ' The order matters because carrega_grid_filtro fills the grid from the dataset that
        ' carrega_dataset_filtro has just reloaded.
        Call carrega_dataset_filtro()
        Call carrega_grid_filtro()

    End Sub
End Class
