' Captures a payable as one header row in cabpagar plus one detpagar row per instalment, either
' creating it or editing an existing one depending on wc_auxoperacao. Loading builds the tables in
' ds, fills the combos and, when editing, copies the stored header and instalments into the
' LancaConta grid table. The user builds instalments with cmdMontar, adjusts dates and values in
' the grid, and cmdConfirma validates, warns about a look-alike entry and writes header and
' instalments in one transaction. The flag wl_primeira mutes event handlers while combos are being
' filled. The flag wl_tempago, set when any stored instalment has status "P", makes the save
' update instalments in place instead of deleting and reinserting them.
Imports System.Data.OleDb

''' <summary>
''' Entry dialog for one payable. wc_auxoperacao selects the mode: "I" inserts a new entry, "A"
''' edits the entry whose key is wn_auxchavecpagar.
''' </summary>
Public Class frmLancarConta

    ''' <summary>
    ''' Holds the lookup tables and, when editing, the stored header and instalments. Combo indexes
    ''' are used directly as row indexes into these tables, so each combo must list its table's rows
    ''' in the same order.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' True while the form is being filled or reset. The group and status handlers return at once
    ''' in that state, so they do not query the database or rewrite the grid.
    ''' </summary>
    Dim wl_primeira As Boolean
    Dim wn_colunadbgparcela As Byte = 0
    ''' <summary>
    ''' Sum of the grid's instalment values. consiste_campos computes it and cmdConfirma writes it
    ''' as the header total, so it is only current right after that validation.
    ''' </summary>
    Dim wn_totgrid As Double = 0
    ''' <summary>
    ''' Set when a loaded instalment has status "P". It blocks rebuilding the instalments and
    ''' switches the save from delete-and-insert to per-row updates keyed by chavedpagar.
    ''' </summary>
    Dim wl_tempago As Boolean

    ''' <summary>
    ''' Puts the cursor on the first field of the Enter-key chain each time the form is activated.
    ''' </summary>
    Private Sub frmLancarConta_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated

        cmbLojas.Focus()

    End Sub

    ''' <summary>
    ''' Order matters here: the tables must exist before carrega_combos fills them, and iniciar_form
    ''' clears the grid before an edited entry is copied in. If carrega_combos returns False the
    ''' form closes. Otherwise wl_primeira is cleared only after everything is loaded.
    ''' </summary>
    Private Sub frmLancarConta_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        cmdMontar.Enabled = True

        wl_primeira = True

        criar_tabela("lojas", Me.ds)                '' 1
        criar_tabela("grupos", Me.ds)               '' 2
        criar_tabela("contas", Me.ds)               '' 3
        criar_tabela("cabpagar", Me.ds)             '' 4
        criar_tabela("detpagar", Me.ds)             '' 5
        criar_tabela("fornecedores", Me.ds)         '' 6
        criar_tabela("parametros_opcoes", Me.ds)    '' 7

        Call iniciar_form()

        If carrega_combos() Then

            If wc_auxoperacao = "I" Then

                lblNumero.Text = "Lançamento: NOVO"
                cmdExcluirLinha.Visible = False

            Else

                lblNumero.Text = "Lançamento: " & wn_auxchavecpagar
                carrega_lancamento()
                cmdExcluirLinha.Visible = True

            End If

            wl_primeira = False

        Else

            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Resets all entry fields, the instalment grid and the list of removed instalments to the
    ''' state of a new entry; it runs on load and after each successful insert. The due-date and
    ''' status frames stay disabled until instalments exist.
    ''' </summary>
    Function iniciar_form()

        optMesmoDia.Checked = True
        optRecebido.Checked = True

        fraVencimento.Enabled = False
        fraStatus.Enabled = False

        txtDoc.Text = ""
        dteEmissao.DateTime = Today()
        calValor.EditValue = Nothing
        cmbParcelas.Value = 1

        txtObs.Clear()
        wl_tempago = False

        DsGrid.LancaConta.Rows.Clear()

        cmbParcelaInicial.Value = 1

        Me.dbgExcluiLinha.Rows.Clear()

        Return True

    End Function

    ''' <summary>
    ''' Opens the connection, loads the lookup tables and, when editing, the header, its instalments
    ''' and the accounts of its group. It then closes the connection and fills the combos. Returns
    ''' False only when falta_cadastro reports a gap, which makes the caller close the form.
    ''' </summary>
    Function carrega_combos() As Boolean    '' alimenta todos os combos

        abrir_cn()

        carrega_tabela("lojas", "centrocusto", "codigo", Me.ds)                                         '' 1
        carrega_tabela("grupos", "grupoconta", "ordem", Me.ds)                                          '' 2
        carrega_tabela("parametros_opcoes", "parametros_opcoes", "codigo", Me.ds)                       '' 6
        carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", Me.ds, "select codfor,fantasia from fornecedor order by indefinido desc,fantasia")   '' 7

        If wc_auxoperacao = "A" Then

            ' The header must be loaded before the accounts, because the accounts are filtered by
            ' the chavegrupo stored in the header's first row.
            carrega_tabela_pint("cabpagar", "cabpagar", "chavecpagar", Me.ds, "chavecpagar", wn_auxchavecpagar) '' 5
            carrega_tabela_pint("detpagar", "detpagar", "nparcela", Me.ds, "chavecpagar", wn_auxchavecpagar)    '' 6
            carrega_tabela_pint("contas", "conta", "descrconta", Me.ds, "chavegrupo", ds.Tables("cabpagar").Rows(0).Item("chavegrupo")) '' 3

            If Me.ds.Tables("contas").Rows.Count = 0 Then

                cmbContas.Properties.Items.Clear()

            Else

                preenche_combo_dev(cmbContas, "contas", "descrconta", Me.ds)

            End If

        End If

        cn.Close()

        If falta_cadastro(ds) Then Return False

        cmbLojas.Properties.Items.Clear()

        ' Items are added in table order so that SelectedIndex equals the row index that
        ' cmdConfirma reads when saving.
        For x = 0 To Me.ds.Tables("lojas").Rows.Count - 1

            Dim dRow As DataRow = ds.Tables("lojas").Rows(x)

            cmbLojas.Properties.Items.Add(dRow.Item("codigo") & " - " & Trim(dRow.Item("nome")))

            dRow = Nothing

        Next

        cmbLojas.SelectedIndex = 0

        preenche_combo_dev(cmbGrupos, "grupos", "nomegrupo", Me.ds)

        ' Leaves group and account unselected. wl_primeira is still True here, so clearing the
        ' group does not trigger an account reload.
        cmbGrupos.SelectedIndex = -1
        cmbContas.SelectedIndex = -1

        cmbFornecedores.Properties.Items.Clear()

        ' The query orders suppliers by indefinido descending and then by name, so index 0 is the
        ' first row of that order. It is preselected when parameter 100 answers "S".
        For x = 0 To Me.ds.Tables("fornecedores").Rows.Count - 1

            Dim dRow As DataRow = ds.Tables("fornecedores").Rows(x)

            cmbFornecedores.Properties.Items.Add(dRow.Item("fantasia"))

            dRow = Nothing

        Next

        If parametro_sim_nao(ds.Tables("parametros_opcoes"), 100) = "S" Then

            cmbFornecedores.SelectedIndex = 0

        Else

            cmbFornecedores.SelectedIndex = -1

        End If

        Return True

    End Function

    ''' <summary>
    ''' Copies the stored header and instalments into the controls and the grid. Combo positions
    ''' come from looking up the stored keys. The supplier is found by scanning the table on codfor,
    ''' which matches the index the combo was filled with.
    ''' </summary>
    Function carrega_lancamento()

        Dim x As Integer = 0

        cmbLojas.SelectedIndex = posiciona_combo_dataset(Me.ds, "lojas", "chave", Me.ds.Tables("cabpagar").Rows(0).Item("chavecusto"))
        cmbGrupos.SelectedIndex = posiciona_combo_dataset(Me.ds, "grupos", "chavegrupo", Me.ds.Tables("cabpagar").Rows(0).Item("chavegrupo"))

        ' Count is used as a Boolean: any nonzero count selects the stored account, and zero
        ' leaves cmbContas empty.
        If Me.ds.Tables("contas").Rows.Count Then

            cmbContas.SelectedIndex = posiciona_combo_dataset(Me.ds, "contas", "chaveconta", Me.ds.Tables("cabpagar").Rows(0).Item("chaveconta"))

        End If

        For x = 0 To Me.ds.Tables("fornecedores").Rows.Count - 1

            Dim dRow As DataRow = Me.ds.Tables("fornecedores").Rows(x)

            If dRow.Item("codfor") = Me.ds.Tables("cabpagar").Rows(0).Item("codfor") Then

                cmbFornecedores.SelectedIndex = x

                Exit For

            End If

            dRow = Nothing

        Next

        With Me.ds.Tables("cabpagar").Rows(0)

            txtDoc.Text = .Item("ndocc")
            dteEmissao.DateTime = .Item("dtemissao")

            calValor.Value = .Item("valorc")

            cmbParcelas.Value = .Item("qtdparcelas")

            txtObs.Text = .Item("obs")

        End With

        ' Grid row x mirrors detpagar row x. The first row's number becomes the starting
        ' instalment number; for example, stored numbers 4, 5, 6 give cmbParcelaInicial 4.
        For x = 0 To Me.ds.Tables("detpagar").Rows.Count - 1

            Dim dRow As DataRow = Me.ds.Tables("detpagar").Rows(x)

            If x = 0 Then

                cmbParcelaInicial.Value = dRow.Item("nparcela")

            End If

            Me.DsGrid.LancaConta.Rows.Add()

            Me.DsGrid.LancaConta.Rows(x).Item("numero") = dRow.Item("nparcela")
            Me.DsGrid.LancaConta.Rows(x).Item("DOCUMENTO") = dRow.Item("ndocd")
            Me.DsGrid.LancaConta.Rows(x).Item("VENCIMENTO") = dRow.Item("dtvenc")
            Me.DsGrid.LancaConta.Rows(x).Item("VALOR") = dRow.Item("valord")
            ' The grid column is Boolean, so the stored text becomes True only for "S". The save
            ' converts it back to "S" or "N".
            Me.DsGrid.LancaConta.Rows(x).Item("recebido") = dRow.Item("recebido") = "S"

            ' A paid instalment shows its payment data and locks the entry against rebuilding,
            ' since cmdMontar clears every grid row, including this one.
            If dRow.Item("status") = "P" Then

                Me.DsGrid.LancaConta.Rows(x).Item("PAGAMENTO") = formatdatenull(dRow.Item("dtpagto"))
                Me.DsGrid.LancaConta.Rows(x).Item("VALORPAGO") = Format(dRow.Item("vlpago"), "###,###,##0.00")

                cmdMontar.Enabled = False
                wl_tempago = True

            End If

            ' The detpagar key is kept so that an update or a deletion at save time can target
            ' this exact row.
            Me.DsGrid.LancaConta.Rows(x).Item("CHAVEDPAGAR") = dRow.Item("chavedpagar")

            dRow = Nothing

        Next

        fraVencimento.Enabled = True
        fraStatus.Enabled = True

        Return True

    End Function

    ''' <summary>
    ''' Dispose closes the dialog without saving. Nothing has been written at this point, because
    ''' all writes happen in cmdConfirma.
    ''' </summary>
    Private Sub cmdCancela_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancela.Click

        If MsgBox("Pode cancelar operação ?", vbYesNo, "Cancelar") = vbYes Then

            Me.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Reloads the account list for the newly chosen group and refills cmbContas, or empties it
    ''' when the group has no accounts. The group index is used as a row index into grupos, so the
    ''' handler must not run while the index is -1. Callers that clear the group therefore set
    ''' wl_primeira first.
    ''' </summary>
    Private Sub cmbGrupos_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cmbGrupos.SelectedIndexChanged

        If wl_primeira Then Exit Sub

        cn.Open()

        carrega_tabela_pint("contas", "conta", "descrconta", Me.ds, "chavegrupo", ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex).Item("chavegrupo")) '' 3

        cn.Close()

        If Me.ds.Tables("contas").Rows.Count = 0 Then

            cmbContas.Properties.Items.Clear()

        Else

            preenche_combo_dev(cmbContas, "contas", "descrconta", Me.ds)

        End If

    End Sub

    ''' <summary>
    ''' Replaces the grid with cmbParcelas equal instalments numbered from cmbParcelaInicial. Each
    ''' value is the total divided by the count and rounded to cents. For example, 100.00 over 3
    ''' gives 33.33 each, summing to 99.99, which consiste_campos rejects against the 100.00 total
    ''' until one value is edited. With a zero total every instalment gets 0, which validation also
    ''' rejects, so values must then be typed in.
    ''' </summary>
    Private Sub cmdMontar_Click(sender As System.Object, e As System.EventArgs) Handles cmdMontar.Click

        If DsGrid.LancaConta.Rows.Count Then

            If MsgBox("As parcelas lançadas serão removidas para motagem de um novo parcelamento. Confirma operação ?", vbYesNo, "Montar Parcelamento") = vbNo Then Exit Sub
            Me.DsGrid.LancaConta.Rows.Clear()

        End If

        Dim wc As String, wn As Double = 0

        If calValor.Value = 0 Then

            wc = ""

        Else

            wn = Math.Round(calValor.Value / cmbParcelas.Value, 2)
            wc = Format(wn, "###,###,##0.00")

        End If

        For x As Integer = 0 To cmbParcelas.Value - 1

            Me.DsGrid.LancaConta.Rows.Add()

            ' Numbers run consecutively from the start value; for example, start 3 with 4
            ' instalments gives 3, 4, 5, 6.
            Me.DsGrid.LancaConta.Rows(x).Item("numero") = cmbParcelaInicial.Value + x
            Me.DsGrid.LancaConta.Rows(x).Item("recebido") = True
            Me.DsGrid.LancaConta.Rows(x).Item("valor") = Math.Round(wn, 2)

        Next

        fraVencimento.Enabled = True
        fraStatus.Enabled = True

        dbgdev.Focus()

    End Sub

    ''' <summary>
    ''' Both option handlers call acerta_status. It reads only optRecebido.Checked, so toggling
    ''' either option yields the same flags.
    ''' </summary>
    Private Sub optRecebido_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optRecebido.CheckedChanged

        If wl_primeira Then Exit Sub
        acerta_status()

    End Sub

    Private Sub optAguardo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optAguardo.CheckedChanged

        If wl_primeira Then Exit Sub
        acerta_status()

    End Sub

    ''' <summary>
    ''' Sets the recebido flag of every grid row to the state of optRecebido, overwriting any flags
    ''' edited row by row.
    ''' </summary>
    Function acerta_status()

        For x = 0 To Me.DsGrid.LancaConta.Rows.Count - 1

            Me.DsGrid.LancaConta.Rows(x).Item("recebido") = optRecebido.Checked

        Next

        Return True

    End Function

    ''' <summary>
    ''' Rebuilds every due date after the first from the date of the row before it. It uses
    ''' maisummes when optMesmoDia is checked and mais30dias otherwise, and leaves the first row's
    ''' date as typed. With first date D the rows become D, f(D), f(f(D)). The handler runs on both
    ''' check and uncheck and reads Checked to pick the helper.
    ''' </summary>
    Private Sub optMesmoDia_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optMesmoDia.CheckedChanged

        If Me.DsGrid.LancaConta.Rows.Count = 0 Then Exit Sub

        For wn_aux As Byte = 1 To Me.DsGrid.LancaConta.Rows.Count - 1

            If optMesmoDia.Checked Then

                Me.DsGrid.LancaConta.Rows(wn_aux).Item("vencimento") = maisummes(Me.DsGrid.LancaConta.Rows(wn_aux - 1).Item("vencimento"))

            Else

                Me.DsGrid.LancaConta.Rows(wn_aux).Item("vencimento") = mais30dias(Me.DsGrid.LancaConta.Rows(wn_aux - 1).Item("vencimento"))

            End If

        Next

    End Sub

    ''' <summary>
    ''' Each KeyPress handler passes the event and the next control to muda_enter. Together they set
    ''' the entry order: lojas, grupos, contas, document, issue date, value, instalments, supplier,
    ''' then the build button.
    ''' </summary>
    Private Sub cmbLojas_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbLojas.KeyPress

        muda_enter(e, cmbGrupos)

    End Sub

    Private Sub cmbGrupos_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGrupos.KeyPress

        muda_enter(e, cmbContas)

    End Sub

    Private Sub cmbCOntas_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbContas.KeyPress

        muda_enter(e, txtDoc)

    End Sub

    Private Sub txtDoc_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDoc.KeyPress

        muda_enter(e, dteEmissao)

    End Sub

    Private Sub dteEmissao_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles dteEmissao.KeyPress

        muda_enter(e, calValor)

    End Sub

    Private Sub calvalor_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles calValor.KeyPress

        muda_enter(e, cmbParcelas)

    End Sub

    Private Sub cmbParcelas_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbParcelas.KeyPress

        muda_enter(e, cmbFornecedores)

    End Sub

    Private Sub cmbFornecedores_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cmbFornecedores.KeyPress

        muda_enter(e, cmdMontar)

    End Sub

    ''' <summary>
    ''' frmBuscarConta reports back through the shared wl_confirma, wn_auxgrupo and wn_auxconta. The
    ''' group is positioned first because its change handler reloads the account table. Only after
    ''' that reload can the account key be found.
    ''' </summary>
    Private Sub cmdBuscarConta_Click(sender As System.Object, e As System.EventArgs) Handles cmdBuscarConta.Click

        wl_confirma = False

        frmBuscarConta.ShowDialog()

        If wl_confirma Then

            cmbGrupos.SelectedIndex = posiciona_combo_dataset(ds, "grupos", "chavegrupo", wn_auxgrupo)
            cmbContas.SelectedIndex = posiciona_combo_dataset(ds, "contas", "chaveconta", wn_auxconta)

            txtDoc.Focus()

        End If

    End Sub

    ''' <summary>
    ''' frmBuscarFornecedor sets wl_confirmafornecedor when a supplier was added and wl_confirma
    ''' when one was picked. Both flags are cleared first so values from an earlier dialog are
    ''' ignored. An added supplier forces a reload of the table and combo, followed by selection by
    ''' the name in wc_novafantasia. A picked supplier is found by codfor.
    ''' </summary>
    Private Sub cmdBuscaFornecedor_Click(sender As System.Object, e As System.EventArgs) Handles cmdBuscaFornecedor.Click

        wl_confirma = False
        wl_confirmafornecedor = False

        frmBuscarFornecedor.ShowDialog()

        If wl_confirmafornecedor Then

            abrir_cn()
            carrega_tabela_cm("fornecedores", "fornecedor", "fantasia", Me.ds, "select codfor,fantasia from fornecedor order by indefinido desc,fantasia")   '' 7
            cn.Close()

            preenche_combo_dev(cmbFornecedores, "fornecedores", "fantasia", Me.ds)
            cmbFornecedores.Text = wc_novafantasia

        Else

            If wl_confirma Then

                For x = 0 To Me.ds.Tables("fornecedores").Rows.Count - 1

                    Dim dRow As DataRow = Me.ds.Tables("fornecedores").Rows(x)

                    If dRow.Item("codfor") = wn_auxcodfor Then

                        cmbFornecedores.SelectedIndex = x

                        Exit For

                    End If

                    dRow = Nothing

                Next

            End If

        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click

        If consiste_campos() = False Then Exit Sub

        If consiste_igual() = False Then

            If MsgBox("Já foi cadastrada uma conta para a mesma Loja/Centro de Custo, do mesmo tipo de Conta, com mesmo Fornecedor, mesmo Valor e mesmo Vencimento. Deseja realmente cadastrar esta conta ?", vbYesNo, "Duplicidade") = vbNo Then Exit Sub

        End If

        If wl_demo AndAlso contas_pagar_demo() = False Then

            mensagem("A quantidade máxima de lançamentos de contas a pagar para a versão Demonstrativa foi atingida. Para fazer mais lançamentos instale a versão completa do sistema.")
            Exit Sub

        End If

        If MsgBox("Confirma lançamento ?", vbYesNo, "Confirmar") = vbNo Then Exit Sub

        Dim cmd As New Data.OleDb.OleDbCommand
        cmd.Connection = cn

        ' In edit mode the existing header is updated by wn_auxchavecpagar; otherwise a new header
        ' row is inserted.
        If wc_auxoperacao = "I" Then

            cmd.CommandText = "insert into cabpagar (chavecusto,chavegrupo,chaveconta,codfor,ndocc,dtemissao,valorc,qtdparcelas,obs,tipolanca,ultimaparcela) values (@pchavecusto,@pchavegrupo,@pchaveconta,@pcodfor,@pndocc,@pdtemissao,@pvalorc,@pqtdparcelas,@pobs,@ptipolanca,@pultimaparcela)"

        Else

            cmd.CommandText = "update cabpagar set chavecusto=@pchavecusto,chavegrupo=@pchavegrupo,chaveconta=@pchaveconta,codfor=@pcodfor,ndocc=@pndocc,dtemissao=@pdtemissao,valorc=@pvalorc,qtdparcelas=@pqtdparcelas,obs=@pobs,tipolanca=@ptipolanca,ultimaparcela=@pultimaparcela where chavecpagar=@pchavecpagar"

        End If

        ' OleDb binds parameters by position, not by name, so these Add calls must follow the
        ' order of the placeholders in both SQL texts. pchavecpagar is added last because it
        ' belongs to the where clause.
        cmd.Parameters.Add("pchavecusto", OleDbType.Integer)                     '' chavecusto
        cmd.Parameters.Add("pchavegrupo", OleDbType.Integer)                  '' chavegrupo
        cmd.Parameters.Add("pchaveconta", OleDbType.Integer)                '' chaveconta
        cmd.Parameters.Add("pcodfor", OleDbType.Integer)                      '' codfor
        cmd.Parameters.Add("pndocc", OleDbType.VarChar)                           '' ndocc
        cmd.Parameters.Add("pdtemissao", OleDbType.Date)                      '' dtemissao
        cmd.Parameters.Add("pvalorc", OleDbType.Double)                        '' valorc
        cmd.Parameters.Add("pqtdparcelas", OleDbType.TinyInt)            '' qtdparcelas
        cmd.Parameters.Add("pobs", OleDbType.VarChar)                                  '' obs
        cmd.Parameters.Add("ptipolanca", OleDbType.Integer)                       '' tipolanca
        cmd.Parameters.Add("pultimaparcela", OleDbType.Integer)             '' ultimaparcela

        If wc_auxoperacao = "A" Then

            cmd.Parameters.Add("pchavecpagar", OleDbType.Integer)
            cmd.Parameters("pchavecpagar").Value = wn_auxchavecpagar

        End If

        cmd.Parameters("pchavecusto").Value = Me.ds.Tables("lojas").Rows(Me.cmbLojas.SelectedIndex).Item("chave")
        cmd.Parameters("pchavegrupo").Value = Me.ds.Tables("grupos").Rows(cmbGrupos.SelectedIndex).Item("chavegrupo")
        cmd.Parameters("pchaveconta").Value = Me.ds.Tables("contas").Rows(cmbContas.SelectedIndex).Item("chaveconta")
        cmd.Parameters("pcodfor").Value = Me.ds.Tables("fornecedores").Rows(cmbFornecedores.SelectedIndex).Item("codfor")
        cmd.Parameters("pndocc").Value = Trim(txtDoc.Text)
        cmd.Parameters("pdtemissao").Value = dteEmissao.DateTime
        ' The stored total is the grid sum from consiste_campos, not calValor, so a blank total
        ' still saves the instalment amount.
        cmd.Parameters("pvalorc").Value = wn_totgrid
        cmd.Parameters("pqtdparcelas").Value = cmbParcelas.Value
        cmd.Parameters("pobs").Value = Trim(txtObs.Text)
        cmd.Parameters("ptipolanca").Value = 1
        ' ultimaparcela takes the number of the last grid row; for example, rows 3, 4, 5 store 5.
        cmd.Parameters("pultimaparcela").Value = Me.DsGrid.LancaConta.Rows(Me.DsGrid.LancaConta.Rows.Count - 1).Item("numero")

        Dim cmdid As New Data.OleDb.OleDbCommand

        cmdid.Connection = cn
        ' Inside the same transaction, the key generated on this connection is read right after
        ' the insert to get the new entry's key.
        cmdid.CommandText = "select @@identity"

        Dim cmddet As New Data.OleDb.OleDbCommand

        cmddet.Connection = cn

        ' Instalments are inserted with status 'A' on a new entry, or on an edit when no
        ' instalment is paid. Once one is paid, each grid row is updated by its chavedpagar, so
        ' paid rows and their keys stay in place.
        If wc_auxoperacao = "I" Or wl_tempago = False Then

            cmddet.CommandText = "insert into detpagar (chavecpagar,nparcela,ndocd,dtvenc,valord,recebido,status) values (@pchavecpagar,@pnparcela,@pndocd,@pdtvenc,@pvalord,@precebido,'A')"

        Else

            cmddet.CommandText = "update detpagar set chavecpagar=@pchavecpagar,nparcela=@pnparcela,ndocd=@pndocd,dtvenc=@pdtvenc,valord=@pvalord,recebido=@precebido where chavedpagar=@pchavedpagar"

        End If

        cmddet.Parameters.Add("pchavecpagar", OleDbType.Integer)
        cmddet.Parameters.Add("pnparcela", OleDbType.Integer)
        cmddet.Parameters.Add("pndocd", OleDbType.VarChar)
        cmddet.Parameters.Add("pdtvenc", OleDbType.Date)
        cmddet.Parameters.Add("pvalord", OleDbType.Double)
        cmddet.Parameters.Add("precebido", OleDbType.VarChar)

        ' Added after precebido so that its position matches the where clause of the update text.
        If wc_auxoperacao = "A" And wl_tempago Then

            cmddet.Parameters.Add("pchavedpagar", OleDbType.Integer)

        End If

        ' Removes all instalments of the edited entry before they are reinserted from the grid. It
        ' runs only in edit mode when no row is paid.
        Dim cmddetdel As New Data.OleDb.OleDbCommand

        cmddetdel.Connection = cn
        cmddetdel.CommandText = "delete from detpagar where chavecpagar=@pchavecpagar"
        cmddetdel.Parameters.Add("pchavecpagar", OleDbType.Integer)
        cmddetdel.Parameters("pchavecpagar").Value = wn_auxchavecpagar

        ' Deletes one instalment by its key. It runs once per keyed row in dbgExcluiLinha.
        Dim cmdparceladel As New Data.OleDb.OleDbCommand

        cmdparceladel.Connection = cn
        cmdparceladel.CommandText = "delete from detpagar where chavedpagar=@pchavedpagar"
        cmdparceladel.Parameters.Add("pchavedpagar", OleDbType.Integer)

        ' A connection failure is reported before the transaction starts, so nothing has been
        ' written.
        Try

            abrir_cn()

        Catch ex As Exception

            erro_comum()
            Exit Sub

        End Try

        Dim tr As OleDbTransaction = cn.BeginTransaction
        Dim wn_numoperac As Integer

        ' Every command must carry the transaction, because OleDb refuses to run a command on a
        ' connection with a pending transaction unless the command is enlisted in it.
        cmd.Transaction = tr
        cmdid.Transaction = tr
        cmddet.Transaction = tr
        cmddetdel.Transaction = tr
        cmdparceladel.Transaction = tr

        Try

            cmd.ExecuteNonQuery()

            ' On edit the header key is already known, so @@identity is read only after an insert.
            If wc_auxoperacao = "I" Then

                wn_numoperac = cmdid.ExecuteScalar()

            Else

                wn_numoperac = wn_auxchavecpagar

            End If

            If wc_auxoperacao = "A" And wl_tempago = False Then

                cmddetdel.ExecuteNonQuery()

            End If

            ' Every instalment belongs to the same header, so its key is set once, outside the
            ' loop.
            cmddet.Parameters("pchavecpagar").Value = wn_numoperac

            For x = 0 To Me.DsGrid.LancaConta.Rows.Count - 1

                cmddet.Parameters("pnparcela").Value = Me.DsGrid.LancaConta.Rows(x).Item("numero")

                ' A missing document is stored as an empty string rather than null.
                If IsDBNull(Me.DsGrid.LancaConta.Rows(x).Item("documento")) Then

                    cmddet.Parameters("pndocd").Value = ""

                Else

                    cmddet.Parameters("pndocd").Value = Trim(Me.DsGrid.LancaConta.Rows(x).Item("DOCUMENTO"))

                End If

                cmddet.Parameters("pdtvenc").Value = Me.DsGrid.LancaConta.Rows(x).Item("VENCIMENTO")
                cmddet.Parameters("pvalord").Value = Me.DsGrid.LancaConta.Rows(x).Item("VALOR")
                ' The Boolean grid flag is stored back as "S" or "N".
                cmddet.Parameters("precebido").Value = IIf(Me.DsGrid.LancaConta.Rows(x).Item("recebido") = True, "S", "N")

                If wc_auxoperacao = "A" And wl_tempago Then

                    cmddet.Parameters("pchavedpagar").Value = Me.DsGrid.LancaConta.Rows(x).Item("chavedpagar")

                End If

                cmddet.ExecuteNonQuery()

            Next

            ' These are the rows removed with cmdExcluirLinha. When cmddetdel has already deleted all
            ' instalments, these deletes match nothing.
            If Me.dbgExcluiLinha.Rows.Count Then        '' exclui linhas

                For x = 0 To Me.dbgExcluiLinha.Rows.Count - 1

                    If Not IsDBNull(Me.dbgExcluiLinha("CHAVEDPAGAR", x).Value) Then

                        cmdparceladel.Parameters("pchavedpagar").Value = CInt(Me.dbgExcluiLinha("CHAVEDPAGAR", x).Value)
                        cmdparceladel.ExecuteNonQuery()

                    End If

                Next

            End If

            ' The commit happens only after the header, the instalments and the removals all
            ' succeed. An exception before this point rolls everything back.
            tr.Commit()

            cn.Close()

            wl_confirma = True

            If wc_auxoperacao = "I" Then

                If parametro_sim_nao(ds.Tables("parametros_opcoes"), 90) = "S" Then

                    mensagem("Lançamento gravado com código " & wn_numoperac & ".")

                End If

                ' After an insert the form is reset in place for another entry, repeating the
                ' supplier preselection rule used on load.
                iniciar_form()

                If parametro_sim_nao(ds.Tables("parametros_opcoes"), 100) = "S" Then

                    cmbFornecedores.SelectedIndex = 0

                Else

                    cmbFornecedores.SelectedIndex = -1

                End If

                cmbLojas.SelectedIndex = 0

                ' wl_primeira is raised around clearing the group so that its change handler does
                ' not index the grupos table with -1.
                wl_primeira = True
                cmbGrupos.SelectedIndex = -1
                wl_primeira = False
                cmbContas.Properties.Items.Clear()
                cmbContas.Text = ""

                cmbLojas.Focus()

            Else

                Me.Dispose()

            End If

        Catch ex As Exception

            ' Any failure inside the transaction undoes all writes and is reported through
            ' erro_comum. The form stays open with the user's data.
            tr.Rollback()
            erro_comum()
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Validates the header fields and then each grid row, returning False at the first problem
    ''' after showing a message. The row loop also accumulates wn_totgrid, which cmdConfirma stores
    ''' as the header total, so this must run before the save.
    ''' </summary>
    Function consiste_campos() As Boolean

        If Me.cmbGrupos.SelectedIndex = -1 Then

            mensagem("Selecione o grupo para o lançamento.")
            Me.cmbGrupos.Focus()
            Return False

        End If

        If Me.cmbContas.SelectedIndex = -1 Then

            mensagem("Selecione o tipo de conta para o lançamento.")
            Me.cmbGrupos.Focus()
            Return False

        End If

        If Not myisdate(dteEmissao.DateTime) Then

            mensagem("Data de emissão inválida.")
            Me.dteEmissao.Focus()
            Return False

        End If

        If cmbFornecedores.SelectedIndex = -1 Then

            mensagem("Informe o fornecedor para o lançamento.")
            Me.cmbFornecedores.Focus()
            Return False

        End If

        If Me.DsGrid.LancaConta.Rows.Count = 0 Then

            mensagem("Antes de gravar você deve gerar o parcelamento para a conta. Clique no botão 'Montar Parcelamento'.")
            Me.cmdMontar.Focus()
            Return False

        End If

        ' The instalment count field must equal the grid row count; for example, 3 in cmbParcelas
        ' with 2 grid rows is rejected. cmdExcluirLinha updates the field to keep the two in step.
        If Me.cmbParcelas.Value <> Me.DsGrid.LancaConta.Rows.Count Then

            mensagem("Número de parcelas informado diverge da quantidade de parcelas lançadas.")
            Me.cmbParcelas.Focus()
            Return False

        End If

        wn_totgrid = 0

        For x = 0 To Me.DsGrid.LancaConta.Rows.Count - 1

            If Me.DsGrid.LancaConta.Rows(x).Item("numero") = 0 Then

                mensagem("Número da parcela da linha " & x + 1 & " inválido.")
                Return False

            End If

            If IsDBNull(Me.DsGrid.LancaConta.Rows(x).Item("vencimento")) Then

                mensagem("Data de vencimento da parcela " & Me.DsGrid.LancaConta.Rows(x).Item("numero") & " inválido.")

                Return False

            End If

            If Not myisdate(Me.DsGrid.LancaConta.Rows(x).Item("vencimento")) Then

                mensagem("Data de vencimento da parcela " & Me.DsGrid.LancaConta.Rows(x).Item("numero") & " inválido.")

                Return False

            End If

            If Me.DsGrid.LancaConta.Rows(x).Item("valor") = 0 Then

                mensagem("Valor da parcela " & Me.DsGrid.LancaConta.Rows(x).Item("numero") & " inválido.")

                Return False

            End If

            wn_totgrid += Me.DsGrid.LancaConta.Rows(x).Item("valor")

        Next

        ' A zero total skips this comparison. Otherwise the rounded sum must match exactly: 33.33
        ' three times gives 99.99, which fails against 100.00.
        If calValor.Value <> 0 Then

            If Math.Round(wn_totgrid, 2) <> calValor.Value Then

                mensagem("Total do documento divergente da somatória das parcelas.")
                Me.calValor.Focus()

                Return False

            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' Returns True when no look-alike entry exists and False when one does. It looks for an entry
    ''' with the same supplier, chavecusto and account that has an instalment with the first grid
    ''' row's value and due date. In edit mode the entry itself is excluded. A query failure leaves
    ''' the result True, so the save goes on without the warning.
    ''' </summary>
    Function consiste_igual() As Boolean

        Dim cmdx As New Data.OleDb.OleDbCommand

        cmdx.Connection = cn

        If wc_auxoperacao = "I" Then

            cmdx.CommandText = "select top 1 cabpagar.chavecpagar from cabpagar inner join detpagar on cabpagar.chavecpagar=detpagar.chavecpagar where codfor=@pcodfor and chavecusto=@pchavecusto and cabpagar.chaveconta=@pchaveconta and valord=@pvalord and dtvenc=@pdtvenc"

        Else

            cmdx.CommandText = "select top 1 cabpagar.chavecpagar from cabpagar inner join detpagar on cabpagar.chavecpagar=detpagar.chavecpagar where codfor=@pcodfor and chavecusto=@pchavecusto and cabpagar.chaveconta=@pchaveconta and valord=@pvalord and dtvenc=@pdtvenc and cabpagar.chavecpagar<>@pchavecpagar"

        End If

        cmdx.Parameters.Add("pcodfor", OleDbType.Integer)
        cmdx.Parameters.Add("pchavecusto", OleDbType.Integer)
        cmdx.Parameters.Add("pchaveconta", OleDbType.Integer)
        cmdx.Parameters.Add("pvalord", OleDbType.Double)
        cmdx.Parameters.Add("pdtvenc", OleDbType.Date)

        If wc_auxoperacao = "A" Then

            cmdx.Parameters.Add("pchavecpagar", OleDbType.Integer)
            cmdx.Parameters("pchavecpagar").Value = wn_auxchavecpagar

        End If

        cmdx.Parameters("pcodfor").Value = Me.ds.Tables("fornecedores").Rows(Me.cmbFornecedores.SelectedIndex).Item("codfor")
        cmdx.Parameters("pchavecusto").Value = Me.ds.Tables("lojas").Rows(Me.cmbLojas.SelectedIndex).Item("chave")
        cmdx.Parameters("pchaveconta").Value = ds.Tables("contas").Rows(Me.cmbContas.SelectedIndex).Item("chaveconta")
        ' Only the first instalment is compared, so a match on it is reported even when later
        ' instalments differ.
        cmdx.Parameters("pvalord").Value = Me.DsGrid.LancaConta.Rows(0).Item("valor")
        cmdx.Parameters("pdtvenc").Value = Me.DsGrid.LancaConta.Rows(0).Item("vencimento")

        Dim dr As OleDbDataReader
        Dim wl_igual As Boolean = True

        Try

            abrir_cn()

            dr = cmdx.ExecuteReader

            If dr.Read() Then   '' achado

                wl_igual = False

            End If

            dr.Close()
            cn.Close()

        Catch ex As Exception

            If cn.State = ConnectionState.Open Then cn.Close()

        End Try

        Return wl_igual

    End Function

    ''' <summary>
    ''' Runs while a grid cell edit is being validated. Editing a due date rewrites every later
    ''' row's date, chaining each from the one before through the helper selected by optMesmoDia.
    ''' Editing a value copies it to every later row. An edit on the last row changes only that row,
    ''' and any exception is swallowed so the edit itself is not blocked.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor

        Dim dw As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        Try

            Select Case dw.FocusedColumn.FieldName

                Case "vencimento"

                    If dw.FocusedRowHandle < Me.DsGrid.LancaConta.Rows.Count - 1 Then

                        ' e.Value is the new value being validated and is not yet in the table, so
                        ' it seeds the chain.
                        Dim dData As Date = e.Value

                        For wn_aux As Integer = dw.FocusedRowHandle + 1 To Me.DsGrid.LancaConta.Rows.Count - 1

                            If optMesmoDia.Checked Then

                                Me.DsGrid.LancaConta.Rows(wn_aux).Item("vencimento") = maisummes(dData)

                            Else

                                Me.DsGrid.LancaConta.Rows(wn_aux).Item("vencimento") = mais30dias(dData)

                            End If

                            dData = Me.DsGrid.LancaConta.Rows(wn_aux).Item("vencimento")

                        Next

                    End If

                Case "valor"

                    If dw.FocusedRowHandle < Me.DsGrid.LancaConta.Rows.Count - 1 Then

                        Dim dValor As Double = e.Value

                        For wn_aux As Integer = dw.FocusedRowHandle + 1 To Me.DsGrid.LancaConta.Rows.Count - 1

                            ' For example, with values 40, 30, 30, setting row 0 to 50 makes all
                            ' three rows 50.
                            Me.DsGrid.LancaConta.Rows(wn_aux).Item("valor") = dValor

                        Next

                    End If

            End Select

        Catch ex As Exception

            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Renumbers every grid row consecutively from the new start; for example, start 2 over three
    ''' rows gives 2, 3, 4.
    ''' </summary>
    Private Sub cmbParcelaInicial_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbParcelaInicial.EditValueChanged

        For wn_aux As Integer = 0 To Me.DsGrid.LancaConta.Rows.Count - 1

            Me.DsGrid.LancaConta.Rows(wn_aux).Item("numero") = cmbParcelaInicial.Value + wn_aux

        Next

    End Sub

    ''' <summary>
    ''' Details open only for rows with a payment date. The row's chavedpagar is passed through
    ''' wn_auxchavedpagar.
    ''' </summary>
    Private Sub RepositoryItemImageEdit2_Click(sender As Object, e As System.EventArgs) Handles RepositoryItemImageEdit2.Click

        If GridView1.RowCount = 0 Then Exit Sub

        Dim wn As Integer = Me.GridView1.FocusedRowHandle

        ' A null or blank pagamento both mean the instalment has no recorded payment.
        If IsDBNull(Me.DsGrid.LancaConta.Rows(wn).Item("pagamento")) Then Exit Sub
        If Trim(Me.DsGrid.LancaConta.Rows(wn).Item("pagamento")) = "" Then Exit Sub

        wn_auxchavedpagar = Me.DsGrid.LancaConta.Rows(wn).Item("chavedpagar")
        frmDetalhePagamento.ShowDialog()

    End Sub

    ''' <summary>
    ''' Removes the focused instalment from the grid and remembers its chavedpagar in
    ''' dbgExcluiLinha, so the save can delete it from detpagar. Rows with payment data are refused.
    ''' The button is shown only in edit mode.
    ''' </summary>
    Private Sub cmdExcluirLinha_Click(sender As System.Object, e As System.EventArgs) Handles cmdExcluirLinha.Click

        If GridView1.RowCount = 0 Then Exit Sub

        Dim wn As Integer = Me.GridView1.FocusedRowHandle

        If IsDBNull(Me.DsGrid.LancaConta.Rows(wn).Item("pagamento")) = False Then

            If Trim(Me.DsGrid.LancaConta.Rows(wn).Item("pagamento")) <> "" Then

                mensagem("Contas pagas não podem ser excluídas. Caso queira excluir faça o estorno de pagamento.")
                Exit Sub

            End If

        End If

        If MsgBox("Confirma a exclusão da parcela número " & Me.DsGrid.LancaConta.Rows(wn).Item("numero") & " ?", vbYesNo, "Exclui Parcela") = vbYes Then

            ' Rows built by cmdMontar have no chavedpagar. The save skips such null entries.
            Me.dbgExcluiLinha.Rows.Add(Me.DsGrid.LancaConta.Rows(wn).Item("chavedpagar"))
            Me.DsGrid.LancaConta.RemoveLancaContaRow(Me.DsGrid.LancaConta.Rows(wn))

            ' Keeps the instalment count in step with the grid so that consiste_campos accepts the
            ' save.
            cmbParcelas.Value = Me.DsGrid.LancaConta.Rows.Count

        End If

    End Sub

    Private Sub pctHelp_Click(sender As System.Object, e As System.EventArgs) Handles pctHelp.Click

        ' The form's name is passed through wc_formhelp for frmHelp to read.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub

End Class
