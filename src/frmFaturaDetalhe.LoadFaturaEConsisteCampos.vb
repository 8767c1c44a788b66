' Loads and edits the installment detail of an invoice in two modes chosen by wc_auxoperacao: "I"
' builds a new invoice from the proposal keyed by wn_auxchaveproposta, and any other value reloads
' the saved invoice keyed by wn_auxchavefatura. The form's Load event picks the loader, and both
' loaders fill the shared dataset ds and the grid table DsDevSeguros.fatura_detalhe, whose columns
' from index 9 on hold one percentage per producer. In new mode the user checks producers and
' types an installment count; cmdOk then validates through consiste_campos, reveals one percentage
' column per checked producer and creates the rows, optionally taking commissions from a chosen
' grade. The counter wn_qtdprodutores is kept in step with those revealed columns, and cmdSalvar
' checks consiste_grade before calling salvar_novo or salvar_existente for the same mode.
Partial Public Class frmFaturaDetalhe
    Inherits System.Windows.Forms.Form


    Private Sub frmFaturaDetalhe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only insert mode shows the top frame, where producers and the installment count are
        ' chosen.
        If wc_auxoperacao = "I" Then
            fraTopo.Visible = True
        Else
            fraTopo.Visible = False
        End If

        ' On a screen wider than 800 the form takes the stored size less 100 wide and 50 high and
        ' is centred; for example 1280 by 1024 becomes 1180 by 974.
        If wn_widthform > 800 Then
            Me.Size = New Point(wn_widthform - 100, wn_heightform - 50)
            CenterToParent()
        End If

        'criar_tabela
        criar_tabela("produtores", ds)

        ' The grid table is emptied before either loader runs, so no rows already held are kept.
        DsDevSeguros.fatura_detalhe.Rows.Clear()

        If wc_auxoperacao = "I" Then
            load_novafatura()
        Else
            load_editarfatura()
        End If

        ' In edit mode the payment form comes from the first insurer installment; no installments,
        ' or a formapag of 0, select code 0, the "INDEFINIDO" row both loaders append. Insert mode
        ' always starts at 0.
        If wc_auxoperacao <> "I" Then
            If ds.Tables("seg_parcelas").Rows.Count = 0 Then
                cmbFormas.EditValue = 0
            ElseIf ds.Tables("seg_parcelas").Rows(0)("formapag") = 0 Then
                cmbFormas.EditValue = 0
            Else
                cmbFormas.EditValue = ds.Tables("seg_parcelas").Rows(0)("formapag")
            End If
        Else
            cmbFormas.EditValue = 0
        End If
    End Sub

    Function load_novafatura()
        criar_tabela("proposta", ds)
        criar_tabela("gradescomissao", ds)

        Dim cmd As New OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter

        cmd.Connection = cn

        ' The joins return the proposal with its folder, insurer and line, and row 0 supplies
        ' codigoramo, codigoseguradora and codprod below, so the query must match at least one
        ' row.
        cmd.CommandText = "select seg_proposta.codseg as codigoseguradora,seg_pasta.codramo as codigoramo,nomeramo,seguradoras.descricao as nomeseguradora,* from ((seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join seguradoras on seg_proposta.codseg=seguradoras.codseg) inner join ramos on seg_pasta.codramo=ramos.codramo where seg_proposta.chaveproposta=@pchaveproposta"
        cmd.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        ' abrir_cn opens cn, which stays open for the grade, producer and payment-form fills and
        ' is closed only after them.
        abrir_cn()

        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("proposta"))

        'grades data set
        GradesTableAdapter.Connection = cn
        ' Only grades for this proposal's line and insurer are offered.
        GradesTableAdapter.Fill(DsetOutros.grades, ds.Tables("proposta").Rows(0)("codigoramo"), ds.Tables("proposta").Rows(0)("codigoseguradora"))

        carrega_tabela("produtores", "produtores", "ordem", ds)

        'formas de pagamento
        ApoioformapagTableAdapter.Connection = cn
        ApoioformapagTableAdapter.Fill(DsetApoio.apoioformapag)
        ' An extra row with code 0 and "INDEFINIDO" gives the combo an entry for the value 0 that
        ' Load may set.
        DsetApoio.apoioformapag.Rows.Add()
        DsetApoio.apoioformapag.Rows(DsetApoio.apoioformapag.Rows.Count - 1)("codigo") = 0
        DsetApoio.apoioformapag.Rows(DsetApoio.apoioformapag.Rows.Count - 1)("descricao") = "INDEFINIDO"
        cn.Close()

        ' With no grade for this line and insurer, lblGrade is shown; otherwise the first grade is
        ' preselected.
        If DsetOutros.grades.Rows.Count = 0 Then
            lblGrade.Visible = True
        Else
            cmbGrade.ItemIndex = 0
            lblGrade.Visible = False
        End If


        'combo checked de produtores
        cmbCheck.Properties.Items.Clear()
        ' The ";" separator matches the string built in cadeia, so SetEditValue checks exactly the
        ' names listed there.
        cmbCheck.Properties.SeparatorChar = ";"

        Dim cadeia As String = ""

        Dim rw As DataRow
        Dim n_linha As Integer

        For n_linha = 0 To ds.Tables("produtores").Rows.Count - 1
            rw = ds.Tables("produtores").Rows(n_linha)
            cmbCheck.Properties.Items.Add(Trim(rw("nome")))

            ' A producer is prechecked when corretora is "1" or it is the proposal's producer;
            ' with A (corretora "1"), B (the proposal's producer) and C, cadeia becomes "A;B;".
            If rw("corretora") = "1" Or rw("codprod") = ds.Tables("proposta").Rows(0)("codprod") Then
                cadeia = cadeia + Trim(rw("nome")) + ";"
            End If

            rw = Nothing
        Next

        cmbCheck.SetEditValue(cadeia)
        cmbCheck.Focus()

        ' Columns 9 to 14 are the six producer percentage columns; they stay hidden until cmdOk
        ' reveals one per checked producer, matching the limit of six in consiste_campos.
        For n_linha = 9 To 14
            GridView1.Columns(n_linha).Visible = False
        Next

        txtQtd.Text = ""

        fraTopo.Enabled = True
        fraTopo.Visible = True
        fraDetalhe.Enabled = False

        chkGrade.Checked = False : cmbGrade.Enabled = False
        chkAutomatica.Checked = False
        fraIncluiExclui.Enabled = False
        txtObsfatura.Text = ""

        Return True
    End Function


    Function load_editarfatura()
        Dim wn_colunas As Integer

        criar_tabela("seg_parcelas", ds)
        criar_tabela("com_parcelas", ds)
        criar_tabela("com_rateio", ds)
        criar_tabela("faturas", ds)

        Dim cmd As New OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter

        cmd.Connection = cn
        ' Only producers that have apportionment rows on this invoice are read, in ordem order;
        ' that order fixes the column 9 + n each producer occupies below.
        cmd.CommandText = "select * from produtores where codprod in (select codprod from com_rateio where chavefatura=@pchavefatura) order by ordem"
        cmd.Parameters.Add("pchavefatura", OleDb.OleDbType.Integer)
        cmd.Parameters("pchavefatura").Value = wn_auxchavefatura
        abrir_cn()

        carrega_tabela_pint("seg_parcelas", "seg_parcelas", "nparcela", ds, "chavefatura", wn_auxchavefatura)
        carrega_tabela_pint("com_parcelas", "com_parcelas", "nparcela", ds, "chavefatura", wn_auxchavefatura)
        carrega_tabela_pint("com_rateio", "com_rateio", "seq", ds, "chavefatura", wn_auxchavefatura)
        carrega_tabela_pint("faturas", "faturas", "chavefatura", ds, "chavefatura", wn_auxchavefatura)

        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds.Tables("produtores"))

        'formas de pagamento
        ApoioformapagTableAdapter.Connection = cn
        ApoioformapagTableAdapter.Fill(DsetApoio.apoioformapag)
        DsetApoio.apoioformapag.Rows.Add()
        DsetApoio.apoioformapag.Rows(DsetApoio.apoioformapag.Rows.Count - 1)("codigo") = 0
        DsetApoio.apoioformapag.Rows(DsetApoio.apoioformapag.Rows.Count - 1)("descricao") = "INDEFINIDO"
        cn.Close()

        'popula a tabela auxiliar
        DsDevSeguros.fatura_detalhe.Rows.Clear()

        ' Column 9 is the first producer column; each producer's column is shown, moved to the end
        ' of the visible columns and captioned "% " plus the name.
        wn_colunas = 9
        wn_qtdprodutores = 0

        Dim n_linha As Integer

        For n_linha = 0 To ds.Tables("produtores").Rows.Count - 1
            GridView1.Columns(wn_colunas).Visible = True
            GridView1.Columns(wn_colunas).VisibleIndex = GridView1.VisibleColumns.Count
            GridView1.Columns(wn_colunas).Caption = "% " + Trim(ds.Tables("produtores").Rows(n_linha)("nome"))
            wn_colunas = wn_colunas + 1
            wn_qtdprodutores = wn_qtdprodutores + 1
        Next

        Dim wn_perc As Single
        Dim rw As DataRow
        Dim n_linhaaux, n_coluna, n_linhaaux2 As Integer
        Dim wobj_status As Object

        'laco de preenchimento 

        For n_linha = 0 To ds.Tables("seg_parcelas").Rows.Count - 1
            ' One grid row is added per insurer installment, and since the table was just cleared,
            ' Rows(n_linha) is that new row.
            rw = ds.Tables("seg_parcelas").Rows(n_linha)


            'copia seguradora
            DsDevSeguros.fatura_detalhe.Rows.Add()
            DsDevSeguros.fatura_detalhe.Rows(n_linha)("parcela") = rw("nparcela")
            DsDevSeguros.fatura_detalhe.Rows(n_linha)("titulo") = rw("ntitulo")
            DsDevSeguros.fatura_detalhe.Rows(n_linha)("dtvenc") = rw("vencimento")
            ' A status of 2 writes "CANCELADO" in dtpagto, and any non-zero status also keeps
            ' CHAVEPARCELA on the row.
            If rw("status") = 2 Then
                DsDevSeguros.fatura_detalhe.Rows(n_linha)("dtpagto") = "CANCELADO"
            End If
            DsDevSeguros.fatura_detalhe.Rows(n_linha)("vlparcela") = rw("valor")
            DsDevSeguros.fatura_detalhe.Rows(n_linha)("parcelacalculo") = rw("parcelacalculo")

            If rw("impostoretido") <> 0 Then
                DsDevSeguros.fatura_detalhe.Rows(n_linha)("imposto") = rw("impostoretido")
            End If

            If rw("status") <> 0 Then
                DsDevSeguros.fatura_detalhe.Rows(n_linha)("CHAVEPARCELA") = rw("CHAVEPARCELA")
            End If

            'copia comissao
            For n_linhaaux = 0 To ds.Tables("com_parcelas").Rows.Count - 1
                ' The commission installment with the same nparcela supplies dtcomissao; status 1
                ' writes its receipt date in short date form and status 2 writes "CANCELADO",
                ' replacing whatever the insurer installment set.
                If rw("nparcela") = ds.Tables("com_parcelas").Rows(n_linhaaux)("nparcela") Then
                    DsDevSeguros.fatura_detalhe.Rows(n_linha)("dtcomissao") = ds.Tables("com_parcelas").Rows(n_linhaaux)("data")

                    wobj_status = ds.Tables("com_parcelas").Rows(n_linhaaux)("status")
                    If wobj_status = 1 Then
                        DsDevSeguros.fatura_detalhe.Rows(n_linha)("dtpagto") = Format(ds.Tables("com_parcelas").Rows(n_linhaaux)("dtrecebimento"), "d")
                    ElseIf wobj_status = 2 Then
                        DsDevSeguros.fatura_detalhe.Rows(n_linha)("dtpagto") = "CANCELADO"
                    End If

                    If ds.Tables("com_parcelas").Rows(n_linhaaux)("status") <> 0 Then
                        DsDevSeguros.fatura_detalhe.Rows(n_linha)("chavecomissao") = ds.Tables("com_parcelas").Rows(n_linhaaux)("CHAVECOMISSAO")
                    End If

                    'copiacomissao_percentual
                    For n_linhaaux2 = 0 To ds.Tables("com_rateio").Rows.Count - 1
                        ' Apportionment rows sharing the commission row's seq give each producer's
                        ' porcentagemgrade, written to column 9 plus the producer's position in
                        ' produtores; the second producer lands in column 10.
                        If ds.Tables("com_parcelas").Rows(n_linhaaux)("seq") = ds.Tables("com_rateio").Rows(n_linhaaux2)("seq") Then

                            For n_coluna = 0 To ds.Tables("produtores").Rows.Count - 1
                                If ds.Tables("com_rateio").Rows(n_linhaaux2)("codprod") = ds.Tables("produtores").Rows(n_coluna)("codprod") Then
                                    DsDevSeguros.fatura_detalhe.Rows(n_linha)(9 + n_coluna) = ds.Tables("com_rateio").Rows(n_linhaaux2)("porcentagemgrade")
                                End If
                            Next
                        End If
                    Next
                End If

            Next

            rw = Nothing
        Next

        For n_linha = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
            wn_perc = soma_percentuais_produtores(n_linha)
            ' comissao is left empty when soma_percentuais_produtores returns 0.
            If wn_perc <> 0 Then
                DsDevSeguros.fatura_detalhe.Rows(n_linha)("comissao") = wn_perc
            End If
        Next

        'preenche as caixas dos options
        rw = ds.Tables("faturas").Rows(0)

        'preenche options e check
        If rw("automatica") = "S" Then
            chkAutomatica.Checked = True
        Else
            chkAutomatica.Checked = False
        End If

        If rw("optdatas") = 1 Then
            optMesmoDia.Checked = True
        Else
            opt30dias.Checked = True
        End If

        If IsDBNull(rw("obsfatura")) Then
            txtObsfatura.Text = ""
        Else
            txtObsfatura.Text = rw("obsfatura")
        End If

        rw = Nothing

        txtQtd.Text = ""

        ' In edit mode the rows already exist, so the top frame is hidden and the detail and
        ' include/exclude frames are enabled at once.
        fraTopo.Enabled = False
        fraTopo.Visible = False

        fraDetalhe.Enabled = True
        chkGrade.Checked = False : cmbGrade.Enabled = False
        fraIncluiExclui.Enabled = True

        Return True

    End Function

    ''' <summary>
    ''' Each checked item's index is used as a row index into produtores, which holds because
    ''' load_novafatura added the items in the table's order.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Dim n_prod As Integer
        Dim n_linha As Integer
        Dim n_qtd As Integer
        If Not consiste_campos() Then
            Exit Sub
        End If

        n_prod = 9
        wn_qtdprodutores = 0

        'laço de preenchimento cabecalho

        For n_linha = 0 To cmbCheck.Properties.Items.Count - 1
            If cmbCheck.Properties.Items(n_linha).CheckState = CheckState.Checked Then
                GridView1.Columns(n_prod).Visible = True
                GridView1.Columns(n_prod).Caption = "% " + Trim(ds.Tables("produtores").Rows(n_linha)("nome"))
                n_prod = n_prod + 1
                wn_qtdprodutores = wn_qtdprodutores + 1

                ' dbgAuxProd records the name and code of each checked producer in the same order
                ' as the revealed columns.
                dbgAuxProd.Rows.Add()
                dbgAuxProd("NOMEAUX", dbgAuxProd.Rows.Count - 1).Value = ds.Tables("produtores").Rows(n_linha)("nome")
                dbgAuxProd("CODAUX", dbgAuxProd.Rows.Count - 1).Value = ds.Tables("produtores").Rows(n_linha)("codprod")

            End If
        Next


        'laço de preenchimento datatable
        For n_linha = 1 To Val(txtQtd.Text)
            DsDevSeguros.fatura_detalhe.Rows.Add()
            DsDevSeguros.fatura_detalhe(n_linha - 1)("parcela") = n_linha
        Next

        'preenche lista com grade se chkgrade =true
        If chkGrade.Checked = True AndAlso cmbGrade.ItemIndex >= 0 Then
            Dim rw As DataRow
            abrir_cn()
            rw = DsetOutros.grades.Rows(cmbGrade.ItemIndex)
            carrega_tabela_pint("gradescomissao", "gradescomissao", "parcela", ds, "chavegrade", rw("chavegrade"))
            rw = Nothing
            cn.Close()

            For n_linha = 0 To ds.Tables("gradescomissao").Rows.Count - 1
                rw = ds.Tables("gradescomissao").Rows(n_linha)
                For n_qtd = 0 To DsDevSeguros.fatura_detalhe.Rows.Count - 1
                    If DsDevSeguros.fatura_detalhe.Rows(n_qtd)("parcela") = rw("parcela") Then
                        DsDevSeguros.fatura_detalhe.Rows(n_qtd)("comissao") = rw("comissao")
                        If wn_qtdprodutores = 1 Then
                            DsDevSeguros.fatura_detalhe.Rows(n_qtd)(9) = rw("comissao")
                        End If
                    End If
                Next
                rw = Nothing
            Next

        End If
    End Sub
    ''' <summary>
    ''' Requires between one and six checked producers and a non-zero installment count; blank text
    ''' gives Val 0 and fails. On success the top frame is locked and the detail frame enabled.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        Dim wn_qtdprodutoresmarcados As Integer
        Dim n_lista As Integer


        wn_qtdprodutoresmarcados = 0
        For n_lista = 0 To cmbCheck.Properties.Items.Count - 1
            If cmbCheck.Properties.Items(n_lista).CheckState = CheckState.Checked Then
                wn_qtdprodutoresmarcados = wn_qtdprodutoresmarcados + 1
            End If
        Next

        If wn_qtdprodutoresmarcados = 0 Then
            mensagem("Selecione pelo menos um produtor.")
            cmbCheck.Focus()
            Return False
        End If

        If wn_qtdprodutoresmarcados > 6 Then
            mensagem("Selecione no máximo 6 produtores.")
            cmbCheck.Focus()
            Return False
        End If

        If Val(txtQtd.Text) = 0 Then
            mensagem("Informe a quantidade de parcelas.")
            txtQtd.Focus()
            Return False
        End If

        fraTopo.Enabled = False
        fraDetalhe.Enabled = True

        Return True

    End Function


    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Cancel closes the form without asking, while cmdSair asks for confirmation first.
        Me.Dispose()
    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        If MsgBox("Pode sair sem salvar ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then Me.Dispose()
    End Sub

    Private Sub chkGrade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGrade.CheckedChanged
        ' The grade combo is usable only while the check is ticked; cmdOk also requires a selected
        ' grade index.
        cmbGrade.Enabled = chkGrade.Checked
    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click


        ' The grid must pass consiste_grade and the user must confirm before the save matching the
        ' current mode runs.
        If Not consiste_grade() Then Exit Sub

        If MsgBox("Pode salvar fatura ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then Exit Sub

        If wc_auxoperacao = "I" Then
            salvar_novo()
        Else
            salvar_existente()
        End If

    End Sub


End Class
