' Opens a modal form for the first selected item in lstContasPagar, choosing the form by that
' item's Tag text. Each branch first calls Libera_Acesso with 20 and its own code, and leaves the
' handler when the call returns False. Before ShowDialog, some branches write shared fields:
' wc_auxoperacao and wn_auxchavecpagar for the entry forms, and wn_auxvarint as 1 or 2 where two
' menu items open one form.
Partial Public Class frmInicial
    Inherits System.Windows.Forms.Form

    'FUN«√O PRINCIPAL ********************************************************************************
    Private Sub lstContasPagar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstContasPagar.MouseClick
        ' This stays empty when no item is selected, so no Case matches and the click does
        ' nothing.
        Dim nome As String = ""
        ' Only the first selected item counts, because Exit For stops there even if several items
        ' are selected.
        For i As Integer = 0 To lstContasPagar.Items.Count - 1
            If lstContasPagar.Items(i).Selected Then
                ' Tag holds an Object and is converted implicitly to String, so the routing
                ' depends on the Tag text rather than the item's display text.
                nome = lstContasPagar.Items(i).Tag
                Exit For
            End If
        Next
        ' Tags are matched exactly, and a Tag that matches no Case is ignored.
        Select Case nome
            '************ LAN«AMENTO DE FATURAS ************************************************
            Case "lstContasParceladas"                                      ' Chama lan√amento de fatura 
                ' A False result ends the handler before any shared field is written or any form
                ' is opened.
                If Libera_Acesso(20, 300) = False Then Exit Sub
                ' All three entry branches set "I" and a zero key before ShowDialog, so these
                ' values are in place while the form is open.
                wc_auxoperacao = "I"
                wn_auxchavecpagar = 0
                frmLancarConta.ShowDialog()
                '************ LAN«AMENTO DE CHEQUES ************************************************
            Case "lstComprasCheque"                                        ' Tela de cadastro de Cheques
                If Libera_Acesso(20, 305) = False Then Exit Sub
                wc_auxoperacao = "I"
                wn_auxchavecpagar = 0
                frmLancarCheque.ShowDialog()
                '************ LAN«AMENTO DE CONTAS A PAGAR  ****************************************
            Case "lstLancamentoSimples"                                    ' Tela cadastro de conta a pagar
                If Libera_Acesso(20, 310) = False Then Exit Sub
                wc_auxoperacao = "I"
                wn_auxchavecpagar = 0
                frmLancarSimples.ShowDialog()
            Case "lstEditarLancamento"
                If Libera_Acesso(20, 315) = False Then Exit Sub
                ' frmConsultaLancamento opens here with 1 and under lstLancamentos with 2;
                ' frmConsultaPagar, frmConsultaPagas and frmMultiplos follow the same pairing.
                wn_auxvarint = 1
                frmConsultaLancamento.ShowDialog()

            Case "lstBaixarConta"
                If Libera_Acesso(20, 320) = False Then Exit Sub
                wn_auxvarint = 1
                frmConsultaPagar.ShowDialog()
            Case "lstEstornarBaixa"
                If Libera_Acesso(20, 325) = False Then Exit Sub
                wn_auxvarint = 1
                frmConsultaPagas.ShowDialog()
            Case "lstMultiplos"
                If Libera_Acesso(20, 330) = False Then Exit Sub
                wn_auxvarint = 1
                frmMultiplos.ShowDialog()
            Case "lstMultiplosGenerico"
                If Libera_Acesso(20, 335) = False Then Exit Sub
                ' This opens the same form as lstMultiplos, told apart only by the value 2 and a
                ' different code passed to Libera_Acesso.
                wn_auxvarint = 2
                frmMultiplos.ShowDialog()
                '************ CONTAS A PAGAR  ******************************************************
                'Filtro de Dados a Pagar*********************************************************
            Case "lstLancamentos"
                If Libera_Acesso(20, 340) = False Then Exit Sub
                wn_auxvarint = 2
                frmConsultaLancamento.ShowDialog()
            Case "lstContasPagar"
                If Libera_Acesso(20, 345) = False Then Exit Sub
                wn_auxvarint = 2
                frmConsultaPagar.ShowDialog()
                '*******Filtro de Dados Pagos ******************************************************
            Case "lstContasPagas"
                If Libera_Acesso(20, 350) = False Then Exit Sub
                wn_auxvarint = 2
                frmConsultaPagas.ShowDialog()
                '*** Consulta de Cheques Emitidos *************************************************
            Case "lstChequesEmitidos"
                If Libera_Acesso(20, 355) = False Then Exit Sub
                ' From here to the end the branches set no shared field, so wn_auxvarint and the
                ' others keep whatever an earlier click left in them.
                frmChequesEmitidos.ShowDialog()
                '************ PROGRAMA«√O DE PAGAMENTOS ********************************************
            Case "lstAcumuladoDia"
                If Libera_Acesso(20, 360) = False Then Exit Sub
                frmAcumuladoDia.ShowDialog()
            Case "lstPagarSemanal"
                If Libera_Acesso(20, 365) = False Then Exit Sub
                frmSemanal.ShowDialog()
            Case "lst15Dias"
                If Libera_Acesso(20, 370) = False Then Exit Sub
                frmQuinzenal.ShowDialog()

            Case "lstPagasAnual"
                If Libera_Acesso(20, 375) = False Then Exit Sub
                frmAnual.ShowDialog()
            Case "lstGraficoGrupo"
                If Libera_Acesso(20, 380) = False Then Exit Sub
                frmGraficoGrupo.ShowDialog()

            Case "lstGraficoConta"
                If Libera_Acesso(20, 385) = False Then Exit Sub
                frmGraficoConta.ShowDialog()

            Case "lstGraficoAnual"
                If Libera_Acesso(20, 390) = False Then Exit Sub
                frmGraficoAnual.ShowDialog()

            Case "lstFluxodeCaixa"
                If Libera_Acesso(20, 392) = False Then Exit Sub
                ' ShowDialog on the default form instance blocks until the form closes, and then
                ' the handler ends.
                frmFluxodeCaixa.ShowDialog()
        End Select
    End Sub 'fim funcao principal

End Class
