' Drives the filter panel and the printout of a client report form. Each filter checkbox enables
' its matching input. The extra-field filter shows either an answer list or a date range,
' depending on the selected field's "tipo". Printing copies every row of ds's "filtro" table into
' a new dsRenovacoes clients table. It builds each row's second line from
' DsDevClientes.clientes_relatorio at the same index, then binds the result to rptlistaclientes
' for preview. Both extra-field handlers do nothing while wl_primeira is True.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Grid


Partial Public Class frmRelatorioClientes
    Inherits System.Windows.Forms.Form

    Private Sub chkRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRamo.CheckedChanged
        cmbRamo.Enabled = chkRamo.Checked
        ' The exclusion checkbox chkRamoNao is only usable while the ramo filter itself is on.
        chkRamoNao.Enabled = chkRamo.Checked
    End Sub

    Private Sub chkSeguradora_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeguradora.CheckedChanged
        cmbSeguradora.Enabled = chkSeguradora.Checked
    End Sub

    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub

    Private Sub chkStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatus.CheckedChanged
        cmbStatus.Enabled = chkStatus.Checked
    End Sub

    Private Sub chkExtra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExtra.CheckedChanged
        ' While wl_primeira is True the extra-field controls are left exactly as they are, so the
        ' reset below runs only once the flag is cleared.
        If wl_primeira = True Then
            Exit Sub
        End If

        ' Every toggle first clears both frames, the label and both date bounds, so switching the
        ' filter off or on never keeps a stale answer or period.
        cmbExtra.Enabled = chkExtra.Checked
        fraExtraCombo.Visible = False
        fraExtraData.Visible = False
        lblExtra.Text = ""
        chkInicioExtra.Checked = False
        chkFinalExtra.Checked = False
        dteInicioExtra.EditValue = Nothing
        dteFinalExtra.EditValue = Nothing
        dteInicioExtra.Enabled = False
        dteFinalExtra.Enabled = False
        ' ItemIndex is -1 with no selection, and an index equal to the row count would overflow
        ' Rows(); e.g. with 3 fields only indexes 0 to 2 reach the type check.
        If chkExtra.Checked = True AndAlso cmbExtra.ItemIndex >= 0 AndAlso cmbExtra.ItemIndex < DsetCliente.apoiocamposcliente.Rows.Count Then
            ' Type "T" filters by one of the field's stored answers; any other type is treated as
            ' a date field and gets the period frame.
            If DsetCliente.apoiocamposcliente.Rows(cmbExtra.ItemIndex)("tipo") = "T" Then
                If Not DsetCliente.apoiocamposcliente.Rows.Count = 0 Then
                    lblExtra.Text = "IGUAL A"
                    Campos_respostaTableAdapter.Connection = VariaveisPublicas.cn
                    ' Loads the answers for the chosen field, keyed by its "codigo" converted to
                    ' Integer, into campos_resposta, which feeds cmbExtraResposta.
                    Campos_respostaTableAdapter.Fill(Me.DsetCliente.campos_resposta, CType(DsetCliente.apoiocamposcliente.Rows(cmbExtra.ItemIndex)("codigo"), Integer))
                    If Not DsetCliente.campos_resposta.Rows.Count = 0 Then
                        ' Preselects the first answer by position; the cmbExtra handler below does
                        ' the same through the first row's "descricao" value.
                        cmbExtraResposta.ItemIndex = 0
                    End If
                    fraExtraCombo.Visible = True
                    fraExtraData.Visible = False
                End If
            Else
                lblExtra.Text = "PERÍODO"
                fraExtraCombo.Visible = False
                fraExtraData.Visible = True
            End If
        End If
    End Sub

    Private Sub chkInicioExtra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicioExtra.CheckedChanged
        dteInicioExtra.Enabled = chkInicioExtra.Checked
    End Sub

    Private Sub chkFinalExtra_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinalExtra.CheckedChanged
        dteFinalExtra.Enabled = chkFinalExtra.Checked
    End Sub

    Private Sub chkAniversario_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAniversario.CheckedChanged
        If chkAniversario.Checked = True Then
            cmbMes.Enabled = True
            fraOrdem.Enabled = False
            fraPessoa.Enabled = False
            optFisica.Checked = True
        Else
            fraOrdem.Enabled = True
            fraPessoa.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Repeats chkExtra's reset and type switch whenever a different field is picked, but it does
    ''' not test chkExtra.Checked before showing a frame.
    ''' </summary>
    Private Sub cmbExtra_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExtra.EditValueChanged
        If wl_primeira = True Then
            Exit Sub
        End If

        cmbExtra.Enabled = chkExtra.Checked
        fraExtraCombo.Visible = False
        fraExtraData.Visible = False
        lblExtra.Text = ""
        chkInicioExtra.Checked = False
        chkFinalExtra.Checked = False
        dteInicioExtra.EditValue = Nothing
        dteFinalExtra.EditValue = Nothing
        dteInicioExtra.Enabled = False
        dteFinalExtra.Enabled = False
        ' With no valid selection the handler stops here, leaving both frames hidden and the label
        ' empty.
        If cmbExtra.ItemIndex < 0 OrElse cmbExtra.ItemIndex >= DsetCliente.apoiocamposcliente.Rows.Count Then
            Exit Sub
        End If
        If DsetCliente.apoiocamposcliente.Rows(cmbExtra.ItemIndex)("tipo") = "T" Then
            If Not DsetCliente.apoiocamposcliente.Rows.Count = 0 Then
                lblExtra.Text = "IGUAL A"
                Campos_respostaTableAdapter.Connection = VariaveisPublicas.cn
                Campos_respostaTableAdapter.Fill(Me.DsetCliente.campos_resposta, CType(DsetCliente.apoiocamposcliente.Rows(cmbExtra.ItemIndex)("codigo"), Integer))
                If Not DsetCliente.campos_resposta.Rows.Count = 0 Then
                    cmbExtraResposta.EditValue = DsetCliente.campos_resposta.Rows(0)("descricao")
                End If
                fraExtraCombo.Visible = True
                fraExtraData.Visible = False
            End If
        Else
            lblExtra.Text = "PERÍODO"
            fraExtraCombo.Visible = False
            fraExtraData.Visible = True
        End If

    End Sub

    Private Sub chkProfissao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfissao.CheckedChanged
        cmbProfissao.Enabled = chkProfissao.Checked
    End Sub


    Private Sub chkRamoAtividade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRamoAtividade.CheckedChanged
        cmbRamoAtividade.Enabled = chkRamoAtividade.Checked
    End Sub

    Private Sub cmdVoltar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar1.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Turns DBNull into an empty string so report columns and comparisons such as the "F" and "M"
    ''' checks never see DBNull; other values go through VB's implicit String conversion.
    ''' </summary>
    Public Function elimina_nulo(ByVal wc_var As Object) As String

        elimina_nulo = ""
        If Not IsDBNull(wc_var) Then
            elimina_nulo = wc_var
        End If

    End Function

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        Dim rptLista As rptlistaclientes
        Dim wc_end As String

        ' Printing needs a non-empty grid with a focused row, although the loop below prints every
        ' filtered row, not only the focused one.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim dsrel As New dsRenovacoes
        Dim i As Integer = 0

        ' dsrel.clientes starts empty and gains one row per pass, so Rows(i) is always the row
        ' just added for source row i.
        For i = i To ds.Tables("filtro").Rows.Count - 1

            With ds.Tables("filtro").Rows(i)
                dsrel.clientes.Rows.Add()
                dsrel.clientes.Rows(i).Item("codcli") = elimina_nulo(.Item("codigocliente"))
                dsrel.clientes.Rows(i).Item("nome") = elimina_nulo(.Item("nome"))
                dsrel.clientes.Rows(i).Item("status") = elimina_nulo(.Item("descrstatus"))

                ' Only "F" rows get CPF, birth date, document, marital status and sex; every other
                ' value puts the CNPJ into the same "cpf" column.
                If elimina_nulo(.Item("pessoa")) = "F" Then
                    dsrel.clientes.Rows(i).Item("cpf") = elimina_nulo(.Item("cpf"))
                    If Not IsDBNull(.Item("nascimento")) AndAlso IsDate(.Item("nascimento")) Then
                        dsrel.clientes.Rows(i).Item("nascimento") = Rotinas.formatdate(.Item("nascimento"))
                    End If
                    ' The document text is written only when numdoc is not blank; e.g. descrdoc
                    ' "RG " and numdoc "123" give "RG 123".
                    If Not IsDBNull(.Item("numdoc")) AndAlso Not Trim(.Item("numdoc")) = "" Then
                        dsrel.clientes.Rows(i).Item("documento") = Trim(elimina_nulo(.Item("descrdoc"))) & " " & elimina_nulo(.Item("numdoc"))
                    End If
                    dsrel.clientes.Rows(i).Item("orgao") = elimina_nulo(.Item("orgaodoc"))
                    If Not IsDBNull(.Item("datadoc")) AndAlso IsDate(.Item("datadoc")) Then
                        dsrel.clientes.Rows(i).Item("emissao") = Rotinas.formatdate(.Item("datadoc"))
                    End If
                    dsrel.clientes.Rows(i).Item("ecivil") = elimina_nulo(.Item("descrecivil"))
                    ' Any value other than "M", including an empty one, prints as FEMININO.
                    If elimina_nulo(.Item("sexo")) = "M" Then
                        dsrel.clientes.Rows(i).Item("sexo") = "MASCULINO"
                    Else
                        dsrel.clientes.Rows(i).Item("sexo") = "FEMININO"
                    End If
                Else
                    dsrel.clientes.Rows(i).Item("cpf") = elimina_nulo(.Item("cnpj"))
                End If
                dsrel.clientes.Rows(i).Item("produtor") = elimina_nulo(.Item("nomeprodutor"))

            End With

            wc_end = ""
            If chkEndereco.Checked = True Then
                ' Reads clientes_relatorio at the same index i, so that table must have at least
                ' as many rows as "filtro", in the same order.
                wc_end = wc_end & Trim(elimina_nulo(DsDevClientes.clientes_relatorio.Rows(i).Item("endereco"))) & "    "
            End If
            If chkFone.Checked = True Then
                wc_end = wc_end & Trim(elimina_nulo(DsDevClientes.clientes_relatorio.Rows(i).Item("fone"))) & "    "
            End If
            If chkEmail.Checked = True Then
                wc_end = wc_end & Trim(elimina_nulo(DsDevClientes.clientes_relatorio.Rows(i).Item("email"))) & "    "
            End If
            ' The chosen parts are joined by four spaces, and the final Trim drops the trailing
            ' one; e.g. address "Rua A" plus email "x@y" gives "Rua A    x@y".
            dsrel.clientes.Rows(i).Item("linha2") = Trim(wc_end)

        Next i

        rptLista = New rptlistaclientes
        Try
            ' If the logo file cannot be loaded, the exception is swallowed and the report is
            ' previewed without an image.
            rptLista.pctLogo.Image = New Bitmap(Rotinas.logo_relatorio)
        Catch ex As Exception
        End Try
        rptLista.DataSource = dsrel

        rptLista.lblDataHora.Text = Rotinas.formatdate(Today) & " - " & Rotinas.hora_atual & " - Página:"
        ' The broker name comes from the first row of "parametros", which must contain at least
        ' one row.
        rptLista.lblCorretora.Text = elimina_nulo(ds.Tables("parametros").Rows(0).Item("nome"))

        rptLista.ShowPreview()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is given this form's trimmed Name through wc_formhelp before it is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    Private Sub cmdFiltros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltros.Click
        ' Moving the splitter to 228 reopens the filter panel, and the button hides itself until
        ' something shows it again.
        SplitContainerControl1.SplitterPosition = 228
        cmdFiltros.Visible = False
    End Sub

End Class
