' Keeps the per-installment payer-type combos and CPF/CNPJ fields in step, blocks minus-sign input
' on the monetary editors, and fills the installment fields from an imported proposal. A change of
' payer type on one installment cascades down the later combos: each handler clears its document
' field and swaps its input mask. Edits to the first two document fields are copied forward into
' the later ones through muda_CPFCNPJ. The import button shows frmImportacaoProposta modally and
' exchanges settings and results with it through the shared stImporta structure. It then reads
' dsImportaMemoria to fill installments, premium values and discount, and reruns the installment
' layout and commission routines. Assigning values from code fires these same handlers, so the
' order of assignments in the import matters.
Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Setting cmbPessoa03's index raises its own SelectedIndexChanged whenever the index actually
    ''' changes, so a choice here ripples down the later combos to cmbPessoa12, and each step clears
    ''' its document field and resets its mask; the ripple stops early at a combo that already holds
    ''' the same index.
    ''' </summary>
    Private Sub cmbPessoa02_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa02.SelectedIndexChanged
        Me.cmbPessoa03.SelectedIndex = Me.cmbPessoa02.SelectedIndex
        ' The field is cleared before the mask is swapped, so digits typed under one mask are not
        ' reread under the other; the clearing also raises txtCPFCNPJ02's EditValueChanged, which
        ' blanks fields 03 to 12 through muda_CPFCNPJ.
        Me.txtCPFCNPJ02.Text = ""
        ' Index 0 picks the 11-digit CPF mask, and any other index, including -1 for no selection,
        ' picks the 14-digit CNPJ mask; IIf evaluates both strings and returns Object, which is
        ' converted implicitly to the mask string.
        Me.txtCPFCNPJ02.Properties.Mask.EditMask = IIf(Me.cmbPessoa02.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")

    End Sub

    ''' <summary>
    ''' Same pattern one step down: it clears field 03, picks its mask and hands the index on to
    ''' cmbPessoa04.
    ''' </summary>
    Private Sub cmbPessoa03_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa03.SelectedIndexChanged
        ' From here on, each handler copies its own index to the next combo.
        Me.cmbPessoa04.SelectedIndex = Me.cmbPessoa03.SelectedIndex
        Me.txtCPFCNPJ03.Text = ""
        Me.txtCPFCNPJ03.Properties.Mask.EditMask = IIf(Me.cmbPessoa03.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")

    End Sub

    Private Sub cmbPessoa04_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa04.SelectedIndexChanged
        Me.cmbPessoa05.SelectedIndex = Me.cmbPessoa04.SelectedIndex
        Me.txtCPFCNPJ04.Text = ""
        Me.txtCPFCNPJ04.Properties.Mask.EditMask = IIf(Me.cmbPessoa04.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    Private Sub cmbPessoa05_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa05.SelectedIndexChanged
        Me.cmbPessoa06.SelectedIndex = Me.cmbPessoa05.SelectedIndex
        Me.txtCPFCNPJ05.Text = ""
        Me.txtCPFCNPJ05.Properties.Mask.EditMask = IIf(Me.cmbPessoa05.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    Private Sub cmbPessoa06_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa06.SelectedIndexChanged
        Me.cmbPessoa07.SelectedIndex = Me.cmbPessoa06.SelectedIndex
        Me.txtCPFCNPJ06.Text = ""
        Me.txtCPFCNPJ06.Properties.Mask.EditMask = IIf(Me.cmbPessoa06.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    Private Sub cmbPessoa07_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa07.SelectedIndexChanged
        Me.cmbPessoa08.SelectedIndex = Me.cmbPessoa07.SelectedIndex
        Me.txtCPFCNPJ07.Text = ""
        Me.txtCPFCNPJ07.Properties.Mask.EditMask = IIf(Me.cmbPessoa07.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    Private Sub cmbPessoa08_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa08.SelectedIndexChanged
        Me.cmbPessoa09.SelectedIndex = Me.cmbPessoa08.SelectedIndex
        Me.txtCPFCNPJ08.Text = ""
        Me.txtCPFCNPJ08.Properties.Mask.EditMask = IIf(Me.cmbPessoa08.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    Private Sub cmbPessoa09_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa09.SelectedIndexChanged
        Me.cmbPessoa10.SelectedIndex = Me.cmbPessoa09.SelectedIndex
        Me.txtCPFCNPJ09.Text = ""
        Me.txtCPFCNPJ09.Properties.Mask.EditMask = IIf(Me.cmbPessoa09.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    Private Sub cmbPessoa10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa10.SelectedIndexChanged
        Me.cmbPessoa11.SelectedIndex = Me.cmbPessoa10.SelectedIndex
        Me.txtCPFCNPJ10.Text = ""
        Me.txtCPFCNPJ10.Properties.Mask.EditMask = IIf(Me.cmbPessoa10.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    ''' <summary>
    ''' Handing the index to cmbPessoa12 is the last link, since that handler passes it no further.
    ''' </summary>
    Private Sub cmbPessoa11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa11.SelectedIndexChanged
        Me.cmbPessoa12.SelectedIndex = Me.cmbPessoa11.SelectedIndex
        Me.txtCPFCNPJ11.Text = ""
        Me.txtCPFCNPJ11.Properties.Mask.EditMask = IIf(Me.cmbPessoa11.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    ''' <summary>
    ''' The end of the chain: it only clears its own field and resets its mask.
    ''' </summary>
    Private Sub cmbPessoa12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa12.SelectedIndexChanged
        Me.txtCPFCNPJ12.Text = ""
        Me.txtCPFCNPJ12.Properties.Mask.EditMask = IIf(Me.cmbPessoa12.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

    ''' <summary>
    ''' Any change to the first document field, typed or assigned in code, is pushed into fields 02
    ''' to 12.
    ''' </summary>
    Private Sub txtCPFCNPJ01_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPFCNPJ01.EditValueChanged
        muda_CPFCNPJ(txtCPFCNPJ01)
    End Sub

    ''' <summary>
    ''' Edits in field 02 reach fields 03 to 12 only; field 01 is never written back, so it can
    ''' differ from the rest.
    ''' </summary>
    Private Sub txtCPFCNPJ02_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPFCNPJ02.EditValueChanged
        muda_CPFCNPJ(txtCPFCNPJ02)
    End Sub

    ''' <summary>
    ''' Copies the given field's text into fields 02 to 12 and returns True as an Object, since no
    ''' return type is declared; both callers ignore the result. Example: when the user types in
    ''' field 01, the write to field 02 raises txtCPFCNPJ02's handler, which reenters this method
    ''' and fills 03 to 12 before the outer call resumes, and the outer writes that follow find the
    ''' values already in place. When the source is field 02, its first assignment writes the same
    ''' text back.
    ''' </summary>
    Public Function muda_CPFCNPJ(ByVal txtCPFCNPJDev As DevExpress.XtraEditors.TextEdit)
        ' --------------------------------------------------------------------------------------------
        ' Objetivo de Criação................: Receber o valor de um campo para todos pois a maioria das parcelas são
        ' Objetivo deste Mét/odo.............: Alterar os campos 
        ' Data Criação.......................: 09/01/2010
        ' Hora Criação.......................: 02:34
        ' CBLC...............................: 23601.7.2
        ' --------------------------------------------------------------------------------------------

        Me.txtCPFCNPJ02.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ03.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ04.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ05.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ06.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ07.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ08.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ09.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ10.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ11.Text = txtCPFCNPJDev.Text
        Me.txtCPFCNPJ12.Text = txtCPFCNPJDev.Text

        Return True

    End Function

    ''' <summary>
    ''' RowUpdated fires once a grid row's edits are posted to its data source, so
    ''' atualiza_valor_rateio reruns after each committed row change rather than on each keystroke.
    ''' </summary>
    Private Sub GridView2_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView2.RowUpdated
        atualiza_valor_rateio()
    End Sub

    ''' <summary>
    ''' Setting Handled discards the keystroke before the editor processes it, so a minus sign
    ''' cannot be typed here; this filters keyboard input only, and values assigned from code pass
    ''' through unchanged.
    ''' </summary>
    Private Sub calPremioLiquido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calPremioLiquido.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same minus-sign filter as calPremioLiquido; the calculator editors that follow repeat it.
    ''' </summary>
    Private Sub calDescontoCorretor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calDescontoCorretor.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calComissaoTrabalhada_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calComissaoTrabalhada.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calImposto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calImposto.KeyPress

        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calCA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calCA.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calAdicional_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calAdicional.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Besides the minus-sign filter, Enter moves focus to cmdCalcularComissao, which makes the
    ''' commission button the next control to act on; the Enter key itself is not marked handled.
    ''' </summary>
    Private Sub calIOF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calIOF.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

        ' Keys.Enter converts to character 13, the carriage return that KeyPress reports for the
        ' Enter key.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            cmdCalcularComissao.Focus()
        End If


    End Sub

    ''' <summary>
    ''' A handler on a repository item applies to every in-place grid editor built from that item,
    ''' so this blocks minus signs in each grid cell that uses RepositoryItemCalcEdit1.
    ''' </summary>
    Private Sub RepositoryItemCalcEdit1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RepositoryItemCalcEdit1.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If
    End Sub

    Private Sub RepositoryItemCalcEdit2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RepositoryItemCalcEdit2.KeyPress

        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub RepositoryItemCalcEdit3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RepositoryItemCalcEdit3.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Installment value editors 01 to 12 each carry this same handler; values the import writes
    ''' into them do not pass through it.
    ''' </summary>
    Private Sub calValor01_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor01.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor02_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor02.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor03_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor03.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor04_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor04.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor05_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor05.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor06_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor06.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor07_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor07.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor08_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor08.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor09_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor09.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor10.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    Private Sub calValor11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor11.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If
    End Sub

    Private Sub calValor12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles calValor12.KeyPress


        If e.KeyChar = Convert.ToChar("-") Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Click comes from the user clicking the control, so the flag is raised only when page 1 is
    ''' selected at that moment; selecting the page from code, as the import does, does not raise
    ''' it.
    ''' </summary>
    Private Sub XtraTabControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XtraTabControl2.Click

        If Me.XtraTabControl2.SelectedTabPageIndex = 1 Then
            ' Nothing in these handlers sets it back to False.
            wl_acertaiof = True
        End If

    End Sub


    ''' <summary>
    ''' Configures stImporta and shows the import dialog. Only when the dialog confirms does it
    ''' check the payment-method mapping, copy installments and premium values into the form and the
    ''' proposal row, and then recompute the layout and commission.
    ''' </summary>
    Private Sub cmdImportarProposta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportarProposta.Click
        '--------------------------------------------------------------------------------------------------
        'Objetivo de Criação........: Abrir a Tela de Importação de Propostas
        'Objetivo deste Métido......: Resgatar os dados da importação e importar ao sistema
        'Data Criação...............: 09/04/2011
        'Hora Criação...............: 15:43
        'CBLC.......................: 1132373.12.33755
        '--------------------------------------------------------------------------------------------------

        stImporta.local = "F" 'Aqui é financeiro
        ' Row 0 of the proposal table must exist, because this line sits outside the Try.
        stImporta.codsegdestino = DsetPropostas.proposta.Rows(0).Item("codseg")
        ' ShowDialog blocks until the import form closes, so stImporta.confirma and
        ' dsImportaMemoria are read only after the user finishes there.
        frmImportacaoProposta.ShowDialog()

        If stImporta.confirma Then
            Try
                Dim formasOk As Boolean = True

                ' Every payment-method row must carry an id_importacao, because the installment
                ' loop maps imported method codes through that column; one null aborts the whole
                ' import, while an empty table passes the check.
                For i As Integer = 0 To DsetApoio.apoioformapag.Rows.Count - 1
                    With DsetApoio.apoioformapag.Rows(i)
                        'verificar se os dados estão coerentes
                        'Código de Importação
                        If IsDBNull(.Item("id_importacao")) Then
                            formasOk = False
                            ' The first null is enough to fail, so later rows are not inspected.
                            Exit For
                        End If
                    End With
                Next

                If Not formasOk Then
                    mensagem("As formas de pagamento não estão corretamente configuradas para importação." & vbCrLf & "Na tela inicial do RensaRa, acesse a guia CADASTROS AUXILIARES / CONFIGURAR IMPORTAÇÃO e entre na opção RELACIONAR FORMAS DE PAGAMENTO." & vbCrLf & "Coloque o Código de Importação da seguinte forma: " & vbCrLf & "DÉBITO = 1, CHEQUE = 2, CARNÊ = 3,DINHEIRO = 4, CARTÃO DE CRÉDITO = 5, OUTROS = 6.")
                    ' Leaving here leaves the form untouched, since nothing has been copied yet.
                    Exit Sub
                End If



                'Cabeçalho do Contas Á Receber
                With dsImportaMemoria.cab_parcelas.Rows(0)
                    ' Header row 0 drives the rest: qtdparcelas sets how many installment slots
                    ' the later loop fills, and tipomovimento selects the discount rule and
                    ' whether commission is recalculated.
                    Me.cmbTipoMovimento.EditValue = .Item("tipomovimento")
                    cmbParcelasCliente.Value = .Item("qtdparcelas")
                End With

                'Colocar os vencimentos zerados com a data já colocada acima
                For i As Integer = 0 To dsImportaMemoria.parcelas.Rows.Count - 1
                    ' A row with a null due date takes the date already shown in the matching
                    ' dteVencimento field, so row 0 takes field 01 and so on; rows past index 11
                    ' have no case and keep their null.
                    With dsImportaMemoria.parcelas.Rows(i)
                        If IsDBNull(.Item("vencimento")) Then
                            Select Case i
                                Case 0
                                    .Item("vencimento") = dteVencimento01.DateTime
                                Case 1
                                    .Item("vencimento") = dteVencimento02.DateTime
                                Case 2
                                    .Item("vencimento") = dteVencimento03.DateTime
                                Case 3
                                    .Item("vencimento") = dteVencimento04.DateTime
                                Case 4
                                    .Item("vencimento") = dteVencimento05.DateTime
                                Case 5
                                    .Item("vencimento") = dteVencimento06.DateTime
                                Case 6
                                    .Item("vencimento") = dteVencimento07.DateTime
                                Case 7
                                    .Item("vencimento") = dteVencimento08.DateTime
                                Case 8
                                    .Item("vencimento") = dteVencimento09.DateTime
                                Case 9
                                    .Item("vencimento") = dteVencimento10.DateTime
                                Case 10
                                    .Item("vencimento") = dteVencimento11.DateTime
                                Case 11
                                    .Item("vencimento") = dteVencimento12.DateTime
                            End Select
                        End If
                    End With
                Next


                ' The code treats a wn_codigo of -1 as no apoioformapag row matching the imported
                ' id_formapag, and then keeps the combo's current choice.
                Dim wn_codigo As Integer
                'Parcelas
                For i As Integer = 1 To cmbParcelasCliente.Value
                    'Busca a combo proporcional ao número da parcela no projeto. EX: PARCELA 1 -> COMBOFORMA01
                    wn_codigo = find_dataset_int(DsetApoio.apoioformapag, "id_importacao", "codigo", dsImportaMemoria.parcelas.Rows(i - 1).Item("id_formapag"))


                    ' Installment i fills slot i from row i-1. Slot 1 also receives bank and card
                    ' details and slot 2 bank details, while slots 3 to 12 receive only method,
                    ' due date and value; counts above 12 match no case. Example: a qtdparcelas of
                    ' 3 reads rows 0, 1 and 2 into slots 01, 02 and 03.
                    Select Case i
                        Case 1
                            If wn_codigo <> -1 Then
                                cmbForma01.EditValue = wn_codigo
                            End If
                            ' Null due dates were already replaced by the earlier pass, so for
                            ' rows 0 to 11 this reads either the imported date or the date the
                            ' form already showed.
                            dteVencimento01.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor01.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")

                            ' A codbanco of 0 leaves the bank, agency, account, payer type and
                            ' document fields with their current contents.
                            If dsImportaMemoria.parcelas.Rows(i - 1).Item("codbanco") <> 0 Then
                                cmbBanco01.EditValue = dsImportaMemoria.parcelas.Rows(i - 1).Item("codbanco")
                                txtAgencia01.Text = dsImportaMemoria.parcelas.Rows(i - 1).Item("agencia")
                                txtConta01.Text = dsImportaMemoria.parcelas.Rows(i - 1).Item("conta")
                                ' Payer type "F" selects index 0, the CPF mask, and anything else
                                ' selects index 1, the CNPJ mask; the index is set before the
                                ' document text.
                                cmbPessoa01.SelectedIndex = IIf(dsImportaMemoria.parcelas.Rows(i - 1).Item("pessoa") = "F", 0, 1)
                                ' Writing field 01 raises its EditValueChanged, which copies this
                                ' document into fields 02 to 12 as well.
                                txtCPFCNPJ01.Text = dsImportaMemoria.parcelas.Rows(i - 1).Item("cpfcnpj")
                            End If
                            ' Card fields are filled only when codbandeira is nonzero.
                            If dsImportaMemoria.parcelas.Rows(i - 1).Item("codbandeira") <> 0 Then
                                cmbBandeira01.EditValue = dsImportaMemoria.parcelas.Rows(i - 1).Item("codbandeira")
                                txtCartao01.Text = dsImportaMemoria.parcelas.Rows(i - 1).Item("ncartao")
                                txtValidade01.Text = dsImportaMemoria.parcelas.Rows(i - 1).Item("validadecartao")
                            End If

                        Case 2
                            If wn_codigo <> -1 Then
                                cmbForma02.EditValue = wn_codigo
                            End If
                            dteVencimento02.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor02.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                            If dsImportaMemoria.parcelas.Rows(i - 1).Item("codbanco") <> 0 Then
                                cmbBanco02.EditValue = dsImportaMemoria.parcelas.Rows(i - 1).Item("codbanco")
                                txtAgencia02.Text = dsImportaMemoria.parcelas.Rows(i - 1).Item("agencia")
                                txtConta02.Text = dsImportaMemoria.parcelas.Rows(i - 1).Item("conta")
                                ' cmbPessoa02 is set first because its handler, when the index
                                ' changes, blanks field 02 and cascades down the later combos,
                                ' blanking their fields too; the next line then writes the
                                ' document, which muda_CPFCNPJ spreads to fields 03 to 12.
                                cmbPessoa02.SelectedIndex = IIf(dsImportaMemoria.parcelas.Rows(i - 1).Item("pessoa") = "F", 0, 1)
                                txtCPFCNPJ02.Text = dsImportaMemoria.parcelas.Rows(i - 1).Item("cpfcnpj")
                            End If
                        Case 3
                            If wn_codigo <> -1 Then
                                cmbForma03.EditValue = wn_codigo
                            End If
                            dteVencimento03.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor03.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 4
                            If wn_codigo <> -1 Then
                                cmbForma04.EditValue = wn_codigo
                            End If
                            dteVencimento04.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor04.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 5
                            If wn_codigo <> -1 Then
                                cmbForma05.EditValue = wn_codigo
                            End If
                            dteVencimento05.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor05.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 6
                            If wn_codigo <> -1 Then
                                cmbForma06.EditValue = wn_codigo
                            End If
                            dteVencimento06.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor06.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 7
                            If wn_codigo <> -1 Then
                                cmbForma07.EditValue = wn_codigo
                            End If
                            dteVencimento07.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor07.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 8
                            If wn_codigo <> -1 Then
                                cmbForma08.EditValue = wn_codigo
                            End If
                            dteVencimento08.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor08.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 9
                            If wn_codigo <> -1 Then
                                cmbForma09.EditValue = wn_codigo
                            End If
                            dteVencimento09.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor09.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 10
                            If wn_codigo <> -1 Then
                                cmbForma10.EditValue = wn_codigo
                            End If
                            dteVencimento10.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor10.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 11
                            If wn_codigo <> -1 Then
                                cmbForma11.EditValue = wn_codigo
                            End If
                            dteVencimento11.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor11.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                        Case 12
                            If wn_codigo <> -1 Then
                                cmbForma12.EditValue = wn_codigo
                            End If
                            dteVencimento12.DateTime = dsImportaMemoria.parcelas.Rows(i - 1).Item("vencimento")
                            calValor12.Value = dsImportaMemoria.parcelas.Rows(i - 1).Item("valor")
                    End Select
                Next

                ' Premium values come from row 0 of premios and are written into the proposal row
                ' rather than into the editors.
                With dsImportaMemoria.premios.Rows(0)
                    DsetPropostas.proposta.Rows(0).Item("premioliquido") = .Item("premioliquido")

                    ' A descontocorretor of -1 calls the fallback discount function instead of
                    ' using the imported value. For a movement type other than 2, an imported
                    ' value is used as is; for type 2, an imported value is not applied and
                    ' desccorretor keeps its content. Example: type 1 with 15 gives 15, type 2
                    ' with 15 leaves desccorretor unchanged, and either type with -1 calls the
                    ' fallback.
                    If dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") <> 2 Then
                        If .Item("descontocorretor") <> -1 Then
                            DsetPropostas.proposta.Rows(0).Item("desccorretor") = .Item("descontocorretor")
                        Else
                            DsetPropostas.proposta.Rows(0).Item("desccorretor") = puxa_desconto_proposta_bradesco
                        End If
                    Else
                        If .Item("descontocorretor") = -1 Then
                            DsetPropostas.proposta.Rows(0).Item("desccorretor") = puxa_desconto_proposta_bradesco()
                        End If
                    End If
                    DsetPropostas.proposta.Rows(0).Item("ca") = .Item("custoapolice")
                    DsetPropostas.proposta.Rows(0).Item("iof") = .Item("iof")
                    DsetPropostas.proposta.Rows(0).Item("adicional") = .Item("adicional")
                End With

                ' AcceptChanges marks the proposal row Unchanged, so these imported values no
                ' longer count as pending modifications in its row state; EndEdit then commits any
                ' edit still open on the binding source.
                DsetPropostas.proposta.AcceptChanges()
                PropostaBindingSource.EndEdit()

                ' These run after the proposal row is filled, so the installment layout and the
                ' discounted commission see the imported quantity and values.
                acerto_frames_qtdparcelas()
                comissao_com_desconto()

                ' Movement types 1 and 2 switch to tab page 1 and run the commission calculation,
                ' and Or evaluates both comparisons; other types stop after the discount step.
                If dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 1 Or dsImportaMemoria.cab_parcelas.Rows(0).Item("tipomovimento") = 2 Then  'Bradesco
                    XtraTabControl2.SelectedTabPageIndex = 1
                    botao_calcula_comissao()
                End If

            Catch ex As Exception
                ' Any exception in the import steps lands here, such as fewer parcelas rows than
                ' qtdparcelas or a null column converted to a number or a date; fields already
                ' filled are not rolled back.
                erro_comum()
            End Try
        End If

    End Sub

End Class
