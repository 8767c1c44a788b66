''' <summary>
''' Form that lists producers from the produtores table in a grid and launches their maintenance
''' actions. Load sizes and centres the form, then fills the typed dataset through the table adapter
''' on the shared connection cn. Each action reads codprod and nome from the focused row and passes
''' them, along with other values, to dialogs through shared variables set just before ShowDialog.
''' Actions that change the database (reordering, alphabetical renumbering, deletion, or a ficha
''' dialog that sets wl_confirma) end by calling carrega_produtores so the grid shows the stored
''' state. Deletion and alphabetical renumbering run inside one OleDb transaction on cn and roll
''' back on any error.
''' </summary>
Public Class frmProdutores

    Private Sub frmProdutores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' este form não foi redimensionado
        ' so redimensionas se a rezolucao do monitor for 1024 ou maior
        If wn_widthform > 1000 Then
            Me.Size = New Point(1000, 700)
        Else
            Me.Size = New Point(wn_widthform, wn_heightform)
        End If
        ' centraliza o form no parent
        Me.CenterToParent()
        ' carrega a grid
        carrega_produtores()
    End Sub
    Public Function carrega_produtores() As Boolean
        ' The shared connection is assigned before every Fill, so each reload after a change reads
        ' through cn.
        Me.ProdutoresTableAdapter1.Connection = cn
        Me.ProdutoresTableAdapter1.Fill(Me.DsetCadastro.produtores)
    End Function
    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' Dispose closes the form.
        Me.Dispose()
    End Sub
    Private Sub cmdEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndereco.Click
        ' An empty grid or a negative focused handle means there is no data row to act on, so the
        ' handler does nothing.
        If Me.GridView2.RowCount = 0 Then Exit Sub
        If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
        ' The address, phone and internet buttons differ only in wn_auxvarint: 2 here, 3 for
        ' phones and 4 for internet. wn_atalhosInicial is 3 in all three. Every shared value is
        ' set before ShowDialog, so it is in place when the quick-access dialog opens.
        wn_atalhosInicial = 3
        ' The table row is found through wn_linhadev(GridView2), not through FocusedRowHandle
        ' directly.
        wn_codcli = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("codprod")
        wc_subtituloatalhorapido = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("nome")
        wn_auxvarint = 2
        frmAtalhosrAPIDOS.ShowDialog()
    End Sub
    Private Sub cmdFones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFones.Click
        If Me.GridView2.RowCount = 0 Then Exit Sub
        If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
        wn_atalhosInicial = 3
        wn_codcli = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("codprod")
        wc_subtituloatalhorapido = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("nome")
        wn_auxvarint = 3
        frmAtalhosrAPIDOS.ShowDialog()
    End Sub
    Private Sub cmdInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInternet.Click
        If Me.GridView2.RowCount = 0 Then Exit Sub
        If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
        wn_atalhosInicial = 3
        wn_codcli = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("codprod")
        wc_subtituloatalhorapido = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("nome")
        wn_auxvarint = 4
        frmAtalhosrAPIDOS.ShowDialog()
    End Sub
    Private Sub cmdEnviarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviarEmail.Click
        If Me.GridView2.RowCount = 0 Then Exit Sub
        If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
        Dim cm As New System.Data.OleDb.OleDbCommand
        cm.Connection = cn
        ' The query reads only the address flagged padrao='S'. If several rows carry that flag,
        ' the first row the reader returns is used.
        cm.CommandText = "select internet from internetprodutor where codprod=@pcodprod and padrao='S'"
        cm.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        cm.Parameters("pcodprod").Value = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("codprod")
        abrir_cn()
        Dim dr_local As System.Data.OleDb.OleDbDataReader = cm.ExecuteReader
        ' No default address means no row, so the user is told and no mail client is started.
        If dr_local.Read Then
            Try
                ' Navigating to a mailto: address hands it to the machine's mail client. Any
                ' exception is shown as a message that a mail program must be installed.
                Outlook.Navigate("mailto:" + dr_local.GetString(0))
            Catch ex As Exception
                mensagem("Para utilizar este recurso, você deve ter um programa de envio de email instalado e configurado corretamente em seu computador, como por exemplo o Outlook ou Outlook Express.")
            End Try
        Else
            mensagem("Produtor não tem email padrão cadastrado.")
        End If
        ' The connection opened by abrir_cn is closed on both branches.
        cn.Close()
    End Sub
    Private Sub cmdCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCima.Click
        If Me.GridView2.RowCount = 0 Then Exit Sub
        If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
        ' Reordering is refused while any column filter is active, and the user is asked to clear
        ' the filters first.
        If Me.GridView2.FilteredColumnsCount <> 0 Then
            mensagem("Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim wn_linha As Integer = Me.GridView2.FocusedRowHandle
        ' The helper receives the table, key column codprod, order column ordem, table name and
        ' focused handle. On True the grid is reloaded and focus follows the moved row one
        ' position up. For example, wn_reg_move 5 focuses handle 4.
        If move_para_cima_dev(Me.DsetCadastro.produtores, "codprod", "ordem", "produtores", wn_linha) = True Then
            carrega_produtores()
            Me.GridView2.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub
    Private Sub cmdBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click
        If Me.GridView2.RowCount = 0 Then Exit Sub
        If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
        If Me.GridView2.FilteredColumnsCount <> 0 Then
            mensagem("Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim wn_linha As Integer = Me.GridView2.FocusedRowHandle
        ' Mirror of the up button. After a successful move, focus goes to wn_reg_move + 1. For
        ' example, 5 becomes 6.
        If move_para_baixo_dev(Me.DsetCadastro.produtores, "codprod", "ordem", "produtores", wn_linha) = True Then
            carrega_produtores()
            Me.GridView2.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub
    Private Sub lstView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstView.MouseClick
        Dim wc_var As String = ""
        Dim wn_i As Integer
        ' Only the first selected item's Tag is used. A click that selects nothing leaves wc_var
        ' empty, so no Case matches and nothing happens.
        For wn_i = 0 To Me.lstView.Items.Count - 1
            If lstView.Items(wn_i).Selected = True Then
                wc_var = lstView.Items(wn_i).Tag
                Exit For
            End If
        Next
        Select Case wc_var
            Case "lstFichaProdutor"
                If Me.GridView2.RowCount = 0 Then Exit Sub
                If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
                wn_codaux = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("codprod")
                ' wl_confirma is reset first, so the grid reloads only when the ficha dialog sets
                ' it True.
                wl_confirma = False
                frmProdutoresFicha.ShowDialog()
                If wl_confirma = True Then
                    carrega_produtores()
                End If
            Case "lstProdutorNovo"
                ' wn_codaux 0 opens the ficha with no existing producer code, unlike the edit
                ' case, which passes codprod.
                wn_codaux = 0
                wl_confirma = False
                frmProdutoresFicha.ShowDialog()
                If wl_confirma = True Then
                    carrega_produtores()
                End If
            Case "lstExcluirProdutor"
                If Me.GridView2.RowCount = 0 Then Exit Sub
                If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
                ' Producers whose corretora column is "1" cannot be deleted.
                If Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("corretora").ToString = "1" Then
                    mensagem("Produtor CORRETORA não pode ser excluido.")
                    Exit Sub
                End If
                wn_codaux = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("codprod")
                ' Seven tables are checked in turn. The first one that references this codprod
                ' stops the deletion with its own message, so no delete command is built or run.
                If verifica_utilizacao("clientes", "produtor", wn_codaux) = True Then
                    mensagem("Produtor utilizado como responsável por ficha de cliente. Não pode ser excluído.")
                    Exit Sub
                End If
                If verifica_utilizacao("seg_proposta", "codprod", wn_codaux) = True Then
                    mensagem("Produtor utilizado como responsável por proposta de seguro. Não pode ser excluído.")
                    Exit Sub
                End If
                If verifica_utilizacao("com_parcelas", "codprodextra", wn_codaux) = True Then
                    mensagem("Produtor utilizado em lancamento comissão. Não pode ser excluído.")
                    Exit Sub
                End If
                If verifica_utilizacao("com_rateio", "codprod", wn_codaux) = True Then
                    mensagem("Produtor utilizado em rateio de comissão. Não pode ser excluído.")
                    Exit Sub
                End If
                If verifica_utilizacao("com_extra", "codprod", wn_codaux) = True Then
                    mensagem("Produtor utilizado em lançamento extras a receber. Não pode ser excluído.")
                    Exit Sub
                End If
                If verifica_utilizacao("com_extrato", "codprod", wn_codaux) = True Then
                    mensagem("Produtor utilizado em extrato de comissão. Não pode ser excluído.")
                    Exit Sub
                End If
                If verifica_utilizacao("seguradorascomissao", "codprod", wn_codaux) = True Then
                    mensagem("Produtor utilizado em configuração de comissão de Custo de Apólice. Não pode ser excluído.")
                    Exit Sub
                End If
                ' Confirmation is asked only after every reference check has passed. Answering No
                ' leaves the database untouched.
                If MsgBox("Pode excluir o produtor " & Trim(Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("nome").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir Produtor") = MsgBoxResult.No Then Exit Sub

                Dim cmExcDigital As New System.Data.OleDb.OleDbCommand
                cmExcDigital.Connection = cn
                ' origem=4 is the same origin number that lstDigitalProdutor passes to the digital
                ' archive dialog.
                cmExcDigital.CommandText = "delete from digital where origem=4 and codorigem=@pcodorigem"
                cmExcDigital.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
                cmExcDigital.Parameters("pcodorigem").Value = wn_codaux

                ' This command has no text of its own. excluir_arquivo_digital receives it with
                ' origin 4 and the producer code, and runs it inside the same transaction.
                Dim cm As New System.Data.OleDb.OleDbCommand
                cm.Connection = cn

                Dim cmExcProdutor As New System.Data.OleDb.OleDbCommand
                cmExcProdutor.Connection = cn
                cmExcProdutor.CommandText = "delete from produtores where codprod=@pcodprod"
                cmExcProdutor.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
                cmExcProdutor.Parameters("pcodprod").Value = wn_codaux

                Dim cmExcEnder As New System.Data.OleDb.OleDbCommand
                cmExcEnder.Connection = cn
                cmExcEnder.CommandText = "delete from enderecosprodutor where codprod=@pcodprod"
                cmExcEnder.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
                cmExcEnder.Parameters("pcodprod").Value = wn_codaux

                Dim cmExcFone As New System.Data.OleDb.OleDbCommand
                cmExcFone.Connection = cn
                cmExcFone.CommandText = "delete from fonesprodutor where codprod=@pcodprod"
                cmExcFone.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
                cmExcFone.Parameters("pcodprod").Value = wn_codaux

                Dim cmExcInternet As New System.Data.OleDb.OleDbCommand
                cmExcInternet.Connection = cn
                cmExcInternet.CommandText = "delete from internetprodutor where codprod=@pcodprod"
                cmExcInternet.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
                cmExcInternet.Parameters("pcodprod").Value = wn_codaux

                ' If the connection cannot be opened, erro_comum reports it and no transaction is
                ' started.
                Try
                    abrir_cn()
                Catch ex As Exception
                    erro_comum()
                    Exit Sub
                End Try
                ' OleDb refuses to execute a command on a connection with a pending local
                ' transaction unless that command's Transaction is set, so all six commands are
                ' enlisted.
                Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction
                cmExcDigital.Transaction = transacao
                cm.Transaction = transacao
                cmExcProdutor.Transaction = transacao
                cmExcEnder.Transaction = transacao
                cmExcFone.Transaction = transacao
                cmExcInternet.Transaction = transacao
                Try
                    ' The order is: digital archive helper, digital rows, producer, addresses,
                    ' phones, internet. Either all of them commit together or all of them are
                    ' rolled back.
                    excluir_arquivo_digital(cm, 4, wn_codaux)
                    cmExcDigital.ExecuteNonQuery()
                    cmExcProdutor.ExecuteNonQuery()
                    cmExcEnder.ExecuteNonQuery()
                    cmExcFone.ExecuteNonQuery()
                    cmExcInternet.ExecuteNonQuery()
                    transacao.Commit()
                    ' The connection is closed right after commit, before any file work.
                    cn.Close()
                    ' excluir arquivos de logotipo e assinatura digital
                    Try
                        ' The logo and signature files are removed only after the commit. Their
                        ' names come from the logoi and logoe columns of the row still loaded,
                        ' before carrega_produtores reloads the table. File errors are swallowed
                        ' so the deletion is still reported as done.
                        Dim arqlogoe As System.IO.FileInfo
                        Dim arqlogoi As New System.IO.FileInfo(wc_curdir + "\AssinaturaProdutor\" + Trim(Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("logoi").ToString))
                        If arqlogoi.Exists Then arqlogoi.Delete()
                        arqlogoe = New System.IO.FileInfo(wc_curdir + "\AssinaturaProdutor\" + Trim(Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("logoe").ToString))
                        If arqlogoe.Exists Then arqlogoe.Delete()
                    Catch ex As Exception
                    End Try
                    carrega_produtores()
                    mensagem("Produtor excluído")
                Catch ex As Exception
                    ' Any failure in the database steps undoes every delete in the transaction,
                    ' then erro_comum reports it.
                    transacao.Rollback()
                    erro_comum()
                End Try
            Case "lstAssinatura"
                If Me.GridView2.RowCount = 0 Then Exit Sub
                If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
                ' No shared variable is set here before the logo dialog opens.
                frmProdutoresLogotipo.ShowDialog()
            Case "lstDigitalProdutor"
                If Me.GridView2.RowCount = 0 Then Exit Sub
                If Me.GridView2.FocusedRowHandle < 0 Then Exit Sub
                ' Origin 4 and the producer code identify which digital records the archive dialog
                ' works on. The title, subtitle and calling form name are passed through shared
                ' variables as well.
                wn_digitalorigem = 4
                wn_digitalcodorigem = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("codprod")
                wc_tituloarqdigital = Me.DsetCadastro.produtores.Rows(wn_linhadev(GridView2))("nome")
                wc_formdigital = Me.Name
                wc_subarqdigital = "Utilize este arquivo digital para organizar os documentos referentes ao produtor selecionado."
                frmArqDigital.ShowDialog()
        End Select
    End Sub
    Private Sub cmdAlfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlfa.Click
        If MsgBox("Deseja colocar em ordem alfabética ?", MsgBoxStyle.YesNo, "Ordem Alfabética") = MsgBoxResult.No Then Exit Sub
        Dim dstw As New System.Data.DataSet
        dstw.Clear()
        Dim cm As New System.Data.OleDb.OleDbCommand
        cm.Connection = cn
        ' All producers are read in name order inside the transaction, so the read and the ordem
        ' updates see the same data.
        cm.CommandText = "select * from produtores order by nome"
        Dim da As New System.Data.OleDb.OleDbDataAdapter(cm)
        Dim cmOrdem As New System.Data.OleDb.OleDbCommand
        cmOrdem.Connection = cn
        cmOrdem.CommandText = "update produtores set ordem=@pordem where codprod=@pcodprod"
        cmOrdem.Parameters.Add("pordem", OleDb.OleDbType.Integer)
        cmOrdem.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' Both commands must carry the transaction for the same OleDb rule as in deletion.
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction
        cm.Transaction = transacao
        cmOrdem.Transaction = transacao
        Dim wn_i As Integer
        Try
            ' The connection is already open, so Fill leaves it open for the update loop.
            da.Fill(dstw)
            Dim dr As System.Data.DataRow
            For wn_i = 0 To dstw.Tables(0).Rows.Count - 1
                dr = dstw.Tables(0).Rows(wn_i)
                ' ordem is 1-based and follows name order. For example, producers named Ana, Bruno
                ' and Carlos get 1, 2 and 3. With no producers the loop does not run and the
                ' commit changes nothing.
                cmOrdem.Parameters("pordem").Value = wn_i + 1
                cmOrdem.Parameters("pcodprod").Value = dr("codprod")
                cmOrdem.ExecuteNonQuery()
                dr = Nothing
            Next
            transacao.Commit()
            cn.Close()
            carrega_produtores()
        Catch ex As Exception
            ' Any failed update rolls back all of them, so ordem is never left half renumbered.
            transacao.Rollback()
            erro_comum()
        End Try
    End Sub
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        ' botao_imprimir receives the grid control, the report title and False.
        botao_imprimir(Me.GridControl2, "Cadastro de Produtores", False)
    End Sub
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles pctHelp.Click
        ' wc_formhelp is set to the trimmed form name before the help form is shown. It opens
        ' without blocking this form.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
