' Routes clicks in the start form's menu lists to modal dialogs. Each handler scans its list for
' the first selected item, reads that item's Tag as a string key and matches it in a Select Case.
' Most keys first call Libera_Acesso with a pair of numbers and leave without opening anything
' when it returns False. Some dialogs get their input through shared variables (wc_auxtipoendosso,
' wn_auxvarint, wc_auxvarchar) that are set just before ShowDialog, so the assignment must stay
' ahead of the call. Two-step cases clear wl_confirma, show a selection dialog, and open the
' second dialog only if the flag is True afterwards.
Partial Public Class frmInicial
    Inherits System.Windows.Forms.Form

    Private Sub lstVAuxGerais_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstVAuxGerais.MouseClick

        ' vd_auxiliar stays empty when no item is selected, so no case matches and the click does
        ' nothing.
        Dim vd_auxiliar As String = ""
        Dim vn_indice As Integer = 0

        ' The loop stops at the first selected item, so with several items selected only the
        ' lowest index counts; for example, with items 2 and 5 selected, item 2's Tag is used.
        For vn_indice = 0 To lstVAuxGerais.Items.Count - 1
            If lstVAuxGerais.Items(vn_indice).Selected Then
                ' The Select Case matches the item's Tag, not its displayed text. Changing a
                ' caption is harmless, but changing a Tag stops that entry from routing.
                vd_auxiliar = lstVAuxGerais.Items(vn_indice).Tag
                Exit For
            End If
        Next

        ' Every case in this list passes 40 as the first Libera_Acesso argument, and each entry
        ' has its own second value, so a new entry needs its own pair.
        Select Case vd_auxiliar

            Case "lstRamos"
                ' The check runs before anything else in the case. When it returns False, Exit Sub
                ' leaves without touching shared variables or opening a form.
                If Not Libera_Acesso(40, 10) Then Exit Sub

                ' ShowDialog is modal, so the handler waits here until the dialog closes; that is
                ' what lets later lines read flags the dialog set.
                frmRamos.ShowDialog()
            Case "lstSeguradoras"
                If Not Libera_Acesso(40, 20) Then Exit Sub

                frmSeguradoras.ShowDialog()
            Case "lstProdutores"
                If Not Libera_Acesso(40, 30) Then Exit Sub

                frmProdutores.ShowDialog()
            Case "lstCoberturas"
                If Not Libera_Acesso(40, 40) Then Exit Sub

                frmCoberturas.ShowDialog()
            Case "lstClausulas"
                If Not Libera_Acesso(40, 50) Then Exit Sub

                frmClausulas.ShowDialog()
            Case "lstBancos"
                If Not Libera_Acesso(40, 60) Then Exit Sub

                frmBancos.ShowDialog()
            Case "lstTipoEndosso"
                If Not Libera_Acesso(40, 70) Then Exit Sub

                ' frmTipoEndosso serves two entries: wc_auxtipoendosso is "N" here and "S" for
                ' lstTipoCancelamento. It must be assigned before ShowDialog so the form sees the
                ' value for the entry that was clicked.
                wc_auxtipoendosso = "N"
                frmTipoEndosso.ShowDialog()
            Case "lstTipoCancelamento"
                If Not Libera_Acesso(40, 80) Then Exit Sub

                wc_auxtipoendosso = "S"
                frmTipoEndosso.ShowDialog()
            Case "lstNaturezaSinistro"
                If Not Libera_Acesso(40, 90) Then Exit Sub

                frmNaturezadoSinistro.ShowDialog()
            Case "lstStatusSinistro"
                If Not Libera_Acesso(40, 91) Then Exit Sub

                frmStatusSinistro.ShowDialog()
            Case "lstRecibos"
                If Not Libera_Acesso(40, 95) Then Exit Sub

                frmCadastrodeRecibos.ShowDialog()
            Case "lstGruposProposta"
                If Not Libera_Acesso(40, 96) Then Exit Sub

                frmGruposProposta.ShowDialog()
            Case "lstStatusTelemarketing"
                If Not Libera_Acesso(40, 97) Then Exit Sub

                frmStatusTelemarketing.ShowDialog()
            Case "lstStatusAtendimento"
                If Not Libera_Acesso(40, 98) Then Exit Sub

                frmStatusAtendimento.ShowDialog()
            Case "lstTiposAtendimento"
                If Not Libera_Acesso(40, 99) Then Exit Sub

                frmTiposAtendimento.ShowDialog()
            Case "lstAcessorios"
                If Not Libera_Acesso(40, 100) Then Exit Sub

                frmAcessorios.ShowDialog()
            Case "lstGrupoAcessorios"
                If Not Libera_Acesso(40, 102) Then Exit Sub

                frmGrupoAcessorios.ShowDialog()
            Case "lstUsoVeiculo"
                If Not Libera_Acesso(40, 104) Then Exit Sub

                frmUsoVeiculos.ShowDialog()
            Case "lstGrades"
                If Not Libera_Acesso(40, 110) Then Exit Sub

                ' The flag is cleared before the dialog so that a True left by an earlier dialog
                ' cannot open frmGrades; only a True set while frmRamosPessoais is open lets the
                ' next step run.
                wl_confirma = False
                frmRamosPessoais.ShowDialog()
                If wl_confirma Then
                    ' This opens only after frmRamosPessoais returns with wl_confirma True;
                    ' otherwise the case ends with nothing more shown.
                    frmGrades.ShowDialog()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' This uses the same selection scan as lstVAuxGerais_MouseClick; only the list and the key
    ''' table differ.
    ''' </summary>
    Private Sub lstVAuxApoio_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstVAuxApoio.MouseClick

        Dim vd_auxiliar As String = ""
        Dim vn_indice As Integer = 0

        For vn_indice = 0 To lstVAuxApoio.Items.Count - 1
            If lstVAuxApoio.Items(vn_indice).Selected Then
                vd_auxiliar = lstVAuxApoio.Items(vn_indice).Tag
                Exit For
            End If
        Next

        ' Keys here also pass 40 as the first argument, with second values running from 400 to
        ' 585.
        Select Case vd_auxiliar

            Case "lstTipoEndereco"
                If Not Libera_Acesso(40, 400) Then Exit Sub

                frmApoioEndereco.ShowDialog()
            Case "lstTipoTelefone"
                If Not Libera_Acesso(40, 410) Then Exit Sub

                frmApoioFone.ShowDialog()
            Case "lstTipoInternet"
                If Not Libera_Acesso(40, 420) Then Exit Sub

                frmApoioInternet.ShowDialog()
            Case "lstTipoPendencia"
                If Not Libera_Acesso(40, 430) Then Exit Sub

                frmTipoPendencia.ShowDialog()
            Case "lstRelacaoSegurado"
                If Not Libera_Acesso(40, 440) Then Exit Sub

                frmApoioRelacao.ShowDialog()
            Case "lstTipoDoc"
                If Not Libera_Acesso(40, 450) Then Exit Sub

                frmApoioTipoDocumento.ShowDialog()
            Case "lstStatusCliente"
                If Not Libera_Acesso(40, 460) Then Exit Sub

                frmApoioStatusCliente.ShowDialog()
            Case "lstCamposCliente"
                If Not Libera_Acesso(40, 470) Then Exit Sub

                frmCamposCliente.ShowDialog()
            Case "lstProfissoes"
                If Not Libera_Acesso(40, 472) Then Exit Sub

                frmProfissao.ShowDialog()
            Case "lstAtividade"
                If Not Libera_Acesso(40, 473) Then Exit Sub

                frmAtividade.ShowDialog()
            Case "lstCamposSeguro"
                If Not Libera_Acesso(40, 480) Then Exit Sub

                ' This follows the same two-step pattern as lstGrades: clear the flag, show
                ' frmRamosSelecionar, and continue only if the flag comes back True.
                wl_confirma = False
                frmRamosSelecionar.ShowDialog()
                If wl_confirma Then
                    ' wn_auxvarint is 1 here and 2 for lstCamposExtrasItem, which opens a
                    ' different form after the same selection dialog.
                    wn_auxvarint = 1
                    ' The flag is reset again so frmCamposSeguro starts with it cleared, not with
                    ' the True left by the selection dialog.
                    wl_confirma = False
                    frmCamposSeguro.ShowDialog()
                End If
            Case "lstCamposExtrasItem"
                If Not Libera_Acesso(40, 490) Then Exit Sub

                wl_confirma = False
                frmRamosSelecionar.ShowDialog()
                If wl_confirma Then
                    wn_auxvarint = 2
                    wl_confirma = False
                    frmCamposSeguroItem.ShowDialog()
                End If
            Case "lstNaoRenova"
                If Not Libera_Acesso(40, 500) Then Exit Sub

                frmApoioNaoRenova.ShowDialog()
            Case "lstFormasPagamento"
                If Not Libera_Acesso(40, 505) Then Exit Sub

                frmPagtoSeguro.ShowDialog()
            Case "lstBandeirasCartao"
                If Not Libera_Acesso(40, 506) Then Exit Sub

                frmBandeiras.ShowDialog()

            Case "lstDigital1"
                If Not Libera_Acesso(40, 510) Then Exit Sub

                ' The nine lstDigital entries all open frmTipoDocumentoDigital and differ only in
                ' wn_auxvarint: 1, 2, 30, 31, 4, 5, 6, 7 and 8. The number does not always echo
                ' the Tag's digits; lstDigitalContasPagar gives 7 and lstDigitalTitulares gives 8.
                wn_auxvarint = 1
                frmTipoDocumentoDigital.ShowDialog()
            Case "lstDigital2"
                If Not Libera_Acesso(40, 520) Then Exit Sub

                wn_auxvarint = 2
                frmTipoDocumentoDigital.ShowDialog()
            Case "lstDigital30"
                If Not Libera_Acesso(40, 530) Then Exit Sub

                wn_auxvarint = 30
                frmTipoDocumentoDigital.ShowDialog()
            Case "lstDigital31"
                If Not Libera_Acesso(40, 540) Then Exit Sub

                wn_auxvarint = 31
                frmTipoDocumentoDigital.ShowDialog()
            Case "lstDigital4"
                If Not Libera_Acesso(40, 550) Then Exit Sub

                wn_auxvarint = 4
                frmTipoDocumentoDigital.ShowDialog()

            Case "lstDigital5"
                If Not Libera_Acesso(40, 560) Then Exit Sub

                wn_auxvarint = 5
                frmTipoDocumentoDigital.ShowDialog()

            Case "lstDigital6"
                If Not Libera_Acesso(40, 570) Then Exit Sub

                wn_auxvarint = 6
                frmTipoDocumentoDigital.ShowDialog()
            Case "lstDigitalContasPagar"
                If Not Libera_Acesso(40, 580) Then Exit Sub

                wn_auxvarint = 7
                frmTipoDocumentoDigital.ShowDialog()

            Case "lstDigitalTitulares"
                If Not Libera_Acesso(40, 585) Then Exit Sub

                wn_auxvarint = 8
                frmTipoDocumentoDigital.ShowDialog()
        End Select

    End Sub

    ''' <summary>
    ''' This uses the same selection scan and dispatch as the other lists; the profile keys use 40
    ''' with second values from 200 to 240.
    ''' </summary>
    Private Sub lstVAuxPerfil_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstVAuxPerfil.MouseClick

        Dim vd_auxiliar As String = ""
        Dim vn_indice As Integer = 0

        For vn_indice = 0 To lstVAuxPerfil.Items.Count - 1
            If lstVAuxPerfil.Items(vn_indice).Selected Then
                vd_auxiliar = lstVAuxPerfil.Items(vn_indice).Tag
                Exit For
            End If
        Next

        Select Case vd_auxiliar

            Case "lstPerfil_Perguntas"
                If Not Libera_Acesso(40, 200) Then Exit Sub

                frmPerguntasRespostas.ShowDialog()
            Case "lstPerfil_Quest"
                If Not Libera_Acesso(40, 210) Then Exit Sub

                frmQuestionarios.ShowDialog()
            Case "lstOrdenarPerguntas"
                If Not Libera_Acesso(40, 220) Then Exit Sub

                frmOrdenarPerguntas.ShowDialog()
            Case "lstPerfisSeguradora"
                If Not Libera_Acesso(40, 230) Then Exit Sub

                frmPerfisSeguradora.ShowDialog()
            Case "lstOrdenaQuestSeguradora"
                If Not Libera_Acesso(40, 240) Then Exit Sub

                frmOrdenarQuestSeguradoras.ShowDialog()
        End Select

    End Sub

    ''' <summary>
    ''' The same scan-and-dispatch pattern applies to the import list, whose checked entries use 40
    ''' with second values from 710 to 730.
    ''' </summary>
    Private Sub lstImportacao_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstImportacao.MouseClick

        Dim vd_auxiliar As String = ""
        Dim vn_indice As Integer = 0

        For vn_indice = 0 To lstImportacao.Items.Count - 1
            If lstImportacao.Items(vn_indice).Selected Then
                vd_auxiliar = lstImportacao.Items(vn_indice).Tag
                Exit For
            End If
        Next

        Select Case vd_auxiliar

            ' This entry opens frmPastaDigital without a Libera_Acesso call, so it is shown
            ' whenever its item is the selected one.
            Case "lstPastaDigital"
                frmPastaDigital.ShowDialog()
            Case "lstRelacionarCoberturas"
                If Not Libera_Acesso(40, 710) Then Exit Sub

                frmRelacionarCoberturas.ShowDialog()
            Case "lstRelacionarPagto"
                If Not Libera_Acesso(40, 720) Then Exit Sub

                frmRelacionarPagto.ShowDialog()
            Case "lstRelacionarSeguradoras"
                If Not Libera_Acesso(40, 730) Then Exit Sub

                frmRelacionarSeguradoras.ShowDialog()
        End Select

    End Sub

    Private Sub lstFinanceiroComissoes_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstFinanceiroComissoes.MouseClick

        Dim vd_auxiliar As String = ""
        Dim vn_indice As Integer = 0

        For vn_indice = 0 To lstFinanceiroComissoes.Items.Count - 1
            If lstFinanceiroComissoes.Items(vn_indice).Selected Then
                vd_auxiliar = lstFinanceiroComissoes.Items(vn_indice).Tag
                Exit For
            End If
        Next

        ' The financial lists pass 20 as the first Libera_Acesso argument instead of 40.
        Select Case vd_auxiliar

            Case "lstReceberGeral"
                If Not Libera_Acesso(20, 10) Then Exit Sub

                frmRelatorioComissoes.ShowDialog()
            Case "lstRecebidasGeral"
                If Not Libera_Acesso(20, 20) Then Exit Sub

                frmRelatorioComissoesRecebidas.ShowDialog()
            Case "lstReceberProdutor"
                If Not Libera_Acesso(20, 30) Then Exit Sub

                frmRelatorioComissoesProdutor.ShowDialog()
            Case "lstRecebidasProdutor"
                If Not Libera_Acesso(20, 40) Then Exit Sub

                frmRelatorioComissoesRecebidasProdutor.ShowDialog()
            Case "lstExtratoDetalhado"
                If Not Libera_Acesso(20, 50) Then Exit Sub

                frmExtratoDetalhado.ShowDialog()
            Case "lstComissaoEmissao"
                If Not Libera_Acesso(20, 55) Then Exit Sub

                frmComissaoEmissao.ShowDialog()
            Case "lstBaixaComissao"
                If Not Libera_Acesso(20, 60) Then Exit Sub

                frmBaixaComissoes.ShowDialog()
            Case "lstEstornaComissao"
                If Not Libera_Acesso(20, 70) Then Exit Sub

                frmEstornoComissoes.ShowDialog()
            Case "lstPagarProdutor"
                If Not Libera_Acesso(20, 80) Then Exit Sub

                ' Disposing the default instance makes the next reference to frmPagarProdutor
                ' create a new form through the Visual Basic default-instance mechanism. The
                ' dialog therefore opens with fresh state instead of whatever remained from its
                ' last showing.
                frmPagarProdutor.Dispose()
                frmPagarProdutor.ShowDialog()
            Case "lstPagamentos"
                If Not Libera_Acesso(20, 90) Then Exit Sub

                frmPagamentosProdutor.ShowDialog()
            Case "lstExtra"
                If Not Libera_Acesso(20, 100) Then Exit Sub

                frmLancamentoExtra.ShowDialog()
            Case "lstGraficoComissao"
                If Not Libera_Acesso(20, 110) Then Exit Sub

                frmGraficoComissao.ShowDialog()
        End Select

    End Sub

    Private Sub lstFinanceiroProducao_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstFinanceiroProducao.MouseClick

        Dim vd_auxiliar As String = ""
        Dim vn_indice As Integer = 0

        For vn_indice = 0 To lstFinanceiroProducao.Items.Count - 1
            If lstFinanceiroProducao.Items(vn_indice).Selected Then
                vd_auxiliar = lstFinanceiroProducao.Items(vn_indice).Tag
                Exit For
            End If
        Next

        ' Second values are not in list order: lstParcelasCliente, last in this Select Case, uses
        ' 220, which falls between lstProducaoProdutor's 219 and lstContagem's 225.
        Select Case vd_auxiliar

            Case "lstProducaoDetalhada"
                If Not Libera_Acesso(20, 200) Then Exit Sub

                frmProducaoDetalhada.ShowDialog()
            Case "lstProducaoAcumulada"
                If Not Libera_Acesso(20, 210) Then Exit Sub

                frmGraficoProducao.ShowDialog()
            Case "lstImpostos"
                If Not Libera_Acesso(20, 215) Then Exit Sub

                frmImpostos.ShowDialog()
            Case "lstEmissaoApolice"
                If Not Libera_Acesso(20, 216) Then Exit Sub

                frmEmissaoApolice.ShowDialog()
            Case "lstProducaoSeguradora"
                If Not Libera_Acesso(20, 217) Then Exit Sub

                frmProducaoSeguradora.ShowDialog()
            Case "lstProducaoRamo"
                If Not Libera_Acesso(20, 218) Then Exit Sub

                frmProducaoRamo.ShowDialog()
            Case "lstProducaoProdutor"
                If Not Libera_Acesso(20, 219) Then Exit Sub

                frmProducaoProdutor.ShowDialog()
            Case "lstContagem"
                If Not Libera_Acesso(20, 225) Then Exit Sub

                frmPropostasProdutor.ShowDialog()
            Case "lstEvolucaoPeriodo"
                If Not Libera_Acesso(20, 230) Then Exit Sub

                ' frmEvolucaoProducao is shared by four entries. wc_auxvarchar carries "Periodo",
                ' "Ramo", "Seguradora" or "Produtor" to it and must be set before ShowDialog, or
                ' the form would see the value left by the previous entry.
                wc_auxvarchar = "Periodo"
                frmEvolucaoProducao.ShowDialog()
            Case "lstEvolucaoRamo"
                If Not Libera_Acesso(20, 232) Then Exit Sub

                wc_auxvarchar = "Ramo"
                frmEvolucaoProducao.ShowDialog()
            Case "lstEvolucaoSeguradora"
                If Not Libera_Acesso(20, 234) Then Exit Sub

                wc_auxvarchar = "Seguradora"
                frmEvolucaoProducao.ShowDialog()
            Case "lstEvolucaoProdutor"
                If Not Libera_Acesso(20, 236) Then Exit Sub

                wc_auxvarchar = "Produtor"
                frmEvolucaoProducao.ShowDialog()
            Case "lstParcelasCliente"
                If Not Libera_Acesso(20, 220) Then Exit Sub

                frmParcelasCliente.ShowDialog()
        End Select

    End Sub

    ''' <summary>
    ''' The NFE list uses the same scan and dispatch as the others.
    ''' </summary>
    Private Sub lstNFE_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstNFE.MouseClick

        Dim vd_auxiliar As String = ""
        Dim vn_indice As Integer = 0

        For vn_indice = 0 To lstNFE.Items.Count - 1
            If lstNFE.Items(vn_indice).Selected Then
                vd_auxiliar = lstNFE.Items(vn_indice).Tag
                Exit For
            End If
        Next

        ' NFE keys pass 20 as the first argument with second values from 500 to 540, placed above
        ' the financial production values that stop at 236.
        Select Case vd_auxiliar

            Case "lstPrestadores"
                If Not Libera_Acesso(20, 500) Then Exit Sub

                frmCadastroPrestadores.ShowDialog()
            Case "lstTomadores"
                If Not Libera_Acesso(20, 510) Then Exit Sub

                frmCadastroTomadores.ShowDialog()
            Case "lstServicos"
                If Not Libera_Acesso(20, 520) Then Exit Sub

                frmCadastroServicos.ShowDialog()
            Case "lstPreferencias"
                If Not Libera_Acesso(20, 530) Then Exit Sub

                frmPreferenciasNFE.ShowDialog()
            Case "lstRPS"
                If Not Libera_Acesso(20, 540) Then Exit Sub

                frmRPS.ShowDialog()
        End Select

    End Sub

End Class
