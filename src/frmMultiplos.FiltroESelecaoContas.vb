' Searches payable installments and builds a payment list from them. carrega_dataset_filtro first
' runs consiste_filtros, then fills ds.Tables("cabpagar") with installments from detpagar joined
' to their cabpagar header and lookup tables, and carrega_grid_filtro copies that table into grid
' dbg. Rows of dbg stay aligned by index with the dataset rows, and acerto_total_marcado depends
' on that alignment to total the marked rows. cmdIncluir copies marked dbg rows into dbg2,
' skipping any installment already there. cmdExcluir removes rows from dbg2 by rebuilding it
' through dbg3. After each change to dbg2, valor_do_cheque sums its paid values into calCheque.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Partial Public Class frmMultiplos
    Inherits System.Windows.Forms.Form

    'INICIO CARREGA DATASET
    Function carrega_dataset_filtro()
        Dim cm As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim wsql As String
        Dim wss As String
        Dim wselect As String
        Dim wordem As String
        Dim wf As String
        wselect = ""

        ' wordem never changes, so results are always sorted by due date in ascending order.
        wordem = "asc"
        ' If validation fails, nothing is queried and the table and grid keep their previous
        ' contents.
        If consiste_filtros() = False Then
            Return False
        End If
        ' This base condition is always applied: installment status 'A' and header tipolanca other
        ' than 2.
        wf = "detpagar.status = 'A' and cabpagar.tipolanca<>2"

        ' A launch number replaces every other optional criterion, including the document filter.
        ' The date period set further down still applies, so a number whose due dates fall outside
        ' the period returns no rows.
        If chkNumero.Checked Then
            wf = wf & " and cabpagar.chavecpagar=" & calNumero.Value
        Else
            If chkTipo.Checked Then
                ' The combo's SelectedIndex is used as a row index into the lookup table, so each
                ' combo must list items in the same order as its table rows. consiste_filtros has
                ' already rejected index -1.
                wf = wf & " and cabpagar.tipolanca=" & ds.Tables("tipolanca").Rows(cmbTipo.SelectedIndex)("codigo")
            End If
            If chkLoja.Checked Then
                wf = wf & " and cabpagar.chavecusto=" & ds.Tables("lojas").Rows(cmbLoja.SelectedIndex)("chave")
            End If
            If chkGrupo.Checked Then
                wf = wf & " and cabpagar.chavegrupo=" & ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex)("chavegrupo")
            End If
            If chkConta.Checked Then
                wf = wf & " and cabpagar.chaveconta=" & ds.Tables("contas").Rows(cmbConta.SelectedIndex)("chaveconta")
            End If
            If chkFornecedor.Checked Then
                wf = wf & " and cabpagar.codfor=" & ds.Tables("fornecedores").Rows(cmbFornecedor.SelectedIndex)("codfor")
            End If
            If chkValor.Checked Then
                ' This is an exact equality match on the installment amount, built from
                ' Rotinas.valor_sql with "." rather than passed as a parameter.
                wf = wf & " and detpagar.valord=" & Rotinas.valor_sql(calValor.Value, ".")
            End If
            If chkDoc.Checked Then
                ' Only the document criterion goes through a parameter. It is added further down
                ' under the same condition (number unchecked and document checked), so the
                ' placeholder and the parameter appear together.
                wf = wf & " and detpagar.ndocd like @pdoc"
            End If
        End If

        ' Columns from ndocc onward are unqualified, so each name must exist in only one of the
        ' joined tables or the query will be ambiguous.
        wss = "detpagar.chavedpagar,detpagar.ndocd,detpagar.dtvenc,detpagar.valord,detpagar.nparcela,cabpagar.chavecpagar"
        wss = wss & ",tipolanca.descr,centrocusto.nome,grupoconta.nomegrupo,conta.descrconta,fornecedor.fantasia,ndocc,dtemissao,valorc,qtdparcelas,ultimaparcela,cabpagar.tipolanca,cabpagar.automatico,ultimaparcelaextra,pextra"

        cm = New OleDbCommand
        da = New OleDbDataAdapter
        cm.Connection = cn
        ' The nested parentheses follow the Access/Jet form for several inner joins. Because every
        ' join is inner, an installment whose header lacks a matching tipolanca, centrocusto,
        ' grupoconta, conta or fornecedor row is left out.
        wsql = "select " & wselect & wss & " from (((((detpagar inner join cabpagar on detpagar.chavecpagar=cabpagar.chavecpagar) inner join tipolanca on cabpagar.tipolanca=tipolanca.codigo) inner join centrocusto on cabpagar.chavecusto=centrocusto.chave) inner join grupoconta on cabpagar.chavegrupo=grupoconta.chavegrupo) inner join conta on cabpagar.chaveconta=conta.chaveconta) inner join fornecedor on cabpagar.codfor=fornecedor.codfor where detpagar.dtvenc >= @pinicio and detpagar.dtvenc <= @pfinal and " & wf & " order by detpagar.dtvenc " & wordem
        cm.CommandText = wsql

        ' OleDb binds parameters by position, not by name, so the Add order must match the
        ' placeholder order in the SQL: pinicio, pfinal, then pdoc, which sits later in the WHERE
        ' clause.
        cm.Parameters.Add("pinicio", OleDbType.Date)
        cm.Parameters.Add("pfinal", OleDbType.Date)
        If Not chkNumero.Checked And chkDoc.Checked Then
            ' Surrounding the text with % gives a substring match. For example, "123" matches a
            ' document "NF1234".
            cm.Parameters.Add("pdoc", OleDbType.VarChar).Value = "%" & Trim(txtDoc.Text) & "%"
        End If
        ' "Próximos" mode has no lower bound and an upper bound of today plus 0, 3, 7, 15 or 30
        ' days, according to the combo index. For example, index 2 on the 10th of a month includes
        ' everything due through the 17th.
        If chkUltimos.Checked Then
            cm.Parameters("pinicio").Value = CDate("01/01/1800")
            Select Case cmbUltimos.SelectedIndex
                Case 0
                    cm.Parameters("pfinal").Value = Today
                Case 1
                    cm.Parameters("pfinal").Value = Today.AddDays(3)
                Case 2
                    cm.Parameters("pfinal").Value = Today.AddDays(7)
                Case 3
                    cm.Parameters("pfinal").Value = Today.AddDays(15)
                Case 4
                    cm.Parameters("pfinal").Value = Today.AddDays(30)
            End Select
        Else
            ' An unchecked bound is replaced by an extreme date, so the same SQL text serves every
            ' combination. "01/01/1800" and "01/01/2900" read the same under day-first and
            ' month-first cultures.
            If chkDe.Checked Then
                cm.Parameters("pinicio").Value = dteInicio.DateTime
            Else
                cm.Parameters("pinicio").Value = CDate("01/01/1800")
            End If
            If chkAte.Checked Then
                cm.Parameters("pfinal").Value = dteFinal.DateTime
            Else
                cm.Parameters("pfinal").Value = CDate("01/01/2900")
            End If
        End If

        ' The table is emptied before Fill so the new results replace the old ones. If the fill
        ' then fails, the table stays empty, and the function still returns True after erro_comum.
        ds.Tables("cabpagar").Clear()

        Try
            abrir_cn()
            da = New OleDbDataAdapter(cm)
            da.Fill(ds.Tables("cabpagar"))
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function
    'FIM CARREGA DATASET

    'INICIO CARREGA GRID
    Function carrega_grid_filtro()
        ' The grid is rebuilt row for row, so grid row i corresponds to dataset row i. wn_tot ends
        ' holding the sum of valord over every row loaded.
        Dim i As Integer
        Dim dtrow As DataRow
        dbg.Rows.Clear()
        wn_tot = 0
        For i = 0 To ds.Tables("cabpagar").Rows.Count - 1
            dtrow = ds.Tables("cabpagar").Rows(i)
            dbg.Rows.Add()
            dbg.Item("chavecpagar", i).Value = dtrow("chavecpagar")
            ' Each of these cells joins two fields with a line break so they display on two lines.
            dbg.Item("loja", i).Value = dtrow("nome") & vbNewLine & dtrow("descr")
            dbg.Item("conta", i).Value = dtrow("nomegrupo") & vbNewLine & dtrow("descrconta")
            dbg.Item("fornecedor", i).Value = dtrow("fantasia") & vbNewLine & dtrow("ndocd")
            dbg.Item("emissao", i).Value = Rotinas.formatdate(dtrow("dtemissao"))
            dbg.Item("valor", i).Value = Format(dtrow("valord"), "###,##0.00")
            dbg.Item("vencimento", i).Value = Rotinas.formatdate(dtrow("dtvenc"))
            ' Extra-installment rows show the extra installment count plus an asterisk. For
            ' example, nparcela 2 with ultimaparcelaextra 5 gives "2/5*", while a regular row
            ' gives "2/12" when ultimaparcela is 12.
            If dtrow("pextra") = "S" Then
                dbg.Item("parcela", i).Value = dtrow("nparcela") & "/" & dtrow("ultimaparcelaextra") & "*"
            Else
                dbg.Item("parcela", i).Value = dtrow("nparcela") & "/" & dtrow("ultimaparcela")
            End If
            ' The grid column named chaveconta actually holds the installment key chavedpagar.
            ' cmdIncluir uses it to detect duplicates in dbg2.
            dbg.Item("chaveconta", i).Value = dtrow("chavedpagar")
            dbg.Item("automatico1", i).Value = dtrow("automatico")
            wn_tot = wn_tot + dtrow("valord")
        Next
        Return True
    End Function
    'FIM CARREGA GRID

    Function consiste_filtros() As Boolean

        ' Checks run in a fixed order and stop at the first failure, showing a message and
        ' focusing the offending control.
        If chkDe.Checked AndAlso dteInicio.EditValue = Nothing Then
            mensagem("Data de início da consulta inválida.")
            dteInicio.Focus()
            Return False
        End If
        If chkAte.Checked AndAlso dteFinal.EditValue = Nothing Then
            mensagem("Data de final da consulta inválida.")
            dteFinal.Focus()
            Return False
        End If
        If chkNumero.Checked Then
            ' A launch number of zero counts as not entered.
            If calNumero.Value = 0 Then
                mensagem("Informe o número do lançamento para a consulta.")
                calNumero.Focus()
                Return False
            End If
        End If

        If chkTipo.Checked Then
            If cmbTipo.SelectedIndex = -1 Then
                mensagem("Selecione o tipo de lançamento para a consulta.")
                cmbTipo.Focus()
                Return False
            End If
        End If
        If chkLoja.Checked Then
            If cmbLoja.SelectedIndex = -1 Then
                mensagem("Selecione a Loja/Centro de Custo para a consulta.")
                cmbLoja.Focus()
                Return False
            End If
        End If
        If chkGrupo.Checked Then
            If cmbGrupo.SelectedIndex = -1 Then
                mensagem("Selecione o grupo de conta para a consulta.")
                cmbGrupo.Focus()
                Return False
            End If
        End If
        If chkConta.Checked Then
            If cmbConta.SelectedIndex = -1 Then
                mensagem("Selecione a conta para a consulta.")
                cmbConta.Focus()
                Return False
            End If
        End If
        If chkFornecedor.Checked Then
            If cmbFornecedor.SelectedIndex = -1 Then
                mensagem("Selecione o fornecedor para a consulta.")
                cmbFornecedor.Focus()
                Return False
            End If
        End If
        If chkValor.Checked Then
            If calValor.Value = 0 Then
                mensagem("Informe o valor para a consulta.")
                calValor.Focus()
                Return False
            End If
        End If

        If chkUltimos.Checked Then
            If cmbUltimos.SelectedIndex = -1 Then
                mensagem("Selecione o filtro de últimos.")
                cmbUltimos.Focus()
                Return False
            End If
        End If
        If chkDoc.Checked Then
            ' Only empty text is rejected. Text of only spaces passes and is trimmed when the
            ' parameter is built.
            If txtDoc.Text = "" Then
                mensagem("Informe o número do documento para consulta.")
                txtDoc.Focus()
                Return False
            End If
        End If
        ' This last check rejects combining "próximos" with either period bound. It focuses no
        ' control.
        If chkUltimos.Checked And (chkDe.Checked Or chkAte.Checked) Then
            mensagem("Filtro de período não pode ser combinado com o filtro de 'próximos'.")
            Return False
        End If
        Return True
    End Function

    Private Sub cmbGrupo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGrupo.SelectedIndexChanged
        ' wl_primeira suppresses the reload while the form is still being filled for the first
        ' time.
        If wl_primeira = True Then Exit Sub
        abrir_cn()
        ' The accounts table is reloaded with only the accounts of the selected group, so the
        ' account combo always reflects the current group.
        carrega_tabela_pint("contas", "conta", "descrconta", ds, "chavegrupo", ds.Tables("grupos").Rows(cmbGrupo.SelectedIndex)("chavegrupo"))
        cn.Close()

        ' When the group has no accounts, the combo is emptied, so its index becomes -1 and
        ' consiste_filtros will reject the account filter.
        If ds.Tables("contas").Rows.Count = 0 Then
            cmbConta.Properties.Items.Clear()
            cmbConta.Text = ""
        Else
            preenche_combo_dev(cmbConta, "contas", "descrconta", ds)
        End If
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Dispose()
    End Sub

    Private Sub dbg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellContentClick

        ' Only column 0, the check box column, toggles a mark. The mark is flipped in code and the
        ' total is then recomputed.
        If e.ColumnIndex <> 0 Then Exit Sub
        dbg.Refresh()
        If dbg.Item("marcar", e.RowIndex).Value = False Then
            dbg.Item("marcar", e.RowIndex).Value = True
        Else
            dbg.Item("marcar", e.RowIndex).Value = False
        End If
        acerto_total_marcado()

    End Sub

    Private Sub dbg_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg.CellContentDoubleClick
        ' A double click on the check box column applies the same toggle and recomputes the total.
        If e.ColumnIndex <> 0 Then Exit Sub
        dbg.Refresh()
        If dbg.Item("marcar", e.RowIndex).Value = False Then
            dbg.Item("marcar", e.RowIndex).Value = True
        Else
            dbg.Item("marcar", e.RowIndex).Value = False
        End If
        acerto_total_marcado()
    End Sub
    ''' <summary>
    ''' Sums valord from the dataset row at the same index as each marked grid row. For example,
    ''' marking rows of 100.50 and 49.50 shows a total of 150.00.
    ''' </summary>
    Function acerto_total_marcado()
        Dim wn_marcado As Single
        Dim i As Integer
        wn_marcado = 0
        For i = 0 To dbg.Rows.Count - 1
            If dbg.Item("marcar", i).Value = True Then
                wn_marcado = wn_marcado + ds.Tables("cabpagar").Rows(i)("valord")
            End If
        Next
        lblTotal.Text = "Total Marcado para Seleção: R$ " & Format(wn_marcado, "###,###,##0.00")
        Return True
    End Function

    ''' <summary>
    ''' Every marked row is unmarked. It is copied to dbg2 only if its installment key is not
    ''' already there, found by a linear scan. valorpago starts equal to the original value and can
    ''' later be edited or recalculated.
    ''' </summary>
    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        Dim i As Integer
        Dim wl_inclui As Boolean
        Dim wn_incluidos As Integer
        wn_incluidos = 0
        For i = 0 To dbg.Rows.Count - 1
            If dbg.Item("MARCAR", i).Value = True Then
                dbg.Item("MARCAR", i).Value = False
                Dim j As Integer
                wl_inclui = True
                For j = 0 To dbg2.Rows.Count - 1
                    If dbg.Item("chaveconta", i).Value = dbg2.Item("chaveconta2", j).Value Then
                        wl_inclui = False
                        Exit For
                    End If
                Next
                If wl_inclui Then
                    wn_incluidos = wn_incluidos + 1
                    dbg2.Rows.Add()
                    dbg2.Item("chaveconta2", dbg2.Rows.Count - 1).Value = dbg.Item("chaveconta", i).Value
                    dbg2.Item("conta2", dbg2.Rows.Count - 1).Value = dbg.Item("conta", i).Value
                    dbg2.Item("fornecedor2", dbg2.Rows.Count - 1).Value = dbg.Item("fornecedor", i).Value
                    dbg2.Item("valor2", dbg2.Rows.Count - 1).Value = dbg.Item("valor", i).Value
                    dbg2.Item("vencimento2", dbg2.Rows.Count - 1).Value = dbg.Item("vencimento", i).Value
                    dbg2.Item("parcela2", dbg2.Rows.Count - 1).Value = dbg.Item("parcela", i).Value
                    dbg2.Item("valorpago", dbg2.Rows.Count - 1).Value = dbg.Item("valor", i).Value
                    dbg2.Item("automatico2", dbg2.Rows.Count - 1).Value = dbg.Item("automatico1", i).Value
                    dbg2.Item("chavecpagar2", dbg2.Rows.Count - 1).Value = dbg.Item("chavecpagar", i).Value
                End If
            End If

        Next
        ' All marks were cleared above, so the marked total is reset to zero.
        lblTotal.Text = "Total Marcado para Seleção: R$ " & Format(0, "###,###,##0.00")
        ' When nothing was added, either because nothing was marked or all were duplicates, the
        ' cheque value is left unchanged.
        If wn_incluidos = 0 Then
            mensagem("Não foi incluida nenhuma conta. Verifique se você marcou alguma conta para inclusão ou se as contas marcadas já foram incluídas na relação de pagamento.")
            Exit Sub
        End If
        valor_do_cheque()
        ' When searching by document, the text is cleared and focused so the next document can be
        ' entered straight away.
        If chkDoc.Checked Then
            txtDoc.Text = ""
            txtDoc.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Declares a local wn_tot, so the form-level total set by carrega_grid_filtro is not touched.
    ''' Values are converted from the formatted grid strings by valorc before summing.
    ''' </summary>
    Function valor_do_cheque()
        Dim wn_tot As Decimal
        Dim i As Integer
        wn_tot = 0
        For i = 0 To dbg2.Rows.Count - 1
            wn_tot = wn_tot + valorc(dbg2.Item("valorpago", i).Value)
        Next

        calCheque.Value = Format(wn_tot, "###,###,##0.00")
        Return True
    End Function

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        Dim i As Integer
        Dim wqtde_marcada As Integer
        wqtde_marcada = 0
        ' This first pass only checks that at least one row is marked, stopping at the first mark
        ' found.
        For i = 0 To dbg2.Rows.Count - 1
            If dbg2.Item("DESMARCAR", i).Value = True Then
                wqtde_marcada = wqtde_marcada + 1
                Exit For
            End If
        Next
        If wqtde_marcada = 0 Then
            mensagem("Marque pelo menos uma das contas para excluir da relação de contas.")
            Exit Sub
        End If
        ' dbg3 serves as a scratch copy of the rows to keep. dbg2 is then cleared and refilled
        ' from it, which removes the marked rows. The desmarcar column is not copied, so the kept
        ' rows return unmarked.
        dbg3.Rows.Clear()
        For i = 0 To dbg2.Rows.Count - 1
            If dbg2.Item("desmarcar", i).Value = False Then
                dbg3.Rows.Add()
                dbg3.Item("conta3", dbg3.Rows.Count - 1).Value = dbg2.Item("conta2", i).Value
                dbg3.Item("fornecedor3", dbg3.Rows.Count - 1).Value = dbg2.Item("fornecedor2", i).Value
                dbg3.Item("valor3", dbg3.Rows.Count - 1).Value = dbg2.Item("valor2", i).Value
                dbg3.Item("vencimento3", dbg3.Rows.Count - 1).Value = dbg2.Item("vencimento2", i).Value
                dbg3.Item("parcela3", dbg3.Rows.Count - 1).Value = dbg2.Item("parcela2", i).Value
                dbg3.Item("valorpago3", dbg3.Rows.Count - 1).Value = dbg2.Item("valorpago", i).Value
                dbg3.Item("chaveconta3", dbg3.Rows.Count - 1).Value = dbg2.Item("chaveconta2", i).Value
                dbg3.Item("automatico3", dbg3.Rows.Count - 1).Value = dbg2.Item("automatico2", i).Value
                dbg3.Item("chavecpagar3", dbg3.Rows.Count - 1).Value = dbg2.Item("chavecpagar2", i).Value
            End If
        Next
        dbg2.Rows.Clear()
        For i = 0 To dbg3.Rows.Count - 1
            dbg2.Rows.Add()
            dbg2.Item("conta2", dbg2.Rows.Count - 1).Value = dbg3.Item("conta3", i).Value
            dbg2.Item("fornecedor2", dbg2.Rows.Count - 1).Value = dbg3.Item("fornecedor3", i).Value
            dbg2.Item("valor2", dbg2.Rows.Count - 1).Value = dbg3.Item("valor3", i).Value
            dbg2.Item("vencimento2", dbg2.Rows.Count - 1).Value = dbg3.Item("vencimento3", i).Value
            dbg2.Item("parcela2", dbg2.Rows.Count - 1).Value = dbg3.Item("parcela3", i).Value
            dbg2.Item("valorpago", dbg2.Rows.Count - 1).Value = dbg3.Item("valorpago3", i).Value
            dbg2.Item("chaveconta2", dbg2.Rows.Count - 1).Value = dbg3.Item("chaveconta3", i).Value
            dbg2.Item("automatico2", dbg2.Rows.Count - 1).Value = dbg3.Item("automatico3", i).Value
            dbg2.Item("chavecpagar2", dbg2.Rows.Count - 1).Value = dbg3.Item("chavecpagar3", i).Value
        Next

        ' The cheque value is recomputed from the remaining rows.
        valor_do_cheque()
    End Sub

    Private Sub dtePagto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dtePagto.KeyPress
        ' These KeyPress handlers chain focus through the payment fields with muda_enter.
        muda_enter(e, cmbForma)
    End Sub
    Private Sub cmbForma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbForma.KeyPress
        muda_enter(e, cmbContaDebitada)
    End Sub
    Private Sub cmbContaDebitada_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbContaDebitada.KeyPress
        ' Focus moves to the cheque number only when wn_auxvarint is 1.
        If wn_auxvarint = 1 Then muda_enter(e, txtCheque)
    End Sub
    Private Sub txtCheque_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheque.KeyPress
        ' The result of so_numeros_dev sets Handled, which decides whether the key reaches the
        ' cheque number box.
        e.Handled = so_numeros_dev(e, txtCheque)
    End Sub

    Private Sub dbg2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg2.CellClick
        If dbg2.Rows.Count = 0 Then Exit Sub
        ' Clicking column 8 opens frmCalcular with the payment date, due date and original value
        ' passed through stCalcular.
        If e.ColumnIndex = 8 Then
            stCalcular.pagamento = dtePagto.DateTime
            stCalcular.vencimento = dbg2.Item("vencimento2", e.RowIndex).Value
            stCalcular.valororiginal = dbg2.Item("valor2", e.RowIndex).Value
            ' wl_confirma is reset first, so a result is applied only when the dialog sets it to
            ' True again.
            wl_confirma = False
            frmCalcular.ShowDialog()
            If wl_confirma Then
                ' The calculated value replaces the paid value with two decimals, and the cheque
                ' total is recomputed.
                dbg2.Item("VALORPAGO", e.RowIndex).Value = Format(stCalcular.valorcalculado, "##0.00")
                valor_do_cheque()
            End If
        End If
    End Sub

    Private Sub dbg2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbg2.CellEndEdit
        Dim wn_valor As Single
        ' After an edit in column 6, the typed paid value is parsed by numero_grid and rewritten
        ' with two decimals (12.5 becomes 12.50). The cheque total is then recomputed.
        Select Case e.ColumnIndex
            Case 6
                wn_valor = numero_grid(dbg2.Item("VALORPAGO", e.RowIndex).Value)
                dbg2.Item("VALORPAGO", e.RowIndex).Value = Format(wn_valor, "##0.00")
                valor_do_cheque()
        End Select

    End Sub

End Class
