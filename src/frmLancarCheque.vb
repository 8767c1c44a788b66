' Records a payable that is paid by cheques, either as a new entry or as an edit of a saved one,
' with the installments shown in the DsGrid.LancaCheque grid. Load creates and fills the lookup
' tables in ds. When editing, it also reads the saved header, its detail rows and their joined
' pagpagar rows, and copies them into the grid. The user builds installments with Montar and edits
' grid cells, and edits to date, value, account or cheque number carry down to the later rows.
' Confirma validates the fields and checks for reused cheques and duplicate entries. It then
' writes the header, the details and the payment rows in one transaction. Several pieces of form
' state tie these steps together: wl_primeira, wl_tempago, wn_totgrid and the rule that combo
' indexes equal table row positions.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb

Public Class frmLancarCheque
    ''' <summary>
    ''' Holds every lookup and record table for the form. Code throughout uses a combo's
    ''' SelectedIndex directly as a row index into the matching table, so each combo must list its
    ''' rows in table order.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' While True, cmbGrupos_SelectedIndexChanged does nothing. It is set during Load and around
    ''' the group reset after an insert, so that selecting a group by code does not reload the
    ''' account list.
    ''' </summary>
    Dim wl_primeira As Boolean
    Dim wn_colunadbgparcela As Byte = 0
    ''' <summary>
    ''' Sum of the grid values, computed by consiste_campos and written as the header valorc in
    ''' cmdConfirma_Click. It is valid only after a successful consiste_campos call.
    ''' </summary>
    Dim wn_totgrid As Double = 0
    ''' <summary>
    ''' Set when any loaded installment has status P. It disables Montar and switches the save from
    ''' delete-and-reinsert to updating the saved rows in place.
    ''' </summary>
    Dim wl_tempago As Boolean

    ''' <summary>
    ''' Focus returns to the store combo each time the form is activated, because that is the start
    ''' of the Enter-key field chain.
    ''' </summary>
    Private Sub frmLancarCheque_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        cmbLojas.Focus()
    End Sub

    ''' <summary>
    ''' All tables must be created before carrega_combos fills them and before carrega_lancamento
    ''' reads them.
    ''' </summary>
    Private Sub frmLancarCheque_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cmdMontar.Enabled = True
        wl_primeira = True 'Variável de controle utilizado para recarregar o combo das contas após o grupo de contas
        criar_tabela("lojas", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("detpagar", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("contacorrente", ds)
        criar_tabela("formas", ds)
        criar_tabela("parametros_opcoes", ds)
        iniciar_form()
        ' The grid cell combo is filled from the contacorrente rows in table order, so a selected
        ' index k always points at contacorrente row k. The INDICECOMBO column and the save both
        ' rely on this.
        If carrega_combos() Then
            'Carrega combo das contas correntes
            For j As Integer = 0 To ds.Tables("contacorrente").Rows.Count - 1
                RepositoryItemComboBox1.Items.Add(ds.Tables("contacorrente").Rows(j)("NOME").ToString)
            Next
            cmdMontar.Enabled = True
            ' For "I" the form starts empty. Any other value shows the saved key and loads that
            ' record, which needs the cabpagar and detpagar rows that carrega_combos fetched for
            ' "A".
            If wc_auxoperacao = "I" Then
                lblNumero.Text = "Lançamento: NOVO"
            Else
                lblNumero.Text = "Lançamento: " & wn_auxchavecpagar
                carrega_lancamento()
            End If
            ' Cleared only after all combos are positioned. From here on, a group change by the
            ' user reloads the accounts of that group.
            wl_primeira = False
        Else
            Me.Close()
        End If
    End Sub

    'Iniciar formulário
    Public Function iniciar_form()
        ' Resets every input to its default, empties the grid and clears wl_tempago. Load calls
        ' it, and so does a successful insert to prepare the next entry. It returns True in every
        ' case.
        optMesmoDia.Checked = True
        ' The due-date option frame stays disabled until installments exist; Montar or a loaded
        ' record enables it.
        fraVencimento.Enabled = False
        txtDoc.Text = ""
        dteEmissao.DateTime = Today
        calValor.EditValue = Nothing
        cmbParcelas.Value = 1
        txtObs.Clear()
        DsGrid.LancaCheque.Rows.Clear()
        wl_tempago = False
        cmbParcelaInicial.Value = 1
        Return True
    End Function
    'Carrega todos os combos
    Function carrega_combos() As Boolean
        ' Prepared before any table is loaded but run only in "A" mode. Each loaded detail row
        ' then carries its pagpagar key (chaveppagar), debited account and cheque number, and the
        ' save and the duplicate check match these by row position against the grid.
        Dim CMD As OleDbCommand = New OleDbCommand
        CMD.Connection = cn

        ' Because of the inner join, a detail row without a pagpagar row is not loaded.
        CMD.CommandText = "select detpagar.*,pagpagar.chaveppagar,pagpagar.codtipopagamento," & _
                "pagpagar.contadebitada,pagpagar.valor,pagpagar.chequepagto," & _
                "pagpagar.chequecompensado from detpagar inner join pagpagar " & _
                "on detpagar.chavedpagar=pagpagar.chavedpagar where " & _
                "detpagar.chavecpagar=@pchavecpagar"

        CMD.Parameters.Add("pchavecpagar", OleDbType.Integer)
        CMD.Parameters("pchavecpagar").Value = wn_auxchavecpagar

        Dim da As OleDbDataAdapter = New OleDbDataAdapter(CMD)

        abrir_cn()
        'Carrega tabela das lojas
        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        'Carrega tabela dos grupos de contas
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        'Carrega tabela dos parametros opções
        carrega_tabela("parametros_opcoes", "parametros_opcoes", "codigo", ds)
        'Carrega tabela dos fornecedores
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by indefinido desc,fantasia")
        'Carrega tabela das contas correntes
        carrega_tabela_cm("contacorrente", "contacorrente", "ordem", ds, "select chave,nome from contacorrente where caixa='N' order by ordem")
        carrega_tabela_cm("formas", "tipopagamento", "ordem", ds, "select chavetipopagto,descrtipo from tipopagamento where icheque='S' order by ordem")

        ' In edit mode the header is read by key and Rows(0) is taken as that header. The account
        ' list is loaded for the header's group so that carrega_lancamento can position cmbContas;
        ' in insert mode the list stays empty until a group is chosen.
        If wc_auxoperacao = "A" Then
            carrega_tabela_pint("cabpagar", "cabpagar", "chavecpagar", ds, "chavecpagar", wn_auxchavecpagar)
            ' Clearing before Fill keeps a second call from appending rows to the ones already
            ' loaded.
            ds.Tables("detpagar").Clear()
            da.Fill(ds.Tables("detpagar"))

            carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", CInt(ds.Tables("cabpagar").Rows(0)("chavegrupo")))
            If ds.Tables("contas").Rows.Count = 0 Then
                cmbContas.Properties.Items.Clear()
            Else
                preenche_combo_dev(Me.cmbContas, "contas", "descrconta", ds)
            End If

        End If
        cn.Close()
        ' When falta_cadastro reports a gap, Load closes the form instead of showing it.
        If falta_cadastro(ds) Then
            Return False
        End If

        'Carrega Combo das Lojas
        cmbLojas.Properties.Items.Clear()
        ' Each item is built as "codigo - nome" in row order, so the item index matches the lojas
        ' row index used for chavecusto at save.
        For j As Integer = 0 To ds.Tables("lojas").Rows.Count - 1
            With ds.Tables("lojas").Rows(j)
                cmbLojas.Properties.Items.Add(.Item("codigo") & " - " & Trim(.Item("nome")))
            End With
        Next
        ' The first store is the default selection.
        cmbLojas.SelectedIndex = 0
        'Carrega combo dos grupos de contas
        preenche_combo_dev(Me.cmbGrupos, "grupos", "nomegrupo", ds)
        ' Load runs this with wl_primeira True, so clearing the group selection does not trigger
        ' an account reload.
        cmbGrupos.SelectedIndex = -1
        cmbContas.SelectedIndex = -1
        preenche_combo_dev(Me.cmbFornecedores, "fornecedores", "fantasia", ds)
        ' When option 100 answers "S", the first supplier is preselected; otherwise no supplier is
        ' selected.
        If parametro_sim_nao(ds.Tables("parametros_opcoes"), 100) = "S" Then
            cmbFornecedores.SelectedIndex = 0
        Else
            cmbFornecedores.SelectedIndex = -1
        End If
        preenche_combo_dev(Me.cmbForma, "formas", "descrtipo", ds)
        Return True
    End Function
    Public Function carrega_lancamento()
        ' Positions the store, group and account combos by the keys in the header row. The
        ' supplier combo is positioned by scanning fornecedores for a matching codfor, and it is
        ' left unchanged if none matches.
        cmbLojas.SelectedIndex = posiciona_combo_dataset(ds, "lojas", "chave", CInt(ds.Tables("cabpagar").Rows(0)("chavecusto")))
        cmbGrupos.SelectedIndex = posiciona_combo_dataset(ds, "grupos", "chavegrupo", CInt(ds.Tables("cabpagar").Rows(0)("chavegrupo")))
        If ds.Tables("contas").Rows.Count <> 0 Then
            cmbContas.SelectedIndex = posiciona_combo_dataset(ds, "contas", "chaveconta", CInt(ds.Tables("cabpagar").Rows(0)("chaveconta")))
        End If
        For i As Integer = 0 To ds.Tables("fornecedores").Rows.Count - 1
            With ds.Tables("fornecedores").Rows(i)
                If .Item("codfor") = ds.Tables("cabpagar").Rows(0)("codfor") Then
                    cmbFornecedores.SelectedIndex = i
                    Exit For
                End If
            End With
        Next
        With ds.Tables("cabpagar").Rows(0)
            txtDoc.Text = .Item("ndocc")
            dteEmissao.DateTime = .Item("dtemissao")
            calValor.Value = .Item("valorc")
            cmbParcelas.Value = .Item("qtdparcelas")
            txtObs.Text = .Item("obs")
        End With
        ' Each saved detail row becomes the grid row with the same index. The save uses ds
        ' detpagar row i for grid row i when updating, and consiste_igual does the same when
        ' excluding a row's own cheque.
        For i As Integer = 0 To ds.Tables("detpagar").Rows.Count - 1
            With ds.Tables("detpagar").Rows(i)
                ' The initial installment number is set before any grid row is added, so the
                ' renumbering in cmbParcelaInicial_EditValueChanged finds no rows and changes
                ' nothing.
                If i = 0 Then
                    cmbParcelaInicial.Value = .Item("nparcela")
                End If
                DsGrid.LancaCheque.Rows.Add()
                DsGrid.LancaCheque.Rows(i)("numero") = .Item("nparcela")
                DsGrid.LancaCheque.Rows(i)("DOCUMENTO") = .Item("chequepagto")
                DsGrid.LancaCheque.Rows(i)("VENCIMENTO") = .Item("dtvenc")
                DsGrid.LancaCheque.Rows(i)("VALOR") = .Item("valord")
                ' Looks up the debited account by key to fill both the shown name and INDICECOMBO.
                ' If no account matches, CONTA stays null and consiste_campos will refuse the
                ' save.
                For k As Integer = 0 To ds.Tables("contacorrente").Rows.Count - 1
                    If ds.Tables("contacorrente").Rows(k)("chave") = .Item("contadebitada") Then
                        DsGrid.LancaCheque.Rows(i)("CONTA") = ds.Tables("contacorrente").Rows(k)("nome")
                        DsGrid.LancaCheque.Rows(i)("INDICECOMBO") = k
                        Exit For
                    End If
                Next
                ' A row with status P shows its payment date and amount paid. It also locks Montar
                ' and sets wl_tempago, so the saved rows are updated in place rather than rebuilt.
                If .Item("status") = "P" Then
                    DsGrid.LancaCheque.Rows(i)("PAGAMENTO") = formatdatenull(.Item("dtpagto"))
                    DsGrid.LancaCheque.Rows(i)("VALORPAGO") = Format(.Item("vlpago"), "###,###,##0.00")
                    cmdMontar.Enabled = False
                    wl_tempago = True
                End If
            End With
        Next
        ' Loaded installments already have dates, so the due-date option is enabled right away.
        fraVencimento.Enabled = True
        Return True
    End Function
    'Cancelar
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Discards the form without saving once the user confirms.
        If MsgBox("Pode cancelar operação ?", MsgBoxStyle.YesNo, "Cancelar") = MsgBoxResult.Yes Then
            Me.Dispose()
        End If
    End Sub

    Private Sub cmbGrupos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGrupos.SelectedIndexChanged
        If wl_primeira Then
            Exit Sub
        End If
        ' Reloads the accounts for the group at the selected index. Code sets the selection to -1
        ' only while wl_primeira is True.
        cn.Open()
        carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", CInt(ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex)("chavegrupo")))
        cn.Close()
        ' An empty result clears the account items instead of filling the combo.
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbContas.Properties.Items.Clear()
        Else
            preenche_combo_dev(Me.cmbContas, "contas", "descrconta", ds)
        End If
    End Sub

    Private Sub cmdMontar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMontar.Click
        ' Rebuilding always discards the current grid rows. The user may decline and keep them.
        If DsGrid.LancaCheque.Rows.Count <> 0 Then
            If MsgBox("As parcelas lançadas serão removidas para motagem de um novo parcelamento. Confirma operação ?", MsgBoxStyle.YesNo, "Montar Parcelamento") = MsgBoxResult.No Then
                Exit Sub
            Else
                DsGrid.LancaCheque.Rows.Clear()
            End If
        End If
        Dim wf_valor As String
        Dim wf_valornum As Double
        ' With a zero total, every row gets value 0, and consiste_campos then rejects each zero
        ' row until values are typed. Otherwise the total is split evenly and rounded to cents:
        ' 1000 over 3 installments gives 333.33 each. That sums to 999.99, which the total check
        ' rejects until one row is adjusted.
        If calValor.Value = 0 Then
            wf_valor = ""
        Else
            wf_valornum = Math.Round(calValor.Value / cmbParcelas.Value, 2)
            wf_valor = Format(wf_valornum, "###,###,##0.00")
        End If
        ' Installments are numbered from cmbParcelaInicial: an initial value of 3 with 4
        ' installments gives 3, 4, 5 and 6.
        For i As Integer = 0 To cmbParcelas.Value - 1
            DsGrid.LancaCheque.Rows.Add()
            DsGrid.LancaCheque.Rows(i)("numero") = cmbParcelaInicial.Value + i
            DsGrid.LancaCheque.Rows(i)("valor") = wf_valornum
        Next
        fraVencimento.Enabled = True
    End Sub

    ''' <summary>
    ''' Recomputes the due dates from the first row down, each from the previous row, using
    ''' maisummes when same-day is checked and mais30dias otherwise. Nothing happens until row 0 has
    ''' a due date.
    ''' </summary>
    Private Sub optMesmoDia_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMesmoDia.CheckedChanged
        If DsGrid.LancaCheque.Rows.Count = 0 Then
            Exit Sub
        End If
        If IsDBNull(DsGrid.LancaCheque.Rows(0)("vencimento")) Then
            Exit Sub
        End If
        For i As Byte = 1 To DsGrid.LancaCheque.Rows.Count - 1
            If optMesmoDia.Checked Then
                DsGrid.LancaCheque.Rows(i)("vencimento") = maisummes(CDate(DsGrid.LancaCheque.Rows(i - 1)("vencimento")))
            Else
                DsGrid.LancaCheque.Rows(i)("vencimento") = mais30dias(CDate(DsGrid.LancaCheque.Rows(i - 1)("vencimento")))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each KeyPress handler passes the event to muda_enter with the next control. The chain runs
    ''' store, group, account, payment form, document, issue date, value, installments, supplier,
    ''' then the Montar button.
    ''' </summary>
    Private Sub cmbLojas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbLojas.KeyPress
        muda_enter(e, cmbGrupos)
    End Sub

    Private Sub cmbGrupos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGrupos.KeyPress
        muda_enter(e, cmbContas)
    End Sub

    Private Sub cmbCOntas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbContas.KeyPress
        muda_enter(e, cmbForma)
    End Sub

    Private Sub cmbForma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbForma.KeyPress
        muda_enter(e, txtDoc)
    End Sub

    Private Sub txtDoc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDoc.KeyPress
        muda_enter(e, dteEmissao)
    End Sub

    Private Sub dteEmissao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dteEmissao.KeyPress
        muda_enter(e, calValor)
    End Sub

    Private Sub calvalor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor.KeyPress
        muda_enter(e, cmbParcelas)
    End Sub

    Private Sub cmbParcelas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbParcelas.KeyPress
        muda_enter(e, cmbFornecedores)
    End Sub

    Private Sub cmbFornecedores_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbFornecedores.KeyPress
        muda_enter(e, cmdMontar)
    End Sub

    Private Sub cmdBuscarConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarConta.Click
        ' wl_confirma is cleared before the dialog, so only a dialog that sets it leads to
        ' repositioning the combos.
        wl_confirma = False
        frmBuscarConta.ShowDialog()
        If wl_confirma Then
            ' The group must be set first. Its change handler reloads contas for that group
            ' (wl_primeira is False here), and only then can the account index be found in the
            ' reloaded table.
            cmbGrupos.SelectedIndex = posiciona_combo_dataset(ds, "grupos", "chavegrupo", wn_auxgrupo)
            cmbContas.SelectedIndex = posiciona_combo_dataset(ds, "contas", "chaveconta", wn_auxconta)
            cmbForma.Focus()
        End If
    End Sub

    Private Sub cmdBuscaFornecedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscaFornecedor.Click
        ' Both flags are cleared first, and the dialog's outcome picks the branch: a new supplier
        ' reloads the list and selects it by name, while a chosen existing supplier is selected by
        ' its code.
        wl_confirma = False
        wl_confirmafornecedor = False
        frmBuscarFornecedor.ShowDialog()
        If wl_confirmafornecedor Then 'Fornecedor novo opção 1
            abrir_cn()
            ' The new supplier is not in ds yet, so the table is reloaded and the combo refilled
            ' before its text is set.
            carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by indefinido desc,fantasia")
            cn.Close()
            preenche_combo_dev(Me.cmbFornecedores, "fornecedores", "fantasia", ds)
            Me.cmbFornecedores.Text = wc_novafantasia
        Else
            If wl_confirma Then
                'Fornecedor novo opção 2
                For j As Integer = 0 To ds.Tables("fornecedores").Rows.Count - 1
                    With ds.Tables("fornecedores").Rows(j)
                        If .Item("codfor") = wn_auxcodfor Then
                            cmbFornecedores.SelectedIndex = j
                            Exit For
                        End If
                    End With
                Next
            End If
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' The save goes through these gates in order: field validation, the cheque and duplicate
        ' check (1 aborts, 2 asks), the demo limit when wl_demo is set, and a final confirmation.
        ' Only then are the commands built and run.
        If Not consiste_campos() Then
            Exit Sub
        End If
        Select Case consiste_igual()
            Case 1
                Exit Sub
            Case 2
                If MsgBox("Já foi cadastrada uma conta para a mesma Loja/Centro de Custo, do mesmo tipo de Conta, com mesmo Fornecedor, mesmo Valor e mesmo Vencimento. Deseja realmente cadastrar esta conta ?", MsgBoxStyle.YesNo, "Duplicidade") = MsgBoxResult.No Then
                    Exit Sub
                End If
        End Select
        If wl_demo Then
            If Not contas_pagar_demo() Then
                mensagem("A quantidade máxima de lançamentos de contas a pagar para a versão Demonstrativa foi atingida. Para fazer mais lançamentos instale a versão completa do sistema.")
                Exit Sub
            End If
        End If
        If MsgBox("Confirma lançamento ?", MsgBoxStyle.YesNo, "Confirmar") = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim cmdcab As OleDbCommand = New OleDbCommand
        cmdcab.Connection = cn
        ' Insert or update of the header is chosen by wc_auxoperacao; the update targets the saved
        ' key.
        If wc_auxoperacao = "I" Then
            cmdcab.CommandText = "insert into cabpagar (chavecusto,chavegrupo,chaveconta,codfor,ndocc,dtemissao,valorc,qtdparcelas,obs,tipolanca,ultimaparcela) values (@pchavecusto,@pchavegrupo,@pchaveconta,@pcodfor,@pndocc,@pdtemissao,@pvalorc,@pqtdparcelas,@pobs,@ptipolanca,@pultimaparcela)"
        Else
            cmdcab.CommandText = "update cabpagar set chavecusto=@pchavecusto,chavegrupo=@pchavegrupo,chaveconta=@pchaveconta,codfor=@pcodfor,ndocc=@pndocc,dtemissao=@pdtemissao,valorc=@pvalorc,qtdparcelas=@pqtdparcelas,obs=@pobs,tipolanca=@ptipolanca,ultimaparcela=@pultimaparcela where chavecpagar=@pchavecpagar"
        End If
        ' OleDb binds parameters by position, not by name, so parameters are added in the order
        ' their names appear in the SQL. pchavecpagar is added last to match the WHERE clause of
        ' the update.
        cmdcab.Parameters.Add("pchavecusto", OleDbType.Integer)
        cmdcab.Parameters.Add("pchavegrupo", OleDbType.Integer)
        cmdcab.Parameters.Add("pchaveconta", OleDbType.Integer)
        cmdcab.Parameters.Add("pcodfor", OleDbType.Integer)
        cmdcab.Parameters.Add("pndocc", OleDbType.VarChar)
        cmdcab.Parameters.Add("pdtemissao", OleDbType.Date)
        cmdcab.Parameters.Add("pvalorc", OleDbType.Single)
        cmdcab.Parameters.Add("pqtdparcelas", OleDbType.Integer)
        cmdcab.Parameters.Add("pobs", OleDbType.VarChar)
        cmdcab.Parameters.Add("ptipolanca", OleDbType.Integer)
        cmdcab.Parameters.Add("pultimaparcela", OleDbType.Integer)
        If wc_auxoperacao = "A" Then
            cmdcab.Parameters.Add("pchavecpagar", OleDbType.Integer)
            cmdcab.Parameters("pchavecpagar").Value = wn_auxchavecpagar
        End If
        ' Each combo index is used as a row index into its table to get the stored key.
        cmdcab.Parameters("pchavecusto").Value = ds.Tables("lojas").Rows(cmbLojas.SelectedIndex)("chave")
        cmdcab.Parameters("pchavegrupo").Value = ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex)("chavegrupo")
        cmdcab.Parameters("pchaveconta").Value = ds.Tables("contas").Rows(cmbContas.SelectedIndex)("chaveconta")
        cmdcab.Parameters("pcodfor").Value = ds.Tables("fornecedores").Rows(cmbFornecedores.SelectedIndex)("codfor")
        cmdcab.Parameters("pndocc").Value = Trim(txtDoc.Text)
        cmdcab.Parameters("pdtemissao").Value = dteEmissao.DateTime
        ' The header value is the grid sum left by consiste_campos, not calValor. A zero calValor
        ' therefore still saves the real total.
        cmdcab.Parameters("pvalorc").Value = wn_totgrid
        cmdcab.Parameters("pqtdparcelas").Value = cmbParcelas.Value
        cmdcab.Parameters("pobs").Value = Trim(txtObs.Text)
        cmdcab.Parameters("ptipolanca").Value = 2
        ' The last installment number is read from the last grid row: initial 3 with 4
        ' installments stores 6.
        cmdcab.Parameters("pultimaparcela").Value = DsGrid.LancaCheque.Rows(DsGrid.LancaCheque.Rows.Count - 1)("numero")

        Dim CMDCABK As OleDbCommand = New OleDbCommand
        CMDCABK.Connection = cn
        ' After the header insert, this reads the highest chavecpagar inside the same transaction
        ' and takes it as the new header's key.
        CMDCABK.CommandText = "select top 1 chavecpagar from cabpagar order by chavecpagar desc"

        Dim CMDDET As OleDbCommand = New OleDbCommand
        CMDDET.Connection = cn
        ' Details are inserted for a new entry, or when an edited entry has no paid installment
        ' (its old rows are deleted first). Otherwise each saved detail row is updated by its
        ' chavedpagar.
        If wc_auxoperacao = "I" Or Not wl_tempago Then
            ' New installments are written with recebido 'S' and status 'A'.
            CMDDET.CommandText = "insert into detpagar (chavecpagar,nparcela,ndocd,dtvenc,valord,recebido,status) values (@pchavecpagar,@pnparcela,@pndocd,@pdtvenc,@pvalord,'S','A')"
            CMDDET.Parameters.Add("pchavecpagar", OleDbType.Integer)
            CMDDET.Parameters.Add("pnparcela", OleDbType.Integer)
            CMDDET.Parameters.Add("pndocd", OleDbType.VarChar)
            CMDDET.Parameters.Add("pdtvenc", OleDbType.Date)
            CMDDET.Parameters.Add("pvalord", OleDbType.Single)
        Else
            CMDDET.CommandText = "update detpagar set nparcela=@pnparcela,ndocd=@pndocd,dtvenc=@pdtvenc,valord=@pvalord where chavedpagar=@pchavedpagar"
            CMDDET.Parameters.Add("pnparcela", OleDbType.Integer)
            CMDDET.Parameters.Add("pndocd", OleDbType.VarChar)
            CMDDET.Parameters.Add("pdtvenc", OleDbType.Date)
            CMDDET.Parameters.Add("pvalord", OleDbType.Single)
            CMDDET.Parameters.Add("pchavedpagar", OleDbType.Integer)
        End If


        Dim CMDDETK As OleDbCommand = New OleDbCommand
        CMDDETK.Connection = cn
        ' Run right after each detail insert to take the highest chavedpagar as the key of the row
        ' just inserted, which links the payment row to it.
        CMDDETK.CommandText = "select top 1 chavedpagar from detpagar order by chavedpagar desc"

        Dim CMDDETDEL As OleDbCommand = New OleDbCommand
        CMDDETDEL.Connection = cn
        ' Removes every detail of the edited header. It runs only on the delete-and-reinsert path.
        CMDDETDEL.CommandText = "delete from detpagar where chavecpagar=@pchavecpagar"
        CMDDETDEL.Parameters.Add("pchavecpagar", OleDbType.Integer)
        CMDDETDEL.Parameters("pchavecpagar").Value = wn_auxchavecpagar

        Dim CMDPAG As OleDbCommand = New OleDbCommand
        CMDPAG.Connection = cn
        ' Payment rows follow the same split as the details: insert with the new detail key, or
        ' update by the saved chaveppagar.
        If wc_auxoperacao = "I" Or Not wl_tempago Then
            CMDPAG.CommandText = "insert into pagpagar (chavedpagar,codtipopagamento,contadebitada,valor,chequepagto,emissaocheque) values (@pchavedpagar,@pcodtipopagamento,@pcontadebitada,@pvalor,@pchequepagto,@pemissaocheque)"
            CMDPAG.Parameters.Add("pchavedpagar", OleDbType.Integer)
            CMDPAG.Parameters.Add("pcodtipopagamento", OleDbType.Integer)
            CMDPAG.Parameters.Add("pcontadebitada", OleDbType.Integer)
            CMDPAG.Parameters.Add("pvalor", OleDbType.Single)
            CMDPAG.Parameters.Add("pchequepagto", OleDbType.VarChar)
            CMDPAG.Parameters.Add("pemissaocheque", OleDbType.Date)
        Else
            CMDPAG.CommandText = "update pagpagar set codtipopagamento=@pcodtipopagamento,contadebitada=@pcontadebitada,valor=@pvalor,chequepagto=@pchequepagto,emissaocheque=@pemissaocheque where chaveppagar=@pchaveppagar"
            CMDPAG.Parameters.Add("pcodtipopagamento", OleDbType.Integer)
            CMDPAG.Parameters.Add("pcontadebitada", OleDbType.Integer)
            CMDPAG.Parameters.Add("pvalor", OleDbType.Single)
            CMDPAG.Parameters.Add("pchequepagto", OleDbType.VarChar)
            CMDPAG.Parameters.Add("pemissaocheque", OleDbType.Date)
            CMDPAG.Parameters.Add("pchaveppagar", OleDbType.Integer)
        End If

        Dim CMDPAGDEL As OleDbCommand = New OleDbCommand
        CMDPAGDEL.Connection = cn
        ' Deletes one payment row per call; the key is set for each loaded detail row.
        CMDPAGDEL.CommandText = "delete from pagpagar where chaveppagar=@pchaveppagar"
        CMDPAGDEL.Parameters.Add("pchaveppagar", OleDbType.Integer)
        ' If the connection cannot be opened, the save stops before any transaction exists.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        Dim tr As OleDbTransaction
        ' All seven commands share this transaction, so a failure at any step rolls back the
        ' header, detail and payment writes together.
        tr = cn.BeginTransaction
        Dim wn_chavecentas As Integer
        cmdcab.Transaction = tr
        CMDCABK.Transaction = tr
        CMDDET.Transaction = tr
        CMDDETK.Transaction = tr
        CMDDETDEL.Transaction = tr
        CMDPAG.Transaction = tr
        CMDPAGDEL.Transaction = tr

        Try
            cmdcab.ExecuteNonQuery()
            ' The header key for the details is read back after an insert, or taken from the
            ' edited record.
            If wc_auxoperacao = "I" Then
                wn_chavecentas = CMDCABK.ExecuteScalar
            Else
                wn_chavecentas = wn_auxchavecpagar
            End If
            ' On the rebuild path, payment rows are removed first, one per loaded detail row,
            ' while their detail rows still exist. All details are then removed, and every grid
            ' row is inserted fresh below.
            If wc_auxoperacao = "A" And Not wl_tempago Then
                For i As Integer = 0 To ds.Tables("detpagar").Rows.Count - 1
                    With ds.Tables("detpagar").Rows(i)
                        CMDPAGDEL.Parameters("pchaveppagar").Value = .Item("chaveppagar")
                        CMDPAGDEL.ExecuteNonQuery()
                    End With
                Next
                CMDDETDEL.ExecuteNonQuery()
            End If
            ' Each grid row writes its detail first and then its payment row, because the payment
            ' insert needs the detail key.
            For i As Integer = 0 To DsGrid.LancaCheque.Rows.Count - 1
                With DsGrid.LancaCheque.Rows(i)
                    CMDDET.Parameters("pnparcela").Value = .Item("numero")
                    ' A null cheque number is stored as an empty detail document. consiste_campos
                    ' already refuses null numbers, though.
                    If IsDBNull(.Item("documento")) Then
                        CMDDET.Parameters("pndocd").Value = ""
                    Else
                        CMDDET.Parameters("pndocd").Value = Trim(DsGrid.LancaCheque.Rows(i)("DOCUMENTO"))
                    End If
                    CMDDET.Parameters("pdtvenc").Value = .Item("vencimento")
                    CMDDET.Parameters("pvalord").Value = .Item("valor")
                    ' In update mode grid row i is paired with saved detail row i. Montar is
                    ' locked when wl_tempago is set, and the installment count must equal the grid
                    ' count, so the pairing holds.
                    If wc_auxoperacao = "I" Or Not wl_tempago Then
                        CMDDET.Parameters("pchavecpagar").Value = wn_chavecentas
                    Else
                        CMDDET.Parameters("pchavedpagar").Value = ds.Tables("detpagar").Rows(i)("chavedpagar")
                    End If
                    CMDDET.ExecuteNonQuery()
                    'Alterações para gravar dados do cheque e pagamento
                    CMDPAG.Parameters("pcodtipopagamento").Value = ds.Tables("formas").Rows(cmbForma.SelectedIndex)("chavetipopagto")
                    ' The row's INDICECOMBO points at the contacorrente row whose key becomes the
                    ' debited account.
                    CMDPAG.Parameters("pcontadebitada").Value = ds.Tables("contacorrente").Rows(DsGrid.LancaCheque.Rows(i)("indicecombo"))("chave")
                    CMDPAG.Parameters("pvalor").Value = .Item("valor")
                    CMDPAG.Parameters("pchequepagto").Value = .Item("documento")
                    CMDPAG.Parameters("pemissaocheque").Value = dteEmissao.DateTime
                    If wc_auxoperacao = "I" Or Not wl_tempago Then
                        ' CMDDETK runs right after CMDDET inserts this row, so the highest
                        ' chavedpagar is that row's key.
                        CMDPAG.Parameters("pchavedpagar").Value = CMDDETK.ExecuteScalar
                    Else
                        CMDPAG.Parameters("pchaveppagar").Value = ds.Tables("detpagar").Rows(i)("chaveppagar")
                    End If
                    CMDPAG.ExecuteNonQuery()
                End With
            Next
            ' Only after commit is wl_confirma set. An insert then optionally shows the new code
            ' (option 90) and resets for the next entry, while an edit closes the form.
            tr.Commit()
            cn.Close()
            wl_confirma = True
            If wc_auxoperacao = "I" Then
                If parametro_sim_nao(ds.Tables("parametros_opcoes"), 90) = "S" Then
                    mensagem("Lançamento gravado com código " & wn_chavecentas & ".")
                End If
                iniciar_form()
                If parametro_sim_nao(ds.Tables("parametros_opcoes"), 100) = "S" Then
                    cmbFornecedores.SelectedIndex = 0
                Else
                    cmbFornecedores.SelectedIndex = -1
                End If
                cmbLojas.SelectedIndex = 0
                ' wl_primeira is raised around clearing the group so the handler does not reload
                ' accounts. The account combo is then emptied by hand instead.
                wl_primeira = True
                cmbGrupos.SelectedIndex = -1
                wl_primeira = False
                cmbContas.Properties.Items.Clear()
                cmbContas.Text = ""
                cmbForma.SelectedIndex = 0
                cmbLojas.Focus()
            Else
                Me.Dispose()
            End If
        Catch ex As Exception
            ' Any failure during the writes undoes the whole entry.
            tr.Rollback()
            erro_comum()
        End Try
    End Sub
    ''' <summary>
    ''' Each Exit Function here returns the Boolean default, False, just as the explicit Return
    ''' False lines below do. It also sets wn_totgrid for the save.
    ''' </summary>
    Function consiste_campos() As Boolean
        If cmbGrupos.SelectedIndex = -1 Then
            mensagem("Selecione o grupo para o lançamento.")
            cmbGrupos.Focus()
            Exit Function
        End If
        If cmbContas.SelectedIndex = -1 Then
            mensagem("Selecione o tipo de conta para o lançamento.")
            cmbGrupos.Focus()
            Exit Function
        End If
        If Not myisdate(dteEmissao.DateTime) Then
            mensagem("Data de emissão inválida.")
            dteEmissao.Focus()
            Exit Function
        End If
        If cmbFornecedores.SelectedIndex = -1 Then
            mensagem("Informe o fornecedor para o lançamento.")
            cmbFornecedores.Focus()
            Exit Function
        End If
        If DsGrid.LancaCheque.Rows.Count = 0 Then
            mensagem("Antes de gravar você deve gerar o parcelamento para a conta. Clique no botão 'Montar Parcelamento'.")
            cmdMontar.Focus()
            Exit Function
        End If
        ' The installment count must equal the number of grid rows, so changing the count after
        ' Montar requires rebuilding.
        If cmbParcelas.Value <> DsGrid.LancaCheque.Rows.Count Then
            mensagem("Número de parcelas informado diverge da quantidade de parcelas lançadas.")
            cmbParcelas.Focus()
            Exit Function
        End If
        ' The total restarts at zero on every call, so a failed earlier attempt never inflates it.
        wn_totgrid = 0
        For i As Integer = 0 To DsGrid.LancaCheque.Rows.Count - 1
            ' Each row needs a nonzero number, a valid due date, a nonzero value, a cheque number
            ' and an account. The first failing row stops the check.
            If DsGrid.LancaCheque.Rows(i)("numero") = 0 Then
                mensagem("Número da parcela da linha " & i + 1 & " inválido.")
                Return False
            End If
            If IsDBNull(DsGrid.LancaCheque.Rows(i)("vencimento")) Then
                mensagem("Data de vencimento da parcela " & DsGrid.LancaCheque.Rows(i)("numero") & " inválido.")
                Return False
            End If
            If Not myisdate(DsGrid.LancaCheque.Rows(i)("vencimento")) Then
                mensagem("Data de vencimento da parcela " & DsGrid.LancaCheque.Rows(i)("numero") & " inválido.")
                Return False
            End If
            If DsGrid.LancaCheque.Rows(i)("valor") = 0 Then
                mensagem("Valor da parcela " & DsGrid.LancaCheque.Rows(i)("numero") & " inválido.")
                Return False
            End If
            'CHEQUE: Informações relativas a cheque
            If IsDBNull(DsGrid.LancaCheque.Rows(i)("documento")) Then
                mensagem("Número do cheque da parcela " & DsGrid.LancaCheque.Rows(i)("numero") & " inválido.")
                Return False
            End If
            ' A blank cheque number or "000000" is rejected.
            If (DsGrid.LancaCheque.Rows(i)("documento") = "") Or (DsGrid.LancaCheque.Rows(i)("documento") = "000000") Then
                mensagem("Número do cheque da parcela " & DsGrid.LancaCheque.Rows(i)("numero") & " inválido.")
                Return False
            End If
            ' The account is null when no account was chosen, or when a loaded row's debited
            ' account was not found in contacorrente.
            If IsDBNull(DsGrid.LancaCheque.Rows(i)("conta")) Then
                mensagem("Conta do cheque da parcela " & DsGrid.LancaCheque.Rows(i)("numero") & " não informado.")
                Return False
            End If
            If Trim(DsGrid.LancaCheque.Rows(i)("conta")) = "" Then
                mensagem("Conta do cheque da parcela " & DsGrid.LancaCheque.Rows(i)("numero") & " não informado.")
                Return False
            End If
            wn_totgrid += DsGrid.LancaCheque.Rows(i)("valor")
        Next
        ' The total check is skipped when calValor is zero. Otherwise the sum rounded to cents
        ' must equal it exactly: three rows of 333.33 give 999.99, which does not match 1000.
        If calValor.Value <> 0 Then
            If Math.Round(wn_totgrid, 2) <> calValor.Value Then
                mensagem("Total do documento divergente da somatória das parcelas.")
                calValor.Focus()
                Return False
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' The cheque check runs first and returns 1 on the first cheque already used for the same
    ''' account. The duplicate-entry check runs only after all cheques pass, and it compares only
    ''' the first grid row's value and due date.
    ''' </summary>
    Function consiste_igual() As Byte
        'Retorno = 1 =Erro de Dados
        'Retorno = 2 =Dados Duplicados, mas podem ser cadastrados 
        'Retorno = 0 =Sem dado Duplicado
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.Connection = cn
        If wc_auxoperacao = "I" Then
            ' When editing, the entry's own header is excluded so it does not count as its own
            ' duplicate.
            cmd.CommandText = "select top 1 cabpagar.chavecpagar from cabpagar inner join detpagar on cabpagar.chavecpagar=detpagar.chavecpagar where codfor=@pcodfor and chavecusto=@pchavecusto and cabpagar.chaveconta=@pchaveconta and valord=@pvalord and dtvenc=@pdtvenc"
        Else
            cmd.CommandText = "select top 1 cabpagar.chavecpagar from cabpagar inner join detpagar on cabpagar.chavecpagar=detpagar.chavecpagar where codfor=@pcodfor and chavecusto=@pchavecusto and cabpagar.chaveconta=@pchaveconta and valord=@pvalord and dtvenc=@pdtvenc and cabpagar.chavecpagar<>@pchavecpagar"
        End If


        cmd.Parameters.Add("pcodfor", OleDbType.Integer)
        cmd.Parameters.Add("pchavecusto", OleDbType.Integer)
        cmd.Parameters.Add("pchaveconta", OleDbType.Integer)
        cmd.Parameters.Add("pvalord", OleDbType.Single)
        cmd.Parameters.Add("pdtvenc", OleDbType.Date)
        If wc_auxoperacao = "A" Then
            cmd.Parameters.Add("pchavecpagar", OleDbType.Integer)
            cmd.Parameters("pchavecpagar").Value = wn_auxchavecpagar
        End If

        cmd.Parameters("pcodfor").Value = ds.Tables("fornecedores").Rows(cmbFornecedores.SelectedIndex)("codfor")
        cmd.Parameters("pchavecusto").Value = ds.Tables("lojas").Rows(cmbLojas.SelectedIndex)("chave")
        cmd.Parameters("pchaveconta").Value = ds.Tables("contas").Rows(cmbContas.SelectedIndex)("chaveconta")
        cmd.Parameters("pvalord").Value = DsGrid.LancaCheque.Rows(0)("valor")
        cmd.Parameters("pdtvenc").Value = DsGrid.LancaCheque.Rows(0)("vencimento")

        Dim cmdcheque As OleDbCommand = New OleDbCommand
        cmdcheque.Connection = cn
        If wc_auxoperacao = "I" Then
            ' Looks for a payment row with the same debited account and cheque number. When
            ' editing, the saved payment row in the same position is excluded.
            cmdcheque.CommandText = "select chaveppagar from pagpagar where contadebitada=@pcontadebitada and chequepagto=@pchavepagto"
        Else
            cmdcheque.CommandText = "select chaveppagar from pagpagar where contadebitada=@pcontadebitada and chequepagto=@pchavepagto and chaveppagar<>@pchaveppagar"
        End If
        cmdcheque.Parameters.Add("pcontadebitada", OleDbType.Integer)
        cmdcheque.Parameters.Add("pchavepagto", OleDbType.VarChar)
        If wc_auxoperacao = "A" Then
            cmdcheque.Parameters.Add("pchaveppagar", OleDbType.Integer)
        End If

        Dim dr As OleDbDataReader
        Dim wl_vazio As Boolean

        Try
            abrir_cn()

            'Verifica se número de cheque lançado já foi emitido
            wl_vazio = True
            ' The first reused cheque closes the connection, names the cheque and its account, and
            ' returns 1.
            For i As Integer = 0 To DsGrid.LancaCheque.Rows.Count - 1
                cmdcheque.Parameters("pcontadebitada").Value = ds.Tables("contacorrente").Rows(DsGrid.LancaCheque.Rows(i)("indicecombo"))("chave")
                cmdcheque.Parameters("pchavepagto").Value = DsGrid.LancaCheque.Rows(i)("documento")
                If wc_auxoperacao = "A" Then
                    ' A cheque added by rebuilding has no saved row of its own to exclude.
                    If i < ds.Tables("detpagar").Rows.Count Then
                        cmdcheque.Parameters("pchaveppagar").Value = ds.Tables("detpagar").Rows(i)("chaveppagar")
                    Else
                        cmdcheque.Parameters("pchaveppagar").Value = 0
                    End If
                End If
                ' Any returned row counts as a reuse; its content is not read.
                dr = cmdcheque.ExecuteReader()
                If dr.Read Then
                    wl_vazio = False
                End If
                dr.Close()
                If Not wl_vazio Then
                    cn.Close()
                    mensagem("Cheque " & DsGrid.LancaCheque.Rows(i)("documento") & " da conta " & DsGrid.LancaCheque.Rows(i)("conta") & " já foi emitido. Não pode ser emitido novamente.")
                    Return 1
                End If
            Next
            wl_vazio = True
            ' Any matching header means a possible duplicate: 2 lets the user decide, and 0 means
            ' none was found.
            dr = cmd.ExecuteReader()
            If dr.Read Then
                wl_vazio = False
            End If
            dr.Close()
            cn.Close()
            If wl_vazio Then
                Return 0
            End If
            Return 2
        Catch ex As Exception
            ' On any error the connection is closed if open and 1 is returned, so Confirma stops
            ' without saving.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            erro_comum()
            Return 1
        End Try
    End Function
    Private Sub RepositoryItemComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemComboBox1.SelectedIndexChanged
        ' Stores the cell combo's index in the focused row. The grid combo lists contacorrente in
        ' row order, so this index is the account's row for the save.
        Dim cmb As DevExpress.XtraEditors.ComboBoxEdit = CType(sender, DevExpress.XtraEditors.ComboBoxEdit)
        DsGrid.LancaCheque.Rows(GridView1.FocusedRowHandle)("indicecombo") = cmb.SelectedIndex

    End Sub

    ''' <summary>
    ''' Edits carry down the grid from the focused row, and an edit on the last row changes only
    ''' that row. Any exception raised here is caught and ignored, which silently stops the
    ''' carry-down.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Try

            Select Case view.FocusedColumn.FieldName

                Case "vencimento"
                    ' Each later due date is derived from the one above it. With 4 rows, a new
                    ' date on row 1 recomputes rows 2 and 3 by month or by 30 days, following
                    ' optMesmoDia.
                    If view.FocusedRowHandle < DsGrid.LancaCheque.Rows.Count - 1 Then
                        Dim wd_aux As Date = CDate(e.Value)
                        For i As Integer = view.FocusedRowHandle + 1 To DsGrid.LancaCheque.Rows.Count - 1
                            If optMesmoDia.Checked Then
                                DsGrid.LancaCheque.Rows(i)("vencimento") = maisummes(wd_aux)
                            Else
                                DsGrid.LancaCheque.Rows(i)("vencimento") = mais30dias(wd_aux)
                            End If
                            wd_aux = CDate(DsGrid.LancaCheque.Rows(i)("vencimento"))
                        Next
                        Exit Sub
                    End If
                Case "valor"
                    ' The new value is copied to every later row. To balance a rounded split, the
                    ' user must edit the last row, which has no rows below it.
                    If view.FocusedRowHandle < DsGrid.LancaCheque.Rows.Count - 1 Then
                        Dim wr_aux As Double = CDbl(e.Value)
                        For i As Integer = view.FocusedRowHandle + 1 To DsGrid.LancaCheque.Rows.Count - 1
                            DsGrid.LancaCheque.Rows(i)("valor") = wr_aux
                        Next
                        Exit Sub
                    End If
                Case "conta"
                    ' Later rows copy the focused row's account name and its INDICECOMBO, which
                    ' the cell combo's SelectedIndexChanged handler has already updated.
                    If view.FocusedRowHandle < DsGrid.LancaCheque.Rows.Count - 1 Then
                        Dim ws_aux As String = CStr(e.Value)
                        For i As Integer = view.FocusedRowHandle + 1 To DsGrid.LancaCheque.Rows.Count - 1
                            DsGrid.LancaCheque.Rows(i)("conta") = ws_aux
                            DsGrid.LancaCheque.Rows(i)("indicecombo") = DsGrid.LancaCheque.Rows(view.FocusedRowHandle)("indicecombo")

                        Next
                        Exit Sub
                    End If
                Case "documento"
                    ' A non-numeric cheque number is replaced by an empty value and does not carry
                    ' down.
                    If Not IsNumeric(e.Value) Then
                        e.Value = ""
                        Exit Sub
                    End If
                    ' Numbers run consecutively from the focused row: 123 typed on row 0 of three
                    ' rows gives 123, 124 and 125, each passed through strzeron with 6.
                    Dim wi_aux As Integer = CInt(e.Value)
                    Dim wx As Integer = 0
                    For i As Integer = view.FocusedRowHandle To DsGrid.LancaCheque.Rows.Count - 1
                        If wx = 0 Then
                            e.Value = strzeron(wi_aux + wx, 6)
                        End If
                        DsGrid.LancaCheque.Rows(i)("documento") = strzeron(wi_aux + wx, 6)
                        wx = wx + 1
                    Next

            End Select
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cmbParcelaInicial_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbParcelaInicial.EditValueChanged
        ' Every row is renumbered from the new initial value: 5 over three rows gives 5, 6 and 7.
        For i As Integer = 0 To DsGrid.LancaCheque.Rows.Count - 1
            DsGrid.LancaCheque.Rows(i)("numero") = cmbParcelaInicial.Value + i
        Next
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name is passed through wc_formhelp before the help form opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub

End Class
