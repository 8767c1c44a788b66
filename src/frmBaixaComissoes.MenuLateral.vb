' Handles the side-menu links of the commission settlement screen, each working on the focused or
' marked rows of GridView1 and the DsDevFinanceiro.baixa_comissoes rows behind them. A grid row's
' indice points into baixa_comissoes_tb when its ds value is 1 and into baixa_comissao_extra_tb
' otherwise, and handlers follow it to reach database keys and proposal data. Other forms get
' their input from shared variables set just before a modal ShowDialog, and handlers read flags
' such as wl_confirma or wl_confirmanivel2 afterwards. Database changes run as OleDb commands and
' then filtrar_comissoes reloads the grid, while batch settlement removes settled rows locally
' instead.
Partial Public Class frmBaixaComissoes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets status to 2 on the database record behind the focused row after a Yes/No prompt, then
    ''' reloads the grid.
    ''' </summary>
    Private Sub cancelar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cancelar.LinkClicked
        ' Both guards are needed because an empty grid or a negative handle (a group row or no
        ' focus) gives no data row for wn_linhadev to resolve.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Dim titulo As String
        titulo = "Cancelar"
        Dim resp As Integer
        resp = MsgBox("Confirma cancelamento do lançamento " & Trim(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("descricao")) & " ?", MsgBoxStyle.YesNo, titulo)
        ' MsgBox returns 7 (MsgBoxResult.No) when the user declines, so nothing is updated.
        If resp = 7 Then
            Exit Sub
        End If
        Dim stUpdate As New OleDb.OleDbCommand
        With stUpdate
            .Connection = cn
            ' A ds value of 1 targets com_parcelas by chavecomissao; any other value targets
            ' com_extra by chaveextra, each key read from the table row that indice points to.
            If DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("ds") = 1 Then
                .CommandText = "update com_parcelas set status=2 where chavecomissao=@pchavecomissao"
                .Parameters.Add("pchavecomissao", OleDb.OleDbType.Integer)
                .Parameters("pchavecomissao").Value = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("chavecomissao")
            Else
                .CommandText = "update com_extra set status=2 where chaveextra=@pchaveextra"
                .Parameters.Add("pchaveextra", OleDb.OleDbType.Integer)
                .Parameters("pchaveextra").Value = DsDevFinanceiro.baixa_comissao_extra_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("chaveextra")
            End If
        End With
        Try
            ' The connection is opened only around the single command, and filtrar_comissoes(True)
            ' runs only after a successful update, so a failure leaves the grid as it was and
            ' shows erro_comum.
            abrir_cn()
            stUpdate.ExecuteNonQuery()
            cn.Close()
            filtrar_comissoes(True)
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the com_extra record behind the focused row after confirmation; rows with a ds value
    ''' of 1 are refused with a message before any prompt.
    ''' </summary>
    Private Sub excluir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles excluir.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("ds") = 1 Then
            mensagem("Só podem ser excluídos lançamentos extras. Para excluir lançamentos de seguros, acesse a proposta de seguro ou a fatura de comissão e faça o acerto de valores.")
            Exit Sub
        End If
        Dim titulo As String
        titulo = "Excluir"
        Dim resp As Integer
        resp = MsgBox("Confirma exclusão do lançamento " & Trim(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("descricao")) & " ?", MsgBoxStyle.YesNo, titulo)
        If resp = 7 Then
            Exit Sub
        End If
        Dim stDelete As New OleDb.OleDbCommand
        With stDelete
            .Connection = cn
            .CommandText = "delete from com_extra where chaveextra=@pchaveextra"
            .Parameters.Add("pchaveextra", OleDb.OleDbType.Integer)
            ' The delete key comes from baixa_comissao_extra_tb at the row's indice, not from the
            ' grid row itself.
            .Parameters("pchaveextra").Value = DsDevFinanceiro.baixa_comissao_extra_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("chaveextra")
        End With
        Try
            abrir_cn()
            stDelete.ExecuteNonQuery()
            cn.Close()
            filtrar_comissoes(True)
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the proposal or invoice detail for the focused row and reloads the grid only if that
    ''' form reports a change.
    ''' </summary>
    Private Sub premios_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles premios.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        ' Libera_Acesso returning False stops the handler before any shared variable is touched.
        If Libera_Acesso(1000, 15) = False Then
            Exit Sub
        End If
        If DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("ds") = 2 Then
            mensagem("Lançamento Extra. Não existe proposta.")
            Exit Sub
        End If
        wn_auxchaveproposta = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("codchaveproposta")
        wc_consultaproposta = "S"
        wn_auxtipoproposta = 2
        wc_baixacomissaoproposta = "S"
        stRamo.codramo = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("codramo")
        stRamo.tiporamoitem = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("tiporamoitem")
        wn_codcli = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("codigocliente")
        wn_tipoproposta = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("tipoproposta")
        wc_nomecliente = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("cliente")
        ' Reset before the dialog so a True left from an earlier call cannot trigger a reload the
        ' current dialog never asked for.
        wl_confirmanivel2 = False
        ' tiporamo A or R opens frmFinanceiroProposta; P also passes chavefatura and opens
        ' frmFaturaDetalhe; any other value opens nothing and, with the flag still False, skips
        ' the reload.
        Select Case DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("tiporamo")
            Case "A"
                frmFinanceiroProposta.ShowDialog()
            Case "R"
                frmFinanceiroProposta.ShowDialog()
            Case "P"
                wc_auxoperacao = "A"
                wn_auxchavefatura = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("chavefatura")
                frmFaturaDetalhe.ShowDialog()
        End Select
        If wl_confirmanivel2 = True Then
            ' The focused handle is saved before filtrar_comissoes(False) rebuilds the rows and
            ' restored afterwards; e.g. handle 4 stays 4, so the user keeps the same grid
            ' position, which may hold another record if rows changed.
            Dim wn_ultlinha As Integer
            wn_ultlinha = GridView1.FocusedRowHandle
            filtrar_comissoes(False)
            GridView1.FocusedRowHandle = wn_ultlinha
            GridView1.SelectRow(wn_ultlinha)
        End If
    End Sub

    ''' <summary>
    ''' Shows frmParcelasSeguro for the focused row, passing its indice through wn_indicegrid; rows
    ''' with a ds value of 2 are refused.
    ''' </summary>
    Private Sub parcelas_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles parcelas.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("ds") = 2 Then
            mensagem("Não exitem parcelas para comissão extra.")
            Exit Sub
        End If
        wn_indicegrid = DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("indice")
        frmParcelasSeguro.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens frmArqDigital for the focused row's proposal, passing the origin type,
    ''' codchaveproposta, codchavepasta, this form's name and trimmed segurado and descricao texts
    ''' through shared variables.
    ''' </summary>
    Private Sub digital_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles digital.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("ds") = 2 Then
            mensagem("Operação não permitida para lançamentos extras.")
            Exit Sub
        End If
        wn_digitalorigem = enumTipoDigital.EmissaoApolice
        wn_digitalcodorigem = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("codchaveproposta")
        wn_auxchavepasta = DsDevFinanceiro.baixa_comissoes_tb.Rows(DsDevFinanceiro.baixa_comissoes(wn_linhadev(GridView1))("indice"))("codchavepasta")
        wc_formdigital = Me.Name
        wc_tituloarqdigital = Trim(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("segurado"))
        wc_subarqdigital = Trim(DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("descricao"))
        frmArqDigital.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a landscape print preview of GridControl1 with 40-unit side margins.
    ''' </summary>
    Private Sub imprimir_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles imprimir.LinkClicked
        ' A new link and printing system are created per click, so the header handler added below
        ' is attached once to each link.
        Dim link As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        link.Component = GridControl1
        ' The title is assigned before CreateDocument, which raises the header-area event; the
        ' first row of the parametros table must exist or this line throws.
        wc_auxtitulogrid = "Relatório de Baixa de Comissões" & vbNewLine & ds.Tables("parametros").Rows(0)("nome")
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea
        link.Margins.Left = 40
        link.Margins.Right = 40
        wl_landscape = True
        link.Landscape = True
        link.CreateDocument()
        link.ShowPreview()
    End Sub

    ''' <summary>
    ''' Lets the user pick a new expected date for the focused row, starting from its current data
    ''' value, and calls altera_vencimento only when frmPegaDataParcela sets wl_confirma.
    ''' </summary>
    Private Sub data_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles data.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        ' Cleared first so closing the date dialog without confirming cannot reuse a True from an
        ' earlier dialog.
        wl_confirma = False
        wc_lblparcela = "Data Prevista"
        wc_titparcela = "Alterar Data Prevista"
        wd_dataparcelapadrao = DsDevFinanceiro.baixa_comissoes.Rows(wn_linhadev(GridView1))("data")
        frmPegaDataParcela.ShowDialog()
        If wl_confirma = True Then
            altera_vencimento()
        End If
    End Sub

    ''' <summary>
    ''' Marks every visible row for settlement, allowed only when both the start and end period
    ''' checkboxes are ticked.
    ''' </summary>
    Private Sub marcartodos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles marcartodos.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If chkInicio.Checked = False Or chkFinal.Checked = False Then
            mensagem("Esta opção só pode ser usada se for selecionado um período inicial e final de consulta.")
            Exit Sub
        End If
        ' i runs over view positions and GetDataSourceRowIndex maps each to the underlying row;
        ' with a sorted grid, view row 0 may be data row 5, so rows hidden by a filter are never
        ' touched.
        For i = 0 To GridView1.RowCount - 1
            With DsDevFinanceiro.baixa_comissoes.Rows(GridView1.GetDataSourceRowIndex(i))
                .Item("baixa") = True
            End With
        Next
        ' AcceptChanges commits the flag edits locally so the table holds no pending
        ' modifications.
        DsDevFinanceiro.baixa_comissoes.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Clears the settlement mark on every visible row, using the same view-to-data mapping as
    ''' marcartodos.
    ''' </summary>
    Private Sub desmarcartodos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles desmarcartodos.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        For i = 0 To GridView1.RowCount - 1
            With DsDevFinanceiro.baixa_comissoes.Rows(GridView1.GetDataSourceRowIndex(i))
                .Item("baixa") = False
            End With
        Next
        DsDevFinanceiro.baixa_comissoes.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Settles every marked visible row with one date, removing from the table only rows whose
    ''' settlement call returned True.
    ''' </summary>
    Private Sub baixarmarcados_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles baixarmarcados.LinkClicked
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim wn_temmarcado As Integer = 0
        ' Stops at the first marked row; only the existence of one matters here.
        For i = 0 To GridView1.RowCount - 1
            With DsDevFinanceiro.baixa_comissoes.Rows(GridView1.GetDataSourceRowIndex(i))
                If .Item("baixa") = True Then
                    wn_temmarcado = 1
                    Exit For
                End If
            End With
        Next
        If wn_temmarcado = 0 Then
            mensagem("Não existe nenhum lançamento marcado para baixa.")
            Exit Sub
        End If
        wl_confirma = False
        wc_lblparcela = "Data da Baixa"
        wc_titparcela = "Baixa de Múltiplas Comissões"
        ' Today is only the dialog's default; the chosen date comes back in wd_dataparcela, which
        ' the confirmation and every settlement call use.
        wd_dataparcelapadrao = Today
        frmPegaDataParcela.ShowDialog()
        If wl_confirma = False Then
            Exit Sub
        End If
        Dim wResp As Integer
        wResp = MsgBox("Confirma baixa de múltiplas comissões com data de recebimento em " & Format(wd_dataparcela, "d") & " ?", MsgBoxStyle.YesNo, "Baixa Múltipla")
        If wResp = 7 Then
            Exit Sub
        End If
        Dim Resp As Boolean
        Dim crt As DataRow()
        Dim lst_baixados As New System.Collections.Generic.List(Of DataRow)
        Resp = True
        For i = 0 To GridView1.RowCount - 1
            With DsDevFinanceiro.baixa_comissoes.Rows(GridView1.GetDataSourceRowIndex(i))
                If .Item("baixa") = True Then
                    wn_indicegrid = .Item("indice")
                    Dim wl_ok As Boolean = True
                    ' Routing: ds 2 calls baixa_Extra; otherwise a nonzero chavefatura calls
                    ' baixa_pessoas and zero calls baixa_AutoRE.
                    If .Item("ds") = 2 Then
                        If baixa_Extra(wd_dataparcela) = False Then
                            Resp = False
                            wl_ok = False
                        End If
                    Else
                        If DsDevFinanceiro.baixa_comissoes_tb.Rows(wn_indicegrid)("chavefatura") <> 0 Then
                            If baixa_pessoas(wd_dataparcela) = False Then
                                Resp = False
                                wl_ok = False
                            End If
                        Else
                            If baixa_AutoRE(wd_dataparcela) = False Then
                                Resp = False
                                wl_ok = False
                            End If
                        End If
                    End If
                    ' Settled rows are collected rather than deleted here because deleting inside
                    ' this loop would shift the visible positions still to be visited.
                    If wl_ok = True Then
                        lst_baixados.Add(DsDevFinanceiro.baixa_comissoes.Rows(GridView1.GetDataSourceRowIndex(i)))
                    End If
                End If
            End With
        Next
        Try
            ' Select with no filter returns every row in the table, not only the rows shown in the
            ' grid. Only marked rows whose settlement returned True are removed locally.
            crt = DsDevFinanceiro.baixa_comissoes.Select
            For i = 0 To crt.GetUpperBound(0)
                ' Example: three marked rows where the second call returns False leaves two rows
                ' deleted, the second still marked, and Resp False for the closing message.
                If crt(i)("baixa") = True AndAlso lst_baixados.Contains(crt(i)) Then
                    crt(i).Delete()
                End If
            Next
            DsDevFinanceiro.baixa_comissoes.AcceptChanges()
        Catch ex As Exception
        End Try
        ' Focus moves to the first remaining row, since the previously focused row may have been
        ' deleted.
        If GridView1.RowCount > 0 Then
            GridView1.ClearSelection()
            GridView1.FocusedRowHandle = 0
            GridView1.SelectRow(0)
            GridView1.Focus()
        End If
        If Resp = False Then
            mensagem("Não foi possível baixar todas as comissões. Verifique as comissões não baixadas.")
        End If
    End Sub

    ''' <summary>
    ''' Opens the help form without blocking, passing this form's trimmed name through wc_formhelp.
    ''' </summary>
    Private Sub help_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles help.LinkClicked
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    ''' <summary>
    ''' Disposing the form closes it and releases its controls.
    ''' </summary>
    Private Sub sair_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles sair.LinkClicked
        Me.Dispose()
    End Sub

End Class
