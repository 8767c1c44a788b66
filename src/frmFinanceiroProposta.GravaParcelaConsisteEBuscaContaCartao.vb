' Saves and validates the client's insurance installments for a proposal and fills payment fields
' from a lookup dialog. grava_parcela copies one installment's editor values into a command passed
' in by the caller and branches on the payment method's tipodedado: "N" (no payment details), "B"
' (bank account) or "C" (card). For "B" and "C" it first looks up the client's account or card and
' inserts it when absent, and only then runs the installment command. consiste_campos checks the
' commission data for movement types 1, 2 and 5, then calls consiste_uma_parcela for each of the
' first N client installment editors, where N comes from cmbParcelasCliente. buscar_conta and
' buscar_cartao share state with frmBuscarContaCliente through the variables wc_auxvarchar,
' wn_auxvarint and wl_confirma. They read stContaCorrente or stCartaoCredito only when wl_confirma
' is True after the dialog closes.
Imports System.Data.OleDb

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    'E esse cara grava 1
    Public Function grava_parcela(ByVal wn_nparcela As Integer, ByVal cmSegParcelasAux As System.Data.OleDb.OleDbCommand, ByVal cmIncluiContaAux As System.Data.OleDb.OleDbCommand, ByVal cmIncluiCartaoAux As System.Data.OleDb.OleDbCommand, ByVal cmBuscaContaAux As System.Data.OleDb.OleDbCommand, ByVal cmBuscaCartaoAux As System.Data.OleDb.OleDbCommand, ByVal dteVencimentoAux As DevExpress.XtraEditors.DateEdit, ByVal calValorAux As DevExpress.XtraEditors.CalcEdit, ByVal cmbFormaAux As DevExpress.XtraEditors.LookUpEdit, ByVal cmbBancoAux As DevExpress.XtraEditors.LookUpEdit, ByVal txtAgenciaAux As DevExpress.XtraEditors.TextEdit, ByVal txtContaAux As DevExpress.XtraEditors.TextEdit, ByVal cmbPessoaAux As DevExpress.XtraEditors.ComboBoxEdit, ByVal txtCPFCNPJaux As DevExpress.XtraEditors.TextEdit, ByVal cmbBandeiraAux As DevExpress.XtraEditors.LookUpEdit, ByVal txtCartaoAux As DevExpress.XtraEditors.TextEdit, ByVal txtValidadeAux As DevExpress.XtraEditors.TextEdit, ByVal txtObsAux As DevExpress.XtraEditors.TextEdit) As Boolean
        ' The commands arrive with their named parameters already defined. This method only
        ' assigns values and executes them. It never opens or closes a connection.
        cmSegParcelasAux.Parameters("pnparcela").Value = wn_nparcela
        cmSegParcelasAux.Parameters("pvencimento").Value = dteVencimentoAux.DateTime
        ' Movement type 2 stores the value negated, so an entry of 150.00 is saved as -150.00.
        ' Every other type stores the value as entered.
        cmSegParcelasAux.Parameters("pvalor").Value = IIf(cmbTipoMovimento.EditValue = 2, -calValorAux.Value, calValorAux.Value)
        cmSegParcelasAux.Parameters("pformapag").Value = cmbFormaAux.EditValue
        ' The payment method row is picked by the lookup's ItemIndex, so apoioformapag must be in
        ' the same order as the lookup's list. An ItemIndex of -1 cannot be used here;
        ' consiste_uma_parcela rejects it before saving.
        Select Case DsetApoio.apoioformapag.Rows(cmbFormaAux.ItemIndex)("tipodedado")
            Case Is = "N"
                ' Method "N" has no bank or card data. Every detail parameter is set to zero, an
                ' empty string or "F" so that values from an earlier run of the same command are
                ' not carried over.
                cmSegParcelasAux.Parameters("pcodbanco").Value = 0
                cmSegParcelasAux.Parameters("pagencia").Value = ""
                cmSegParcelasAux.Parameters("pconta").Value = ""
                cmSegParcelasAux.Parameters("ppessoa").Value = "F"
                cmSegParcelasAux.Parameters("pcpfcnpj").Value = ""
                cmSegParcelasAux.Parameters("pcodbandeira").Value = 0
                cmSegParcelasAux.Parameters("pncartao").Value = ""
                cmSegParcelasAux.Parameters("pvalidadecartao").Value = ""
                cmSegParcelasAux.Parameters("pobscartao").Value = ""
            Case Is = "B" 'Se a forma de pagamento for aquelas que foram informadas num banco
                ' For a bank method, the bank fields are taken from the editors untrimmed and the
                ' card parameters are cleared.
                cmSegParcelasAux.Parameters("pcodbanco").Value = cmbBancoAux.EditValue
                cmSegParcelasAux.Parameters("pagencia").Value = txtAgenciaAux.Text
                cmSegParcelasAux.Parameters("pconta").Value = txtContaAux.Text
                ' SelectedIndex 0 maps to "F". Any other index, including -1 when nothing is
                ' selected, maps to "J".
                cmSegParcelasAux.Parameters("ppessoa").Value = IIf(cmbPessoaAux.SelectedIndex = 0, "F", "J")
                cmSegParcelasAux.Parameters("pcpfcnpj").Value = txtCPFCNPJaux.Text
                cmSegParcelasAux.Parameters("pcodbandeira").Value = 0
                cmSegParcelasAux.Parameters("pncartao").Value = ""
                cmSegParcelasAux.Parameters("pvalidadecartao").Value = ""
                cmSegParcelasAux.Parameters("pobscartao").Value = ""

                ' True here means the account was not found and must be
                ' inserted. The read below sets it to False when a matching row exists.
                Dim wl_conta_nova As Boolean = True
                Dim wk_reader As OleDbDataReader
                ' The account lookup and insert happen only when both agency and account are
                ' non-blank after trimming. Otherwise the installment is still saved with the
                ' typed text, but no account row is created. The lookup uses trimmed text, while
                ' the installment parameters above keep the text untrimmed.
                If Trim(txtAgenciaAux.Text) <> "" And Trim(txtContaAux.Text) <> "" Then
                    cmBuscaContaAux.Parameters("pcodbanco").Value = cmbBancoAux.EditValue
                    cmBuscaContaAux.Parameters("pagencia").Value = Trim(txtAgenciaAux.Text)
                    cmBuscaContaAux.Parameters("pconta").Value = Trim(txtContaAux.Text)
                    ' The client code always comes from the first row of seg_pasta, so that table
                    ' must hold at least one row before saving.
                    cmBuscaContaAux.Parameters("pcodcli").Value = DsetPropostas.seg_pasta.Rows(0)("codcli")

                    ' Any returned row counts as an existing account for this client, bank, agency
                    ' and account. The reader is closed before the insert so that the connection
                    ' is free for the next command.
                    wk_reader = cmBuscaContaAux.ExecuteReader
                    If wk_reader.Read = True Then
                        wl_conta_nova = False
                    End If

                    wk_reader.Close()

                    If wl_conta_nova = True Then
                        cmIncluiContaAux.Parameters("pcodcli").Value = DsetPropostas.seg_pasta.Rows(0)("codcli")
                        cmIncluiContaAux.Parameters("pcodbanco").Value = cmbBancoAux.EditValue
                        cmIncluiContaAux.Parameters("pagencia").Value = Trim(txtAgenciaAux.Text)
                        cmIncluiContaAux.Parameters("pconta").Value = Trim(txtContaAux.Text)
                        cmIncluiContaAux.Parameters("ppessoa").Value = IIf(cmbPessoaAux.SelectedIndex = 0, "F", "J")
                        ' The document number goes into only one column, chosen by the same index
                        ' as pessoa. The other column is set to an empty string.
                        If cmbPessoaAux.SelectedIndex = 0 Then
                            cmIncluiContaAux.Parameters("pcpf").Value = Trim(txtCPFCNPJaux.Text)
                            cmIncluiContaAux.Parameters("pcnpj").Value = ""
                        Else
                            cmIncluiContaAux.Parameters("pcpf").Value = ""
                            cmIncluiContaAux.Parameters("pcnpj").Value = Trim(txtCPFCNPJaux.Text)
                        End If
                        ' This fixed note marks account rows that were created while saving an
                        ' installment rather than entered by hand.
                        cmIncluiContaAux.Parameters("pobs").Value = "INCLUSÃO AUTOMÁTICA"
                        cmIncluiContaAux.ExecuteNonQuery()
                    End If
                End If

            ' For a card method, the bank parameters are cleared and the brand, number, validity
            ' and note come from the card editors.
            Case Is = "C"
                cmSegParcelasAux.Parameters("pcodbanco").Value = 0
                cmSegParcelasAux.Parameters("pagencia").Value = ""
                cmSegParcelasAux.Parameters("pconta").Value = ""
                cmSegParcelasAux.Parameters("ppessoa").Value = "F"
                cmSegParcelasAux.Parameters("pcpfcnpj").Value = ""
                cmSegParcelasAux.Parameters("pcodbandeira").Value = cmbBandeiraAux.EditValue
                cmSegParcelasAux.Parameters("pncartao").Value = txtCartaoAux.Text
                cmSegParcelasAux.Parameters("pvalidadecartao").Value = txtValidadeAux.Text
                cmSegParcelasAux.Parameters("pobscartao").Value = txtObsAux.Text
                Dim wm_reader As OleDbDataReader
                Dim wl_cartao_novo As Boolean = True

                ' A card is matched only by trimmed number and client. Typing the same number with
                ' a different brand or validity finds the existing row and inserts nothing new.
                If Trim(txtCartaoAux.Text) <> "" Then
                    cmBuscaCartaoAux.Parameters("pncartao").Value = Trim(txtCartaoAux.Text)
                    cmBuscaCartaoAux.Parameters("pcodcli").Value = DsetPropostas.seg_pasta.Rows(0)("codcli")

                    wm_reader = cmBuscaCartaoAux.ExecuteReader
                    If wm_reader.Read = True Then
                        wl_cartao_novo = False
                    End If

                    wm_reader.Close()

                    If wl_cartao_novo = True Then
                        cmIncluiCartaoAux.Parameters("pcodcli").Value = DsetPropostas.seg_pasta.Rows(0)("codcli")
                        cmIncluiCartaoAux.Parameters("pcodbandeira").Value = cmbBandeiraAux.EditValue
                        cmIncluiCartaoAux.Parameters("pncartao").Value = Trim(txtCartaoAux.Text)
                        cmIncluiCartaoAux.Parameters("pvalidade").Value = Trim(txtValidadeAux.Text)
                        cmIncluiCartaoAux.Parameters("pobs").Value = Trim(txtObsAux.Text)
                        cmIncluiCartaoAux.ExecuteNonQuery()
                    End If
                End If

            ' Any other tipodedado leaves every bank and card parameter untouched. They keep
            ' whatever the command held from its previous execution.
            Case Else

        End Select

        ' The installment is written only after any needed account or card insert has run. The
        ' method returns True on every path that reaches the end; a failing command raises an
        ' exception instead of returning False.
        cmSegParcelasAux.ExecuteNonQuery()

        Return True

    End Function
    'E esse cara faz consistencia 1
    Public Function consiste_campos() As Boolean
        ' Checks run in a fixed order and stop at the first failure, which shows one message
        ' through mensagem and returns False. Types other than 1, 2 and 5 skip the commission
        ' checks, and only types 1 and 2 check client installments.
        Dim wn_cont_parcela As Integer
        Select Case cmbTipoMovimento.EditValue
            Case 1, 2, 5

                ' Reads the proposal's first row. A net premium of zero blocks saving for types 1,
                ' 2 and 5.
                If DsetPropostas.proposta.Rows(0)("premioliquido") = 0 Then
                    mensagem("Prêmio líquido não pode ser zero.")
                    Return False
                End If

                ' OrElse keeps myisdate from being called when the commission date is DBNull.
                If IsDBNull(DsetPropostas.proposta.Rows(0)("dtparccomissao")) OrElse Not myisdate(DsetPropostas.proposta.Rows(0)("dtparccomissao")) Then
                    mensagem("Data prevista para pagamento da primeira parcela de comissão inválida.")
                    Return False
                End If

                If DsetFinanceiroProposta.com_parcelas_oficial.Rows.Count = 0 Then
                    mensagem("Não existe nenhuma parcela de comissão lançada.")
                    Return False
                End If

                ' Types 2 and 5 allow exactly one commission installment. Any count other than 1
                ' is rejected.
                Select Case cmbTipoMovimento.EditValue
                    Case 2, 5
                        If cmbQtdParcelasComissao.Value <> 1 Then
                            mensagem("Não pode haver mais de uma parcela de comissão a restituir.")
                            Return False
                        End If
                End Select

                ' Each producer in the commission split must have a nonzero percentage. A negative
                ' percentage is not rejected here.
                For wn_cont_parcela = 0 To DsetFinanceiroProposta.com_rateio.Rows.Count - 1
                    If DsetFinanceiroProposta.com_rateio.Rows(wn_cont_parcela)("porcentagem") = 0 Then
                        mensagem("Não pode haver um produtor participando do rateio da comissão com o percentual ZERO.")
                        Return False
                    End If
                Next

                With DsetFinanceiroProposta.com_parcelas_oficial

                    If .Rows.Count = 0 Then
                        mensagem("Informe a(s) parcela(s) de comissão para o seguro.")
                        Return False
                    End If

                    For wn_cont_parcela = 0 To .Rows.Count - 1
                        With .Rows(wn_cont_parcela)
                            If .Item("valor") <= 0 Then
                                ' The message shows the zero-based row index, so a bad value in
                                ' the first row is reported as "Parcela 0".
                                mensagem("Existe parcela de comissão com valor inválido. Parcela " & wn_cont_parcela & ".")
                                Return False
                            End If
                        End With
                    Next

                    If .Rows(0)("valor") < 0 Then
                        mensagem("Valor de parcela de comissão inválido.")
                        Return False
                    End If

                End With

        End Select

        ' The installment editors are numbered 01 to 12 and are checked in order up to the count
        ' in cmbParcelasCliente. A count of 3 checks sets 1, 2 and 3. A count above 12 still stops
        ' at set 12.
        Select Case cmbTipoMovimento.EditValue
            Case 1, 2

                If cmbParcelasCliente.Value >= 1 Then
                    If Not consiste_uma_parcela("1", dteVencimento01, calValor01, cmbPessoa01, txtCPFCNPJ01, cmbForma01) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 2 Then
                    If Not consiste_uma_parcela("2", dteVencimento02, calValor02, cmbPessoa02, txtCPFCNPJ02, cmbForma02) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 3 Then
                    If Not consiste_uma_parcela("3", dteVencimento03, calValor03, cmbPessoa03, txtCPFCNPJ03, cmbForma03) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 4 Then
                    If Not consiste_uma_parcela("4", dteVencimento04, calValor04, cmbPessoa04, txtCPFCNPJ04, cmbForma04) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 5 Then
                    If Not consiste_uma_parcela("5", dteVencimento05, calValor05, cmbPessoa05, txtCPFCNPJ05, cmbForma05) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 6 Then
                    If Not consiste_uma_parcela("6", dteVencimento06, calValor06, cmbPessoa06, txtCPFCNPJ06, cmbForma06) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 7 Then
                    If Not consiste_uma_parcela("7", dteVencimento07, calValor07, cmbPessoa07, txtCPFCNPJ07, cmbForma07) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 8 Then
                    If Not consiste_uma_parcela("8", dteVencimento08, calValor08, cmbPessoa08, txtCPFCNPJ08, cmbForma08) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 9 Then
                    If Not consiste_uma_parcela("9", dteVencimento09, calValor09, cmbPessoa09, txtCPFCNPJ09, cmbForma09) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 10 Then
                    If Not consiste_uma_parcela("10", dteVencimento10, calValor10, cmbPessoa10, txtCPFCNPJ10, cmbForma10) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 11 Then
                    If Not consiste_uma_parcela("11", dteVencimento11, calValor11, cmbPessoa11, txtCPFCNPJ11, cmbForma11) Then
                        Return False
                    End If
                End If

                If cmbParcelasCliente.Value >= 12 Then
                    If Not consiste_uma_parcela("12", dteVencimento12, calValor12, cmbPessoa12, txtCPFCNPJ12, cmbForma12) Then
                        Return False
                    End If
                End If

        End Select

        ' Type 2 requires exactly one client installment. This runs after the per-installment
        ' checks, so with a count of 2 any error in those installments is reported first.
        Select Case cmbTipoMovimento.EditValue
            Case 2
                If cmbParcelasCliente.Value <> 1 Then
                    mensagem("Não pode haver mais de uma parcela de restituição ao cliente.")
                    Return False
                End If
        End Select

        Return True

    End Function
    'E esse cara faz consistencia de uma parcela 1
    Public Function consiste_uma_parcela(ByVal wc_parcela As String, ByVal dteDataAux As DevExpress.XtraEditors.DateEdit, ByVal calValorAux As DevExpress.XtraEditors.CalcEdit, ByVal cmbPessoaAux As DevExpress.XtraEditors.ComboBoxEdit, ByVal txtCPFCNPJAux As DevExpress.XtraEditors.TextEdit, ByVal cmbFormaAux As DevExpress.XtraEditors.LookUpEdit) As Boolean
        ' Checks run in this order: due date, missing value, zero value, chosen payment method,
        ' then CPF or CNPJ. Any failure reports wc_parcela, the 1-based label passed by
        ' consiste_campos. A negative value passes these checks.
        If Not myisdate(dteDataAux.DateTime) Then
            mensagem("Data de vencimento da parcela número " & wc_parcela & " do seguro inválida.")
            Return False
        End If

        If IsDBNull(calValorAux.Value) Then
            mensagem("Valor da parcela número " & wc_parcela & " inválido.")
            Return False
        End If

        If calValorAux.Value = 0 Then
            mensagem("Valor da parcela número " & wc_parcela & " não pode ser zero.")
            Return False
        End If

        If cmbFormaAux.ItemIndex < 0 Then
            mensagem("Forma de pagamento da parcela número " & wc_parcela & " do seguro inválida.")
            Return False
        End If

        ' The document number is validated only for bank methods and only when it is non-blank. A
        ' blank CPF/CNPJ is accepted and saved as an empty string.
        If DsetApoio.apoioformapag.Rows(cmbFormaAux.ItemIndex)("tipodedado") = "B" Then
            If Not IsDBNull(txtCPFCNPJAux.Text) Then
                If Trim(txtCPFCNPJAux.Text) <> "" Then
                    ' Index 0 means an individual and validates a CPF. Any other index validates a
                    ' CNPJ, matching the "F"/"J" mapping in grava_parcela.
                    If cmbPessoaAux.SelectedIndex = 0 Then
                        If Not Valida_CPF(Trim(txtCPFCNPJAux.Text)) Then
                            mensagem("CPF do correntista da parcela número " & wc_parcela & " do seguro inválido.")
                            Return False
                        End If
                    Else
                        If Not Valida_CNPJ(Trim(txtCPFCNPJAux.Text)) Then
                            mensagem("CNPJ do correntista da parcela número " & wc_parcela & " do seguro inválido.")
                            Return False
                        End If
                    End If
                End If
            End If
        End If

        Return True

    End Function
    ''' <summary>
    ''' Hides the bank frame (fraB) and the card frame (fraC) for all twelve installments. The
    ''' function has no declared type, so it returns True as an Object.
    ''' </summary>
    Public Function ocultar_todos_frames()
        fraB01.Visible = False
        fraC01.Visible = False
        fraB02.Visible = False
        fraC02.Visible = False
        fraB03.Visible = False
        fraC03.Visible = False
        fraB04.Visible = False
        fraC04.Visible = False
        fraB05.Visible = False
        fraC05.Visible = False
        fraB06.Visible = False
        fraC06.Visible = False
        fraB07.Visible = False
        fraC07.Visible = False
        fraB08.Visible = False
        fraC08.Visible = False
        fraB09.Visible = False
        fraC09.Visible = False
        fraB10.Visible = False
        fraC10.Visible = False
        fraB11.Visible = False
        fraC11.Visible = False
        fraB12.Visible = False
        fraC12.Visible = False
        Return True
    End Function

    Private Sub cmdBuscarCPFCNPJ01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarCPFCNPJ01.Click
        ' Each lookup button passes its own installment's editors, so one buscar_conta serves
        ' every installment.
        buscar_conta(cmbBanco01, txtAgencia01, txtConta01, cmbPessoa01, txtCPFCNPJ01)
    End Sub
    Private Sub cmdBuscarCPFCNPJ02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarCPFCNPJ02.Click
        buscar_conta(cmbBanco02, txtAgencia02, txtConta02, cmbPessoa02, txtCPFCNPJ02)
    End Sub
    ''' <summary>
    ''' Fills the given editors from the account chosen in frmBuscarContaCliente. The client name is
    ''' passed through wc_auxvarchar, and wn_auxvarint = 1 selects account mode.
    ''' </summary>
    Public Function buscar_conta(ByVal cmbBancoDev As DevExpress.XtraEditors.LookUpEdit, ByVal txtAgenciaDev As DevExpress.XtraEditors.TextEdit, ByVal txtContaDev As DevExpress.XtraEditors.TextEdit, ByVal cmbPessoaDev As DevExpress.XtraEditors.ComboBoxEdit, ByVal txtCPFCNPJDev As DevExpress.XtraEditors.TextEdit)
        wc_auxvarchar = Trim(lblCliente.Text)
        wn_auxvarint = 1
        ' Reset first, so closing the dialog without confirming leaves every editor unchanged.
        wl_confirma = False
        ' ShowDialog opens the form's default instance modally and blocks until the user closes
        ' it.
        My.Forms.frmBuscarContaCliente.ShowDialog()
        If wl_confirma Then
            ' A tipoescolha of "P" fills only the person type and CPF/CNPJ. Any other choice also
            ' overwrites bank, agency and account.
            If stContaCorrente.tipoescolha = "P" Then
                If stContaCorrente.pessoa = "F" Then
                    cmbPessoaDev.SelectedIndex = 0
                    txtCPFCNPJDev.Text = stContaCorrente.cpf
                Else
                    cmbPessoaDev.SelectedIndex = 1
                    txtCPFCNPJDev.Text = stContaCorrente.cnpj
                End If
            Else
                cmbBancoDev.EditValue = stContaCorrente.codbanco
                txtAgenciaDev.Text = stContaCorrente.agencia
                txtContaDev.Text = stContaCorrente.conta
                If stContaCorrente.pessoa = "F" Then
                    cmbPessoaDev.SelectedIndex = 0
                    txtCPFCNPJDev.Text = stContaCorrente.cpf
                Else
                    cmbPessoaDev.SelectedIndex = 1
                    txtCPFCNPJDev.Text = stContaCorrente.cnpj
                End If
            End If
        End If
        Return True
    End Function

    Private Sub cmdBuscarCartao01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarCartao01.Click
        ' The card lookup buttons likewise pass their installment's own card editors.
        buscar_cartao(cmbBandeira01, txtCartao01, txtValidade01, txtObs01)
    End Sub
    Private Sub cmdBuscarCartao02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscarCartao02.Click
        buscar_cartao(cmbBandeira02, txtCartao02, txtValidade02, txtObs02)
    End Sub
    Public Function buscar_cartao(ByVal cmbBandeiraDev As DevExpress.XtraEditors.LookUpEdit, ByVal txtCartaoDev As DevExpress.XtraEditors.TextEdit, ByVal txtValidadeDev As DevExpress.XtraEditors.TextEdit, ByVal txtObsDev As DevExpress.XtraEditors.TextEdit)
        ' Uses the same dialog as buscar_conta, with wn_auxvarint = 2 for card mode. On
        ' confirmation it copies brand, number, validity and note from stCartaoCredito.
        wc_auxvarchar = Trim(lblCliente.Text)
        wn_auxvarint = 2
        ' Cleared before the dialog so that a cancelled search does not overwrite the card
        ' editors.
        wl_confirma = False
        My.Forms.frmBuscarContaCliente.ShowDialog()
        If wl_confirma Then
            cmbBandeiraDev.EditValue = stCartaoCredito.codbandeira
            txtCartaoDev.Text = stCartaoCredito.ncartao
            txtValidadeDev.Text = stCartaoCredito.validade
            txtObsDev.Text = stCartaoCredito.obs
        End If
        Return True
    End Function

    Private Sub cmbParcelasCliente_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbParcelasCliente.EditValueChanged
        ' Any change to the installment count rearranges the installment frames through
        ' acerto_frames_qtdparcelas.
        acerto_frames_qtdparcelas()
    End Sub

End Class
