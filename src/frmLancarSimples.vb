' Enters or edits a single-installment payable: one cabpagar header plus one detpagar row, kept in
' the shared DataSet ds. Load creates the ds tables, clears the controls and fills the combos, and
' in edit mode ("A") it also shows the stored entry. cmdConfirma_Click validates the input and
' then writes everything in one OleDb transaction. When the entry is settled at once, it also
' marks the detail paid and adds a pagpagar row; with chkAuto it also creates a follow-up header
' and detail. Module-level globals (wc_auxoperacao, wn_auxchavecpagar, wl_confirma and others)
' carry the mode and results between this form and the search and detail dialogs.
Imports System.Data.OleDb
Public Class frmLancarSimples
    ''' <summary>
    ''' Holds every lookup and record table used by the form; each combo's SelectedIndex is used
    ''' directly as a row index into the matching table.
    ''' </summary>
    Public ds As New DataSet
    ''' <summary>
    ''' While True, cmbGrupos_SelectedIndexChanged returns at once, so index changes made by code
    ''' during setup or reset do not reload "contas".
    ''' </summary>
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' Set by carrega_lancamento when the stored detail has status "P"; Load uses it to pick the
    ''' status text and to show cmdDetalhar.
    ''' </summary>
    Dim wl_tempago As Boolean

    ''' <summary>
    ''' Puts focus on the first field each time the form becomes active; the Enter chain that starts
    ''' at cmbLojas goes on from there.
    ''' </summary>
    Private Sub frmLancarSimples_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        cmbLojas.Focus()
    End Sub

    Private Sub frmLancarSimples_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        wl_primeira = True

        ' The tables are created before carrega_combos so that every later ds.Tables(name) lookup
        ' finds an existing table.
        criar_tabela("lojas", ds)
        criar_tabela("grupos", ds)
        criar_tabela("contas", ds)
        criar_tabela("cabpagar", ds)
        criar_tabela("detpagar", ds)
        criar_tabela("fornecedores", ds)
        criar_tabela("parametros_opcoes", ds)
        criar_tabela("contacorrente", ds)
        criar_tabela("formas", ds)

        ' Clearing the controls first means the edit branch below only overwrites fields with
        ' stored values.
        iniciar_form()

        ' Hidden by default; it is shown only once a stored entry is found to be paid.
        cmdDetalhar.Visible = False

        If carrega_combos() Then
            ' "I" means a new entry. Otherwise the form edits the record whose key is
            ' wn_auxchavecpagar.
            If wc_auxoperacao = "I" Then
                lblNumero.Text = "Lançamento: NOVO"
                lblStatus.Text = ""
            Else
                chkBaixar.Enabled = False
                lblNumero.Text = "Lançamento: " & wn_auxchavecpagar
                carrega_lancamento()
                If wl_tempago Then
                    lblStatus.Text = "Lançamento com pagamento efetuado em " & _
                    formatdate(dtePagamento.DateTime) & " no valor de R$ " & Format(calValorPago.Value, "###,###,##0.00")
                    cmdDetalhar.Visible = True
                Else
                    lblStatus.Text = "Lançamento com pagamento em aberto."
                End If
            End If
            ' Handlers may react normally from here on, so a group change now reloads the account
            ' list.
            wl_primeira = False
        Else
            ' If carrega_combos reports missing data, the form is closed during Load.
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Resets the entry and settlement fields to a blank new-entry state and always returns True;
    ''' it is also reused after each insert so the next entry can be typed at once.
    ''' </summary>
    Public Function iniciar_form()
        txtDoc.Text = ""
        dteEmissao.DateTime = Today
        calValor.EditValue = Nothing
        dteVencimento.EditValue = Nothing
        txtObs.Clear()
        chkAuto.Checked = False
        wl_tempago = False

        chkBaixar.Enabled = True
        chkBaixar.Checked = False
        dtePagto.EditValue = Nothing
        calValorBaixa.EditValue = Nothing
        txtCheque.Text = ""
        chkCompensado.Checked = False
        ' The settlement frame stays disabled until chkBaixar_CheckedChanged enables it.
        fraBaixa.Enabled = False

        Return True
    End Function
    ''' <summary>
    ''' Opens the connection, loads the lookup tables (and, in edit mode, the stored header, detail
    ''' and accounts), closes it, and fills the combos. It returns False only when falta_cadastro
    ''' reports a problem; in every other case it returns True.
    ''' </summary>
    Public Function carrega_combos() As Boolean
        Dim row As DataRow

        abrir_cn()

        carrega_tabela("lojas", "centrocusto", "codigo", ds)
        carrega_tabela("grupos", "grupoconta", "ordem", ds)
        carrega_tabela("parametros_opcoes", "parametros_opcoes", "codigo", ds)
        ' Suppliers are sorted by indefinido descending and then by name, so index 0 is the first
        ' row in that order; parameter 100 relies on this below.
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by indefinido desc,fantasia")
        carrega_tabela_cm("formas", "tipopagamento", "ordem", ds, "select * from tipopagamento order by ordem")
        carrega_tabela_cm("contacorrente", "contacorrente", "ordem", ds, "select chave,nome,caixa from contacorrente order by ordem")


        ' Only edit mode reads the stored records, and the account list is loaded for the stored
        ' group so cmbContas can later be positioned on the stored account.
        If wc_auxoperacao = "A" Then
            carrega_tabela_pint("cabpagar", "cabpagar", "chavecpagar", ds, "chavecpagar", wn_auxchavecpagar)
            carrega_tabela_pint("detpagar", "detpagar", "nparcela", ds, "chavecpagar", wn_auxchavecpagar)
            ' Rows(0) assumes the key in wn_auxchavecpagar matched a header.
            carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("cabpagar").Rows(0).Item("chavegrupo"))
            ' An empty result clears the combo rather than filling it, so carrega_lancamento must
            ' skip positioning cmbContas in that case.
            If ds.Tables("contas").Rows.Count = 0 Then
                cmbContas.Properties.Items.Clear()
            Else
                preenche_combo_dev(cmbContas, "contas", "descrconta", ds)
            End If
        End If
        ' Closed before the checks below, so an early False return leaves no connection open.
        cn.Close()

        If falta_cadastro(ds) Then
            Return False
        End If

        cmbLojas.Properties.Items.Clear()
        ' Items are added in row order, so item i is row i; for example code 3 with name "Centro
        ' " appears as "3 - Centro".
        For i = 0 To ds.Tables("lojas").Rows.Count - 1
            row = ds.Tables("lojas").Rows(i)
            cmbLojas.Properties.Items.Add(row.Item("codigo") & " - " & Trim(row.Item("nome")))
        Next
        ' Index 0 is valid here because falta_cadastro was checked above.
        cmbLojas.SelectedIndex = 0

        preenche_combo_dev(cmbGrupos, "grupos", "nomegrupo", ds)
        ' Group and account start unselected so the user must choose them, which consiste_campos
        ' then enforces.
        cmbGrupos.SelectedIndex = -1
        cmbContas.SelectedIndex = -1

        preenche_combo_dev(cmbForma, "formas", "descrtipo", ds)
        preenche_combo_dev(cmbContaDebitada, "contacorrente", "nome", ds)
        cmbForma.SelectedIndex = -1
        cmbContaDebitada.SelectedIndex = -1

        cmbFornecedores.Properties.Items.Clear()
        For i = 0 To ds.Tables("fornecedores").Rows.Count - 1
            Dim row_ As DataRow
            row_ = ds.Tables("fornecedores").Rows(i)
            cmbFornecedores.Properties.Items.Add(row_.Item("fantasia"))
        Next

        ' Option 100 decides whether the first supplier row is preselected or the choice is left
        ' empty.
        If parametro_sim_nao(ds.Tables("parametros_opcoes"), 100) = "S" Then
            cmbFornecedores.SelectedIndex = 0
        Else
            cmbFornecedores.SelectedIndex = -1
        End If

        Return True
    End Function

    ''' <summary>
    ''' Copies the first loaded header and detail rows into the controls and always returns True. It
    ''' needs carrega_combos to have run first, because it positions combos against the tables that
    ''' method fills.
    ''' </summary>
    Public Function carrega_lancamento()
        Dim i As Integer
        Dim row As DataRow

        i = 0

        ' Combos are positioned by key through posiciona_combo_dataset, not by display text.
        cmbLojas.SelectedIndex = posiciona_combo_dataset(ds, "lojas", "chave", ds.Tables("cabpagar").Rows(0).Item("chavecusto"))
        cmbGrupos.SelectedIndex = posiciona_combo_dataset(ds, "grupos", "chavegrupo", ds.Tables("cabpagar").Rows(0).Item("chavegrupo"))
        ' When the group has no accounts the combo was cleared, so positioning is skipped and
        ' cmbContas stays unselected.
        If ds.Tables("contas").Rows.Count <> 0 Then
            cmbContas.SelectedIndex = posiciona_combo_dataset(ds, "contas", "chaveconta", ds.Tables("cabpagar").Rows(0).Item("chaveconta"))
        End If

        ' Linear search by codfor; if no supplier matches, the supplier selection stays as
        ' carrega_combos left it.
        For i = 0 To ds.Tables("fornecedores").Rows.Count - 1
            row = ds.Tables("fornecedores").Rows(i)
            If row.Item("codfor") = ds.Tables("cabpagar").Rows(0).Item("codfor") Then
                cmbFornecedores.SelectedIndex = i
                Exit For
            End If
        Next

        With ds.Tables("cabpagar").Rows(0)
            txtDoc.Text = .Item("ndocc")
            dteEmissao.DateTime = .Item("dtemissao")
            txtObs.Text = .Item("obs")
            ' Only the exact value "S" checks the box; any other stored value unchecks it.
            If .Item("automatico") = "S" Then
                chkAuto.Checked = True
            Else
                chkAuto.Checked = False
            End If
        End With

        ' detpagar was loaded ordered by nparcela, so Rows(0) is the lowest installment, which for
        ' entries saved by this form is its single installment.
        With ds.Tables("detpagar").Rows(0)
            dteVencimento.DateTime = .Item("dtvenc")
            calValor.Value = .Item("valord")
            ' Payment date and amount are read only for status "P"; wl_tempago records that for
            ' Load.
            If .Item("status") = "P" Then
                dtePagamento.DateTime = .Item("dtpagto")
                calValorPago.Value = .Item("vlpago")
                wl_tempago = True
            End If
        End With

        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Dispose closes the form without saving anything and without setting wl_confirma.
        If MsgBox("Pode cancelar operação ?", MsgBoxStyle.YesNo, "Cancelar") = MsgBoxResult.Yes Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Reloads the "contas" table for the newly selected group and refills cmbContas, so an account
    ''' index always refers to the current group's rows.
    ''' </summary>
    Private Sub cmbGrupos_SelectedIndexChanged(ByVal sender As Object, _
                                               ByVal e As System.EventArgs) Handles cmbGrupos.SelectedIndexChanged
        ' Skips work during Load and programmatic resets, when SelectedIndex may be -1 and the
        ' Rows(index) lookup below would have no row.
        If wl_primeira Then
            Return
        End If

        cn.Open()
        ' The connection is opened directly, so it must be closed when this handler runs.
        carrega_tabela_pint("contas", "conta", "descrconta", _
                            ds, "chavegrupo", ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex).Item("chavegrupo"))
        cn.Close()
        ' A group without accounts leaves an empty combo, so consiste_campos will refuse to save
        ' until another group is chosen.
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbContas.Properties.Items.Clear()
        Else
            preenche_combo_dev(cmbContas, "contas", "descrconta", ds)
        End If
    End Sub
    ''' <summary>
    ''' These KeyPress handlers chain the fields in entry order by handing each key event and the
    ''' next control to muda_enter.
    ''' </summary>
    Private Sub cmbLojas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbLojas.KeyPress
        muda_enter(e, cmbGrupos)
    End Sub
    Private Sub cmbGrupos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGrupos.KeyPress
        muda_enter(e, cmbContas)
    End Sub
    Private Sub cmbCOntas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbContas.KeyPress
        muda_enter(e, txtDoc)
    End Sub
    Private Sub txtDoc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDoc.KeyPress
        muda_enter(e, dteEmissao)
    End Sub
    Private Sub dteEmissao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dteEmissao.KeyPress
        muda_enter(e, dteVencimento)
    End Sub
    Private Sub dteVencimento_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dteVencimento.KeyPress
        muda_enter(e, calValor)
    End Sub
    Private Sub calvalor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor.KeyPress
        muda_enter(e, cmbFornecedores)
    End Sub
    Private Sub cmbFornecedores_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbFornecedores.KeyPress
        muda_enter(e, cmdConfirma)
    End Sub
    ''' <summary>
    ''' wl_confirma is cleared first so that only a confirmation made inside the dialog is acted on.
    ''' </summary>
    Private Sub cmdBuscarConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarConta.Click
        wl_confirma = False
        frmBuscarConta.ShowDialog()

        If wl_confirma Then
            ' Setting the group first fires cmbGrupos_SelectedIndexChanged, which reloads "contas"
            ' for that group; only after that can the account index be found in the right table.
            cmbGrupos.SelectedIndex = posiciona_combo_dataset(ds, "grupos", "chavegrupo", wn_auxgrupo)
            cmbContas.SelectedIndex = posiciona_combo_dataset(ds, "contas", "chaveconta", wn_auxconta)
            txtDoc.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Two flags separate the outcomes: wl_confirmafornecedor means a new supplier was created, and
    ''' wl_confirma means an existing one was picked.
    ''' </summary>
    Private Sub cmdBuscaFornecedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscaFornecedor.Click
        wl_confirma = False
        wl_confirmafornecedor = False

        frmBuscarFornecedor.ShowDialog()

        ' A new supplier is not yet in ds, so the list is reloaded before selecting it by its new
        ' name in wc_novafantasia.
        If wl_confirmafornecedor Then
            abrir_cn()
            carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", ds, "select codfor,fantasia from fornecedor order by indefinido desc,fantasia")
            cn.Close()
            preenche_combo_dev(cmbFornecedores, "fornecedores", "fantasia", ds)
            cmbFornecedores.Text = wc_novafantasia
        ElseIf wl_confirma Then
            For i = 0 To ds.Tables("fornecedores").Rows.Count - 1
                Dim row As DataRow
                row = ds.Tables("fornecedores").Rows(i)
                If row.Item("codfor") = wn_auxcodfor Then
                    cmbFornecedores.SelectedIndex = i
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Validates the input, asks about a possible duplicate and about the demo limit, and asks for
    ''' confirmation. It then builds every command before opening the connection and runs them in a
    ''' single transaction, so a failure at any step rolls back all writes. In insert mode the form
    ''' is reset for the next entry; in edit mode it is closed.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim cmdcabpagar As New OleDbCommand
        Dim cmddetpagar As OleDbCommand
        Dim cmdbaixadetpagar As OleDbCommand
        Dim cmdpagpagar As OleDbCommand
        Dim cmdcabpagar_a As OleDbCommand
        Dim cmddetpagar_a As OleDbCommand
        Dim cmdseek_ult As OleDbCommand

        Dim cmdseek_ultc As New OleDbCommand
        Dim cmdseek_inserido As OleDbCommand

        Dim ws_pcabpagar As OleDbTransaction
        Dim ln_chavedpagar As Integer
        Dim ln_chavecpagar As Integer

        ' Field validation runs first, because consiste_igual reads the selected rows by index and
        ' needs valid selections.
        If Not consiste_campos() Then
            Return
        End If

        ' consiste_igual returns False when another entry has the same supplier, cost centre,
        ' account, amount and due date; the user may still go ahead.
        If Not consiste_igual() Then
            If MsgBox("Já foi cadastrada uma conta para a mesma Loja/Centro de Custo, " & _
                      "do mesmo tipo de Conta, com mesmo Fornecedor, mesmo Valor e mesmo Vencimento. Deseja realmente cadastrar esta conta ?", _
                      MsgBoxStyle.YesNo, "Duplicidade") = MsgBoxResult.No Then
                Return
            End If
        End If

        ' In demo mode contas_pagar_demo decides whether another entry may be saved.
        If wl_demo Then
            If Not contas_pagar_demo() Then
                mensagem("A quantidade máxima de lançamentos de contas a pagar para a versão Demonstrativa foi atingida. Para fazer mais lançamentos instale a versão completa do sistema.")
                Return
            End If
        End If

        If MsgBox("Confirma lançamento ?", MsgBoxStyle.YesNo, "Confirmar") = MsgBoxResult.No Then
            Return
        End If

        ' The command is built against the shared connection now; the connection itself is opened
        ' just before the transaction.
        cmdcabpagar.Connection = cn

        ' The same parameter set serves both texts; only the update needs a key, which is added
        ' last so it matches the final placeholder.
        If wc_auxoperacao = "I" Then
            cmdcabpagar.CommandText = "insert into cabpagar (chavecusto,chavegrupo,chaveconta,codfor,ndocc,dtemissao,valorc,qtdparcelas,obs,automatico,tipolanca,ultimaparcela) values (@pchavecusto,@pchavegrupo,@pchaveconta,@pcodfor,@pndocc,@pdtemissao,@pvalorc,@pqtdparcelas,@pobs,@pautomatico,@ptipolanca,@pultimaparcela)"
        Else
            cmdcabpagar.CommandText = "update cabpagar set chavecusto=@pchavecusto,chavegrupo=@pchavegrupo,chaveconta=@pchaveconta,codfor=@pcodfor,ndocc=@pndocc,dtemissao=@pdtemissao,valorc=@pvalorc,qtdparcelas=@pqtdparcelas,obs=@pobs,automatico=@pautomatico,tipolanca=@ptipolanca,ultimaparcela=@pultimaparcela where chavecpagar=@pchavecpagar"
        End If

        ' OleDb binds parameters by position, not by name, so the Add order must follow the
        ' placeholder order in the SQL text exactly.
        cmdcabpagar.Parameters.Add("pchavecusto", OleDbType.Integer)
        cmdcabpagar.Parameters.Add("pchavegrupo", OleDbType.Integer)
        cmdcabpagar.Parameters.Add("pchaveconta", OleDbType.Integer)
        cmdcabpagar.Parameters.Add("pcodfor", OleDbType.Integer)
        cmdcabpagar.Parameters.Add("pndocc", OleDbType.VarChar)
        cmdcabpagar.Parameters.Add("pdtemissao", OleDbType.Date)
        cmdcabpagar.Parameters.Add("pvalorc", OleDbType.Single)
        cmdcabpagar.Parameters.Add("pqtdparcelas", OleDbType.Integer)
        cmdcabpagar.Parameters.Add("pobs", OleDbType.VarChar)
        cmdcabpagar.Parameters.Add("pautomatico", OleDbType.VarChar)
        cmdcabpagar.Parameters.Add("ptipolanca", OleDbType.Integer)
        cmdcabpagar.Parameters.Add("pultimaparcela", OleDbType.Integer)

        ' Edit mode updates the header chosen when the form was opened, held in wn_auxchavecpagar.
        If wc_auxoperacao = "A" Then
            cmdcabpagar.Parameters.Add("pchavecpagar", OleDbType.Integer)
            cmdcabpagar.Parameters("pchavecpagar").Value = wn_auxchavecpagar
        End If

        ' Each value is read from the ds row at the combo's SelectedIndex, which works only
        ' because the combos were filled in table row order.
        cmdcabpagar.Parameters("pchavecusto").Value = ds.Tables("lojas").Rows(cmbLojas.SelectedIndex).Item("chave")
        cmdcabpagar.Parameters("pchavegrupo").Value = ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex).Item("chavegrupo")
        cmdcabpagar.Parameters("pchaveconta").Value = ds.Tables("contas").Rows(cmbContas.SelectedIndex).Item("chaveconta")
        cmdcabpagar.Parameters("pcodfor").Value = ds.Tables("fornecedores").Rows(cmbFornecedores.SelectedIndex).Item("codfor")
        cmdcabpagar.Parameters("pndocc").Value = Trim(txtDoc.Text)
        cmdcabpagar.Parameters("pdtemissao").Value = dteEmissao.DateTime
        cmdcabpagar.Parameters("pvalorc").Value = calValor.Value
        ' The form always stores one installment, and the detail below is always installment 1.
        cmdcabpagar.Parameters("pqtdparcelas").Value = 1
        cmdcabpagar.Parameters("pobs").Value = Trim(txtObs.Text)
        cmdcabpagar.Parameters("pautomatico").Value = IIf(chkAuto.Checked = True, "S", "N")
        cmdcabpagar.Parameters("ptipolanca").Value = 3
        cmdcabpagar.Parameters("pultimaparcela").Value = 1

        ' Used only on insert, to read back the newest header key inside the same transaction.
        cmdseek_ultc.Connection = cn
        cmdseek_ultc.CommandText = "select top 1 chavecpagar from cabpagar order by chavecpagar desc"

        cmddetpagar = New OleDbCommand

        cmddetpagar.Connection = cn

        ' New details are stored with status 'A' and recebido 'S'. In edit mode the detail's own
        ' status and payment columns are left untouched.
        If wc_auxoperacao = "I" Then
            cmddetpagar.CommandText = "insert into detpagar (chavecpagar,nparcela,ndocd,dtvenc,valord,status,recebido) values (@pchavecpagar,@pnparcela,@pndocd,@pdtvenc,@pvalord,'A','S')"
        Else
            cmddetpagar.CommandText = "update detpagar set chavecpagar=@pchavecpagar,nparcela=@pnparcela,ndocd=@pndocd,dtvenc=@pdtvenc,valord=@pvalord where chavedpagar=@pchavedpagar"
        End If

        cmddetpagar.Parameters.Add("pchavecpagar", OleDbType.Integer)
        cmddetpagar.Parameters.Add("pnparcela", OleDbType.Integer)
        cmddetpagar.Parameters.Add("pndocd", OleDbType.VarChar)
        cmddetpagar.Parameters.Add("pdtvenc", OleDbType.Date)
        cmddetpagar.Parameters.Add("pvalord", OleDbType.Single)

        ' The detail key is added last to match its position as the final placeholder of the
        ' update text.
        If wc_auxoperacao = "A" Then
            cmddetpagar.Parameters.Add("pchavedpagar", OleDbType.Integer)
        End If

        cmddetpagar.Parameters("pnparcela").Value = 1
        cmddetpagar.Parameters("pndocd").Value = txtDoc.Text
        cmddetpagar.Parameters("pdtvenc").Value = dteVencimento.DateTime
        cmddetpagar.Parameters("pvalord").Value = calValor.Value

        If wc_auxoperacao = "A" Then
            cmddetpagar.Parameters("pchavedpagar").Value = ds.Tables("detpagar").Rows(0).Item("chavedpagar")
        End If

        ' These commands are created even when no settlement is made, so the transaction can be
        ' assigned to all of them below without null checks.
        cmdseek_ult = New OleDbCommand
        cmdbaixadetpagar = New OleDbCommand
        cmdpagpagar = New OleDbCommand
        cmdcabpagar_a = New OleDbCommand
        cmddetpagar_a = New OleDbCommand
        cmdseek_inserido = New OleDbCommand

        ' Settlement commands are prepared only when chkBaixar is checked; since that box is
        ' disabled when editing, this path runs only for new entries.
        If chkBaixar.Checked Then
            cmdseek_ult.Connection = cn
            cmdseek_ult.CommandText = "select top 1 chavedpagar from detpagar order by chavedpagar desc"

            cmdbaixadetpagar.Connection = cn
            cmdbaixadetpagar.CommandText = "update detpagar set dtpagto=@pdtpagto,vlpago=@pvlpago,status='P' where chavedpagar=@pchavedpagar"
            cmdbaixadetpagar.Parameters.Add("pdtpagto", OleDbType.Date)
            cmdbaixadetpagar.Parameters.Add("pvlpago", OleDbType.Single)
            cmdbaixadetpagar.Parameters.Add("pchavedpagar", OleDbType.Integer)

            cmdbaixadetpagar.Parameters("pdtpagto").Value = dtePagto.DateTime
            cmdbaixadetpagar.Parameters("pvlpago").Value = calValorBaixa.Value

            cmdpagpagar.Connection = cn
            cmdpagpagar.CommandText = "insert into pagpagar (chavedpagar,codtipopagamento,contadebitada,valor,chequepagto,chequecompensado,emissaocheque) values (@pchavedpagar,@pcodtipopagamento,@pcontadebitada,@pvalor,@pchequepagto,@pchequecompensado,@pemissaocheque)"
            cmdpagpagar.Parameters.Add("pchavedpagar", OleDbType.Integer)
            cmdpagpagar.Parameters.Add("pcodtipopagamento", OleDbType.Integer)
            cmdpagpagar.Parameters.Add("pcontadebitada", OleDbType.Integer)
            cmdpagpagar.Parameters.Add("pvalor", OleDbType.Single)
            cmdpagpagar.Parameters.Add("pchequepagto", OleDbType.VarChar)
            cmdpagpagar.Parameters.Add("pchequecompensado", OleDbType.VarChar)
            cmdpagpagar.Parameters.Add("pemissaocheque", OleDbType.Date)

            ' Payment method, debit account and cheque data come from the settlement fields that
            ' consiste_campos has just checked.
            cmdpagpagar.Parameters("pcodtipopagamento").Value = ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("chavetipopagto")

            ' Methods flagged iterceiros = "S" store debit account 0; consiste_cheque searches
            ' with the same 0, so duplicate cheque checks match how the rows are stored.
            If ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("iterceiros") = "S" Then
                cmdpagpagar.Parameters("pcontadebitada").Value = 0
            Else
                cmdpagpagar.Parameters("pcontadebitada").Value = ds.Tables("contacorrente").Rows(cmbContaDebitada.SelectedIndex).Item("chave")
            End If

            cmdpagpagar.Parameters("pvalor").Value = calValorBaixa.Value

            ' Cheque data is kept only for methods flagged icheque = "S"; otherwise the number is
            ' empty, compensado is "N" and the cheque issue date is stored as null.
            If ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("icheque") = "S" Then
                cmdpagpagar.Parameters("pchequepagto").Value = txtCheque.Text
                If chkCompensado.Checked Then
                    cmdpagpagar.Parameters("pchequecompensado").Value = "S"
                Else
                    cmdpagpagar.Parameters("pchequecompensado").Value = "N"
                End If
                cmdpagpagar.Parameters("pemissaocheque").Value = dtePagto.DateTime
            Else
                cmdpagpagar.Parameters("pchequepagto").Value = ""
                cmdpagpagar.Parameters("pchequecompensado").Value = "N"
                cmdpagpagar.Parameters("pemissaocheque").Value = System.DBNull.Value
            End If


            ' The follow-up header uses the same columns and parameter order as the insert above,
            ' so its Add order must stay in step with this text.
            cmdcabpagar_a.Connection = cn
            cmdcabpagar_a.CommandText = "insert into cabpagar (chavecusto,chavegrupo,chaveconta,codfor,ndocc,dtemissao,valorc,qtdparcelas,obs,automatico,tipolanca,ultimaparcela) values (@pchavecusto,@pchavegrupo,@pchaveconta,@pcodfor,@pndocc,@pdtemissao,@pvalorc,@pqtdparcelas,@pobs,@pautomatico,@ptipolanca,@pultimaparcela)"

            cmdcabpagar_a.Parameters.Add("pchavecusto", OleDbType.Integer)
            cmdcabpagar_a.Parameters.Add("pchavegrupo", OleDbType.Integer)
            cmdcabpagar_a.Parameters.Add("pchaveconta", OleDbType.Integer)
            cmdcabpagar_a.Parameters.Add("pcodfor", OleDbType.Integer)
            cmdcabpagar_a.Parameters.Add("pndocc", OleDbType.VarChar)
            cmdcabpagar_a.Parameters.Add("pdtemissao", OleDbType.Date)
            cmdcabpagar_a.Parameters.Add("pvalorc", OleDbType.Single)
            cmdcabpagar_a.Parameters.Add("pqtdparcelas", OleDbType.Integer)
            cmdcabpagar_a.Parameters.Add("pobs", OleDbType.VarChar)
            cmdcabpagar_a.Parameters.Add("pautomatico", OleDbType.VarChar)
            cmdcabpagar_a.Parameters.Add("ptipolanca", OleDbType.Integer)
            cmdcabpagar_a.Parameters.Add("pultimaparcela", OleDbType.Integer)

            cmdcabpagar_a.Parameters("pchavecusto").Value = ds.Tables("lojas").Rows(cmbLojas.SelectedIndex).Item("chave")
            cmdcabpagar_a.Parameters("pchavegrupo").Value = ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex).Item("chavegrupo")
            cmdcabpagar_a.Parameters("pchaveconta").Value = ds.Tables("contas").Rows(cmbContas.SelectedIndex).Item("chaveconta")
            cmdcabpagar_a.Parameters("pcodfor").Value = ds.Tables("fornecedores").Rows(cmbFornecedores.SelectedIndex).Item("codfor")
            cmdcabpagar_a.Parameters("pndocc").Value = Trim(txtDoc.Text)
            ' The follow-up header takes the payment date as its issue date, not the original
            ' issue date.
            cmdcabpagar_a.Parameters("pdtemissao").Value = dtePagto.DateTime
            cmdcabpagar_a.Parameters("pvalorc").Value = calValor.Value
            cmdcabpagar_a.Parameters("pqtdparcelas").Value = 1
            cmdcabpagar_a.Parameters("pobs").Value = Trim(txtObs.Text)
            cmdcabpagar_a.Parameters("pautomatico").Value = IIf(chkAuto.Checked = True, "S", "N")
            cmdcabpagar_a.Parameters("ptipolanca").Value = 3
            cmdcabpagar_a.Parameters("pultimaparcela").Value = 1

            cmddetpagar_a.Connection = cn
            cmddetpagar_a.CommandText = "insert into detpagar (chavecpagar,nparcela,ndocd,dtvenc,valord,status,recebido) values (@pchavecpagar,@pnparcela,@pndocd,@pdtvenc,@pvalord,'A','S')"
            cmddetpagar_a.Parameters.Add("pchavecpagar", OleDbType.Integer)
            cmddetpagar_a.Parameters.Add("pnparcela", OleDbType.Integer)
            cmddetpagar_a.Parameters.Add("pndocd", OleDbType.VarChar)
            cmddetpagar_a.Parameters.Add("pdtvenc", OleDbType.Date)
            cmddetpagar_a.Parameters.Add("pvalord", OleDbType.Single)

            cmddetpagar_a.Parameters("pnparcela").Value = 1
            cmddetpagar_a.Parameters("pndocd").Value = txtDoc.Text
            ' Only the due date differs from the original detail: it is the current due date
            ' passed through maisummes.
            cmddetpagar_a.Parameters("pdtvenc").Value = maisummes(dteVencimento.DateTime)
            cmddetpagar_a.Parameters("pvalord").Value = calValor.Value

            ' Reads the newest header key, which after the follow-up insert is taken as the key of
            ' that new header.
            cmdseek_inserido.Connection = cn
            cmdseek_inserido.CommandText = "select top 1 chavecpagar from cabpagar order by chavecpagar desc"

        End If

        ' If the connection cannot be opened, nothing has been written yet, so the method just
        ' reports the error and leaves.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try

        ' Every command must carry this transaction; the OleDb provider does not run a command on
        ' a connection with a pending transaction unless it is enlisted.
        ws_pcabpagar = cn.BeginTransaction

        cmdcabpagar.Transaction = ws_pcabpagar
        cmdseek_ultc.Transaction = ws_pcabpagar
        cmddetpagar.Transaction = ws_pcabpagar
        cmdseek_ult.Transaction = ws_pcabpagar
        cmdbaixadetpagar.Transaction = ws_pcabpagar
        cmdpagpagar.Transaction = ws_pcabpagar
        cmdcabpagar_a.Transaction = ws_pcabpagar
        cmddetpagar_a.Transaction = ws_pcabpagar
        cmdseek_inserido.Transaction = ws_pcabpagar

        ' Order matters: the header key must be known before the detail insert, and the detail key
        ' before the settlement update and the pagpagar insert.
        Try
            cmdcabpagar.ExecuteNonQuery()
            If wc_auxoperacao = "I" Then
                ' On insert, the newly created header is taken to be the one with the highest
                ' chavecpagar; on edit, the key is already known.
                ln_chavecpagar = cmdseek_ultc.ExecuteScalar
            Else
                ln_chavecpagar = wn_auxchavecpagar
            End If
            cmddetpagar.Parameters("pchavecpagar").Value = ln_chavecpagar

            'executa inserção do detalhe
            cmddetpagar.ExecuteNonQuery()

            If chkBaixar.Checked Then
                ' recupera ultima chavedpagar recem inserida na tabela detpagar
                ln_chavedpagar = cmdseek_ult.ExecuteScalar()

                ' The key read back from detpagar ties the payment update and the pagpagar row to
                ' the detail just written.
                cmdbaixadetpagar.Parameters("pchavedpagar").Value = ln_chavedpagar

                ' executa atualizacao de baixa do lancamento de contas a pagar
                cmdbaixadetpagar.ExecuteNonQuery()

                '  atualiza chavedpagar no detalhe do cabecalho de pagamento
                cmdpagpagar.Parameters("pchavedpagar").Value = ln_chavedpagar

                ' executa atualizacao do detalhe de pagamento
                cmdpagpagar.ExecuteNonQuery()

                ' The follow-up entry is created only when the payment is settled and chkAuto is
                ' checked.
                If chkAuto.Checked Then
                    ' executa gravacao do cabecalho novo
                    cmdcabpagar_a.ExecuteNonQuery()

                    ' recupera o chavecpagar do novo cabecalho inserido
                    ln_chavedpagar = cmdseek_inserido.ExecuteScalar()

                    ' grava detalhe do novo cabecalho
                    cmddetpagar_a.Parameters("pchavecpagar").Value = ln_chavedpagar
                    cmddetpagar_a.ExecuteNonQuery()
                End If
            End If


            ' Committing only after all steps means a failure part-way leaves neither header,
            ' detail nor payment rows behind.
            ws_pcabpagar.Commit()
            cn.Close()
            wl_confirma = True

            ' Option 90 controls whether the new key is shown; after that the form is reset for
            ' another entry instead of closing.
            If wc_auxoperacao = "I" Then
                If parametro_sim_nao(ds.Tables("parametros_opcoes"), 90) = "S" Then
                    mensagem("Lançamento gravado com código " & ln_chavecpagar & ".")
                End If

                iniciar_form()

                If parametro_sim_nao(ds.Tables("parametros_opcoes"), 100) = "S" Then
                    cmbFornecedores.SelectedIndex = 0
                Else
                    cmbFornecedores.SelectedIndex = -1
                End If
                cmbLojas.SelectedIndex = 0

                ' The flag is raised around this reset so the group handler does not try to read
                ' Rows(-1).
                wl_primeira = True
                cmbGrupos.SelectedIndex = -1
                wl_primeira = False

                cmbContas.Properties.Items.Clear()
                cmbContas.Text = ""
                cmbLojas.Focus()
            Else
                ' In edit mode a successful save closes the form; wl_confirma is already True for
                ' the caller.
                Me.Dispose()
            End If

        Catch ex As Exception
            ' Any failure inside the try undoes every statement run so far in this save.
            ws_pcabpagar.Rollback()
            erro_comum()
        End Try
    End Sub
    ''' <summary>
    ''' Checks the selections and dates in the order they appear on screen and moves focus to the
    ''' first bad one. The settlement checks run only when chkBaixar is checked, and they skip
    ''' disabled controls.
    ''' </summary>
    Function consiste_campos() As Boolean
        If cmbGrupos.SelectedIndex = -1 Then
            mensagem("Selecione o grupo para o lançamento.")
            cmbGrupos.Focus()
            Return False
        End If
        If cmbContas.SelectedIndex = -1 Then
            mensagem("Selecione o tipo de conta para o lançamento.")
            cmbGrupos.Focus()
            Return False
        End If
        If Not myisdate(dteEmissao.DateTime) Then
            mensagem("Data de emissão inválida.")
            dteEmissao.Focus()
            Return False
        End If
        If Not myisdate(dteVencimento.DateTime) Then
            mensagem("Data de vencimento inválida.")
            dteVencimento.Focus()
            Return False
        End If
        If cmbFornecedores.SelectedIndex = -1 Then
            mensagem("Informe o fornecedor para o lançamento.")
            cmbFornecedores.Focus()
            Return False
        End If

        ' A paid amount of zero is refused; the amount shown is filled from calValor when the box
        ' is checked.
        If chkBaixar.Checked Then
            If calValorBaixa.Value = 0 Then
                mensagem("Informe o valor pago.")
                calValorBaixa.Focus()
                Return False
            End If

            If cmbForma.SelectedIndex = -1 Then
                mensagem("Informe a forma de pagamento.")
                cmbForma.Focus()
                Return False
            End If

            ' cmbContaDebitada is disabled for iterceiros methods, so then no account is needed
            ' and the cash check is skipped.
            If cmbContaDebitada.Enabled Then
                If cmbContaDebitada.SelectedIndex = -1 Then
                    mensagem("Informe a conta a ser debitada.")
                    cmbContaDebitada.Focus()
                    Return False
                End If
                ' A cheque payment may not be charged to an account flagged caixa = "S".
                If ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("icheque") = "S" Then
                    If ds.Tables("contacorrente").Rows(cmbContaDebitada.SelectedIndex).Item("caixa") = "S" Then
                        mensagem("Não pode ser utilizada uma conta de caixa para emissão de cheque.")
                        cmbContaDebitada.Focus()
                        Return False
                    End If
                End If
            End If
            ' The cheque number is required only while txtCheque is enabled, which
            ' cmbForma_SelectedIndexChanged ties to the method's icheque flag.
            If txtCheque.Enabled Then
                If txtCheque.Text = "" Then
                    mensagem("Informe o número do cheque usado para pagamento.")
                    txtCheque.Focus()
                    Return False
                End If
            End If
            ' For cheque methods, consiste_cheque also checks that this number has not already
            ' been used on the same account.
            If ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("icheque") = "S" Then
                If Not consiste_cheque() Then
                    txtCheque.Focus()
                    Return False
                End If
            End If
        End If


        Return True
    End Function
    ''' <summary>
    ''' Returns False when a stored entry already has the same supplier, cost centre, account,
    ''' amount and due date. In edit mode the entry being edited is excluded from the search. A
    ''' query error leaves the result True, so the save goes on without the duplicate prompt.
    ''' </summary>
    Function consiste_igual() As Boolean
        Dim cmdseek        As New OleDbCommand
        Dim dtr            As OleDbDataReader
        Dim wl_continua As Boolean

        cmdseek.Connection = cn
        ' The two texts differ only in the extra key filter, so the edited entry never counts as
        ' its own duplicate.
        If wc_auxoperacao = "I" Then
            cmdseek.CommandText = "select top 1 cabpagar.chavecpagar from cabpagar inner join detpagar on cabpagar.chavecpagar=detpagar.chavecpagar where codfor=@pcodfor and chavecusto=@pchavecusto and cabpagar.chaveconta=@pchaveconta and valord=@pvalord and dtvenc=@pdtvenc"
        Else
            cmdseek.CommandText = "select top 1 cabpagar.chavecpagar from cabpagar inner join detpagar on cabpagar.chavecpagar=detpagar.chavecpagar where codfor=@pcodfor and chavecusto=@pchavecusto and cabpagar.chaveconta=@pchaveconta and valord=@pvalord and dtvenc=@pdtvenc and cabpagar.chavecpagar<>@pchavecpagar"
        End If
        cmdseek.Parameters.Add("pcodfor", OleDbType.Integer)
        cmdseek.Parameters.Add("pchavecusto", OleDbType.Integer)
        cmdseek.Parameters.Add("pchaveconta", OleDbType.Integer)
        cmdseek.Parameters.Add("pvalord", OleDbType.Single)
        cmdseek.Parameters.Add("pdtvenc", OleDbType.Date)
        ' The key parameter is added last, matching its final position in the edit query, because
        ' OleDb binds parameters by position.
        If wc_auxoperacao = "A" Then
            cmdseek.Parameters.Add("pchavecpagar", OleDbType.Integer)
            cmdseek.Parameters("pchavecpagar").Value = wn_auxchavecpagar
        End If

        cmdseek.Parameters("pcodfor").Value = ds.Tables("fornecedores").Rows(cmbFornecedores.SelectedIndex).Item("codfor")
        cmdseek.Parameters("pchavecusto").Value = ds.Tables("lojas").Rows(cmbLojas.SelectedIndex).Item("chave")
        cmdseek.Parameters("pchaveconta").Value = ds.Tables("contas").Rows(cmbContas.SelectedIndex).Item("chaveconta")
        cmdseek.Parameters("pvalord").Value = calValor.Value
        cmdseek.Parameters("pdtvenc").Value = dteVencimento.DateTime

        ' The default is True, so any path that does not find a row allows the save.
        wl_continua = True

        Try
            abrir_cn()
            dtr = cmdseek.ExecuteReader()

            If dtr.Read Then
                wl_continua = False
            End If
            dtr.Close()
            cn.Close()
        Catch ex As Exception
            ' On error the connection is closed only if it is open, so a failed abrir_cn does not
            ' raise a second error here.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
        End Try

        Return wl_continua

    End Function
    ''' <summary>
    ''' Looks for a pagpagar row with the same debit account and cheque number. If one is found, it
    ''' shows a message naming the cheque and account and returns False. Unlike consiste_igual, it
    ''' has no error handler, so a query failure propagates to the caller.
    ''' </summary>
    Function consiste_cheque() As Boolean
        Dim cmdseek        As New OleDbCommand
        Dim dtr            As OleDbDataReader
        Dim wl_continua As Boolean

        cmdseek.Connection = cn
        cmdseek.CommandText = "select chaveppagar from pagpagar where contadebitada=@pcontadebitada and chequepagto=@pchequepagto"

        cmdseek.Parameters.Add("pcontadebitada", OleDbType.Integer)
        cmdseek.Parameters.Add("pchequepagto", OleDbType.VarChar)

        ' The account key is chosen by the same rule as the pagpagar insert: 0 for iterceiros
        ' methods, otherwise the selected account's chave.
        If ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("iterceiros") = "S" Then
            cmdseek.Parameters("pcontadebitada").Value = 0
        Else
            cmdseek.Parameters("pcontadebitada").Value = ds.Tables("contacorrente").Rows(cmbContaDebitada.SelectedIndex).Item("chave")
        End If
        cmdseek.Parameters("pchequepagto").Value = txtCheque.Text

        wl_continua = True

        abrir_cn()

        dtr = cmdseek.ExecuteReader()

        If dtr.Read Then
            wl_continua = False
        End If
        dtr.Close()
        cn.Close()

        ' The message reads the account name from cmbContaDebitada's selected row.
        If Not wl_continua Then
            mensagem("Cheque " & txtCheque.Text & " da conta " & ds.Tables("contacorrente").Rows(cmbContaDebitada.SelectedIndex).Item("nome") & " já foi emitido. Não pode ser emitido novamente.")
            Return False
        End If

        Return True

    End Function

    Private Sub cmdDetalhar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDetalhar.Click
        ' The detail key is passed through wn_auxchavedpagar. This button is shown only for paid
        ' entries.
        wn_auxchavedpagar = ds.Tables("detpagar").Rows(0).Item("chavedpagar")
        frmDetalhePagamento.ShowDialog()
    End Sub

    ''' <summary>
    ''' Turning settlement on enables the frame and proposes the full entry amount with today's
    ''' date; turning it off only disables the frame and keeps any typed values.
    ''' </summary>
    Private Sub chkBaixar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBaixar.CheckedChanged
        fraBaixa.Enabled = chkBaixar.Checked
        If chkBaixar.Checked Then
            calValorBaixa.Value = calValor.Value
            dtePagto.DateTime = Today
            dtePagto.Focus()
        End If
    End Sub

    Private Sub dtePagto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtePagto.KeyPress
        muda_enter(e, calValorBaixa)
    End Sub

    Private Sub calValorBaixa_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValorBaixa.KeyPress
        muda_enter(e, cmbForma)
    End Sub

    Private Sub cmbForma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbForma.KeyPress
        muda_enter(e, cmbContaDebitada)
    End Sub

    Private Sub cmbContaDebitada_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbContaDebitada.KeyPress
        muda_enter(e, txtCheque)
    End Sub

    Private Sub txtCheque_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheque.KeyPress
        muda_enter(e, cmdConfirma)
    End Sub

    ''' <summary>
    ''' A non-empty cheque number is passed through strzero with 6 when the field loses focus, so
    ''' the value validated and saved is the normalised one.
    ''' </summary>
    Private Sub txtCheque_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheque.LostFocus
        If txtCheque.Text <> "" Then
            txtCheque.Text = strzero(txtCheque.Text, 6)
        End If
    End Sub


    ''' <summary>
    ''' Enables or disables the debit account and cheque fields from the selected method's
    ''' iterceiros and icheque flags; consiste_campos then validates only the enabled fields.
    ''' Nothing changes while settlement is off.
    ''' </summary>
    Private Sub cmbForma_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbForma.SelectedIndexChanged
        If chkBaixar.Checked Then
            If ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("iterceiros") = "S" Then
                cmbContaDebitada.SelectedIndex = -1
                cmbContaDebitada.Enabled = False
            Else
                cmbContaDebitada.Enabled = True
            End If
            If ds.Tables("formas").Rows(cmbForma.SelectedIndex).Item("icheque") = "N" Then
                txtCheque.Text = ""
                txtCheque.Enabled = False
            Else
                txtCheque.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The form's name is passed to the help window through wc_formhelp, so it must be set before
    ''' frmHelp is shown.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
