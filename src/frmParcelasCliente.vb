''' <summary>
''' Lists clients' insurance instalments due in a date range, optionally only the unpaid ones, with
''' their total, and records or reverses payment dates. carrega_parcelas fills ds "parcelas" with
''' raw rows and builds formatted rows in DsRenovacoes.parcelascliente in the same order, so the
''' index from wn_linhadev(GridView1) reads the matching key in ds. Baixar gets a date from
''' frmPegaDataParcela through shared globals and Estornar clears it. Both go through
''' grava_pagamento, which reloads the list.
''' </summary>
Public Class frmParcelasCliente
    ''' <summary>
    ''' Holds the untyped "parametros" and "parcelas" tables. Rows of "parcelas" line up with the
    ''' grid's rows.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmParcelasCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("parametros", ds)
        criar_tabela("parcelas", ds)
        Try
            abrir_cn()
            carrega_tabela("parametros", "parametros", "nome", ds)
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        ' The form starts with only unpaid instalments selected.
        chkAberto.Checked = True
        lblTotal.Text = ""
        DsRenovacoes.parcelascliente.Rows.Clear()
    End Sub

    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        If dteInicio.EditValue Is Nothing Then
            mensagem("Data de início do período inválida.")
            dteInicio.Focus()
            Exit Sub
        End If
        If dteFinal.EditValue Is Nothing Then
            mensagem("Data final do período inválida.")
            dteFinal.Focus()
            Exit Sub
        End If
        ' Both dates are required here, unlike the producer payments filter.
        carrega_parcelas()
    End Sub

    Function carrega_parcelas()
        ' Clients' insurance instalments due in the period; ds "parcelas" keeps the keys in grid row order.
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        ' Inner joins list only instalments whose proposal, folder, client and branch rows exist.
        ' Left joins keep instalments without a payment form or producer, with those columns Null.
        cm.CommandText = "select seg_parcelas.chaveparcela, seg_parcelas.vencimento, seg_parcelas.valor, seg_parcelas.nparcela, seg_parcelas.dtpagamento, apoioformapag.descricao as forma, " & _
            "clientes.nome, ramos.nomeramo, ramos.tiporamo, seg_proposta.chaveproposta, produtores.nome as produtor " & _
            "from (((((seg_parcelas inner join seg_proposta on seg_parcelas.chaveproposta=seg_proposta.chaveproposta) " & _
            "inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta) inner join clientes on seg_pasta.codcli=clientes.codcli) " & _
            "inner join ramos on seg_pasta.codramo=ramos.codramo) left join apoioformapag on seg_parcelas.formapag=apoioformapag.codigo) " & _
            "left join produtores on seg_proposta.codprod=produtores.codprod " & _
            "where seg_parcelas.vencimento>=@pinicio and seg_parcelas.vencimento<=@pfinal" & IIf(chkAberto.Checked, " and seg_parcelas.dtpagamento is null", "") & _
            " order by seg_parcelas.vencimento, clientes.nome"
        cm.Parameters.Add("pinicio", OleDb.OleDbType.Date).Value = dteInicio.DateTime.Date
        ' The end date is stretched to its last second, so 31/03 becomes 31/03 23:59:59.
        cm.Parameters.Add("pfinal", OleDb.OleDbType.Date).Value = dteFinal.DateTime.Date.AddDays(1).AddSeconds(-1)
        Dim wn_total As Double = 0
        Try
            abrir_cn()
            ds.Tables("parcelas").Rows.Clear()
            Dim adp As New OleDb.OleDbDataAdapter(cm)
            adp.Fill(ds.Tables("parcelas"))
            DsRenovacoes.parcelascliente.Rows.Clear()
            For Each wDrow As DataRow In ds.Tables("parcelas").Rows
                With DsRenovacoes.parcelascliente.Rows.Add()
                    .Item("vencimento") = formatdate(wDrow("vencimento"))
                    .Item("valor") = Format(wDrow("valor"), "###,###,##0.00")
                    .Item("parcela") = wDrow("nparcela").ToString
                    ' A Null dtpagamento shows as "ABERTO".
                    .Item("pagamento") = If(IsDBNull(wDrow("dtpagamento")), "ABERTO", formatdate(wDrow("dtpagamento")))
                    ' ToString turns a Null forma or produtor into "".
                    .Item("forma") = wDrow("forma").ToString
                    .Item("segurado") = wDrow("nome")
                    .Item("ramo") = wDrow("nomeramo")
                    .Item("descricao") = Trim(gerar_nome_pastaproposta(wDrow("tiporamo"), wDrow("chaveproposta"), False, False))
                    .Item("produtor") = wDrow("produtor").ToString
                End With
                ' The total sums the raw valor, not the formatted text.
                wn_total += wDrow("valor")
            Next
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Format uses the current culture's separators: a total of 1234.5 shows two decimals with
        ' grouping, such as "1.234,50" under pt-BR.
        lblTotal.Text = "Total: R$ " & Format(wn_total, "###,###,##0.00")
        Return True
    End Function

    Private Sub cmdBaixar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_lblparcela = "Data do Pagamento"
        wc_titparcela = "Pagamento da Parcela"
        ' The date dialog's label, title and default date are passed through globals, with today
        ' as the suggested date.
        wd_dataparcelapadrao = Today
        wl_confirma = False
        frmPegaDataParcela.ShowDialog()
        ' wd_dataparcela is read only when the dialog confirmed.
        If wl_confirma Then grava_pagamento(wd_dataparcela)
    End Sub

    Private Sub cmdEstornar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEstornar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' An instalment with no payment date has nothing to reverse.
        If IsDBNull(ds.Tables("parcelas").Rows(wn_linhadev(GridView1))("dtpagamento")) Then Exit Sub
        If MsgBox("Confirma estorno do pagamento desta parcela ?", MsgBoxStyle.YesNo, "Estornar") = MsgBoxResult.No Then Exit Sub
        grava_pagamento(Nothing)
    End Sub

    Function grava_pagamento(ByVal wd_pagamento As Object)
        Dim cm As New OleDb.OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update seg_parcelas set dtpagamento=@pdtpagamento where chaveparcela=@pchaveparcela"
        ' Nothing becomes DBNull, so a reversal clears the column.
        cm.Parameters.Add("pdtpagamento", OleDb.OleDbType.Date).Value = IIf(wd_pagamento Is Nothing, DBNull.Value, wd_pagamento)
        ' The key is read from the focused row in ds before the reload rebuilds both tables.
        cm.Parameters.Add("pchaveparcela", OleDb.OleDbType.Integer).Value = ds.Tables("parcelas").Rows(wn_linhadev(GridView1))("chaveparcela")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' With chkAberto checked, an instalment just paid drops out of the list on this
            ' reload.
            carrega_parcelas()
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        link.Component = GridControl1
        ' The title joins the period, the total label and the first parametros nome.
        wc_auxtitulogrid = "Controle de Parcelas" & periodo_relatorio(dteInicio, dteFinal) & " - " & lblTotal.Text & vbNewLine & ds.Tables("parametros").Rows(0)("nome")
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        link.Margins.Left = 40
        link.Margins.Right = 40
        ' wl_landscape is kept equal to link.Landscape.
        wl_landscape = True
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
