Partial Public Class frmPeriodoRecibo

    ''' <summary>
    ''' Resets the form so a period is required by default: the box starts unchecked, both dates
    ''' start empty, and the description starts with a default text.
    ''' </summary>
    Private Sub frmPeriodoRecibo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chkPeriodo.Checked = False
        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        txtDescricao.Text = "PAGAMENTO DE COMISSÕES"
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes the form without building a receipt.
        Me.Dispose()
    End Sub

    Private Sub chkPeriodo_CheckedChanged(sender As Object, e As EventArgs) Handles chkPeriodo.CheckedChanged
        ' The box means "do not use a period", so checking it disables both dates and skips their
        ' validation below.
        dteInicio.Enabled = Not chkPeriodo.Checked
        dteFinal.Enabled = Not chkPeriodo.Checked
    End Sub

    ''' <summary>
    ''' Builds a one-row receipt dataset from the payment and producer selected in
    ''' frmPagamentosProdutor, then opens the report preview. Each check that fails shows a message,
    ''' focuses the field and returns, so nothing is built until every check passes.
    ''' </summary>
    Private Sub cmdRecibo_Click(sender As Object, e As EventArgs) Handles cmdRecibo.Click
        If chkPeriodo.Checked = False Then
            If dteInicio.EditValue = Nothing Then
                mensagem("Informe a data inicial para o período.")
                dteInicio.Focus()
                Return
            End If
            If dteFinal.EditValue = Nothing Then
                mensagem("Informe a data final para o período.")
                dteFinal.Focus()
                Return
            End If
        End If

        ' The description is always required, even when no period is used.
        If txtDescricao.Text = "" Then
            mensagem("Informe a descrição para o lançamento.")
            txtDescricao.Focus()
            Return
        End If

        Dim DsRel As New dsRenovacoes
        Dim rel As rptReciboComissao
        Dim txt As String = ""
        Dim drsel As DataRow
        Dim wc_valor As String

        ' Reads the selected grid row of frmPagamentosProdutor, so that form must be open with a
        ' payment row selected.
        drsel = frmPagamentosProdutor.DsGrafico.pagamentos_produtor.Rows(wn_linhadev(frmPagamentosProdutor.GridView1))

        DsRel.recibocomissao.Rows.Add()
        ' The report dataset holds one receipt, always in row 0.
        DsRel.recibocomissao.Rows(0).Item("recibo") = "RECIBO Nº " & drsel("recibo")
        ' Negates the stored value before formatting, so the amount prints positive; for example,
        ' -1234.5 becomes "R$ 1.234,50" with Brazilian separators. Extenso receives the same
        ' negated value.
        wc_valor = "R$ " & Format(-1 * drsel("valor"), "###,###,##0.00")
        DsRel.recibocomissao.Rows(0).Item("valor") = wc_valor

        ' The producer row is picked by the combo's ItemIndex, so the combo order must match the
        ' row order of produtores. Type "F" gets the singular "Recebi", and any other type gets
        ' "Recebemos".
        If frmPagamentosProdutor.DsetCadastro.produtores.Rows(frmPagamentosProdutor.cmbProdutor.ItemIndex)("pessoa") = "F" Then
            txt = "Recebi "
        Else
            txt = "Recebemos "
        End If

        ' The payer name comes from row 0 of the parametros table, which that table must contain.
        txt = txt & "de " & frmPagamentosProdutor.ds.Tables("parametros").Rows(0)("nome") & " o valor de " & wc_valor
        txt = txt & " (" & Extenso(-1 * drsel("valor")) & ")"
        txt = txt & " referente a " & Trim(txtDescricao.Text)
        ' When a period is used, the sentence ends with both dates, for example "do período de
        ' 01/03/2024 a 31/03/2024."
        If chkPeriodo.Checked = False Then
            txt = txt & " do período de " & formatdate(dteInicio.DateTime) & " a " & formatdate(dteFinal.DateTime) & "."
        Else
            txt = txt & "."
        End If

        DsRel.recibocomissao.Rows(0).Item("texto") = txt
        ' Takes the first two characters of formatdate's output as the day number.
        txt = Trim(frmPagamentosProdutor.ds.Tables("parametros").Rows(0)("cidade")) & "," & _
        " " & Mid(formatdate(Today), 1, 2) & _
        " de " & mes_extenso(Today.Month) & _
        " de " & Today.Year & _
        "."

        DsRel.recibocomissao.Rows(0).Item("data") = txt

        ' Falls back to the short name when nomecompleto is empty.
        If frmPagamentosProdutor.DsetCadastro.produtores.Rows(frmPagamentosProdutor.cmbProdutor.ItemIndex)("nomecompleto").ToString = "" Then
            DsRel.recibocomissao.Rows(0).Item("produtor") = frmPagamentosProdutor.DsetCadastro.produtores.Rows(frmPagamentosProdutor.cmbProdutor.ItemIndex)("nome")
        Else
            DsRel.recibocomissao.Rows(0).Item("produtor") = frmPagamentosProdutor.DsetCadastro.produtores.Rows(frmPagamentosProdutor.cmbProdutor.ItemIndex)("nomecompleto")
        End If


        ' For type "F" the CPF is stored, and otherwise the CNPJ is stored. Both go into the same
        ' "cpf" column.
        If frmPagamentosProdutor.DsetCadastro.produtores.Rows(frmPagamentosProdutor.cmbProdutor.ItemIndex)("pessoa").ToString = "F" Then
            DsRel.recibocomissao.Rows(0).Item("cpf") = frmPagamentosProdutor.DsetCadastro.produtores.Rows(frmPagamentosProdutor.cmbProdutor.ItemIndex)("CPF").ToString
        Else
            DsRel.recibocomissao.Rows(0).Item("cpf") = frmPagamentosProdutor.DsetCadastro.produtores.Rows(frmPagamentosProdutor.cmbProdutor.ItemIndex)("CNPJ").ToString
        End If
        drsel = Nothing

        rel = New rptReciboComissao
        rel.DataSource = DsRel
        ' The header line joins today's date and the current time, then ends with the "Página:"
        ' label.
        rel.lblDataHora.Text = formatdate(Today) & " " & "-" & " " & hora_atual() & " " & "-" & " " & "Página:"
        rel.lblCorretora.Text = frmPagamentosProdutor.ds.Tables("parametros").Rows(0)("nome")
        ' Only the preview opens here, and this form stays open afterwards.
        rel.ShowPreview()

    End Sub

    Private Sub pctHelp_Click(sender As Object, e As EventArgs) Handles pctHelp.Click
        ' The help form reads wc_formhelp, so it has to be set before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
