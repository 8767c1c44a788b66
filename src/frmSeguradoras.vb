' Lists the seguradoras table in GridView2 and marks each row as configured when its codseg has
' rows in seguradorasfluxo or seguradorasramosfluxo. It passes the focused row to other forms
' through shared module-level variables such as wn_codcli, wn_codaux, wn_digitalcodorigem and
' wl_confirma. Each database step opens the shared connection cn through abrir_cn and closes it
' once the step succeeds. carrega_segs is the single reload path, called on load, after a reorder,
' after alphabetical ordering, after a deletion and after a confirmed ficha dialog. Deletion and
' alphabetical ordering run all their statements in one OleDbTransaction, so a failure rolls back
' every change.
Imports System.Data.OleDb
Imports System.Security.Permissions
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Public Class frmSeguradoras
    ''' <summary>
    ''' Caps the form at 1000 by 700 when the shared width wn_widthform exceeds 1000, and otherwise
    ''' uses wn_widthform and wn_heightform as given. A width of 1280 gives 1000x700, while 900
    ''' gives 900 by wn_heightform even if that height is above 700.
    ''' </summary>
    Private Sub frmSeguradoras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wn_widthform > 1000 Then
            Me.Size = New Point(1000, 700)
        Else
            Me.Size = New Point(wn_widthform, wn_heightform)
        End If
        Me.CenterToParent()
        carrega_segs()
    End Sub
    ''' <summary>
    ''' Reloads DsetCadastro.seguradoras, then sets unb_configurada on each row. The value is SIM
    ''' when the row's CODSEG has at least one row in seguradorasfluxo or, failing that, in
    ''' seguradorasramosfluxo, and "-" otherwise.
    ''' </summary>
    Function carrega_segs() As Boolean
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        ' TOP 1 keeps each probe to a single row because only existence matters. OleDb binds
        ' parameters by position, so the one added parameter feeds the single @pcodseg
        ' placeholder.
        cmd.CommandText = "select top 1 codseg from seguradorasfluxo where codseg=@pcodseg"
        cmd.Parameters.Add("pcodseg", OleDbType.Integer)
        Dim cmdr As New OleDbCommand
        cmdr.Connection = cn
        cmdr.CommandText = "select top 1 codseg from seguradorasramosfluxo where codseg=@pcodseg"
        cmdr.Parameters.Add("pcodseg", OleDbType.Integer)
        Dim reg As OleDbDataReader
        abrir_cn()
        ' The table adapter is pointed at the shared cn so that the fill and the per-row probes
        ' use the same connection, opened just above.
        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)
        Dim wl_achou As Boolean
        ' Each row costs one or two queries, so a table of N rows makes between N and 2N round
        ' trips.
        For l As Integer = 0 To DsetCadastro.seguradoras.Rows.Count - 1
            With DsetCadastro.seguradoras.Rows(l)
                wl_achou = False
                cmd.Parameters("pcodseg").Value = .Item("CODSEG")
                reg = cmd.ExecuteReader
                If reg.Read Then
                    wl_achou = True
                End If
                ' Each reader is closed before the next ExecuteReader because an OleDb connection
                ' allows only one open data reader at a time.
                reg.Close()
                ' The second table is queried only when the first found nothing, so a codseg
                ' present in seguradorasfluxo never reaches seguradorasramosfluxo.
                If wl_achou = False Then
                    cmdr.Parameters("pcodseg").Value = .Item("CODSEG")
                    reg = cmdr.ExecuteReader
                    If reg.Read Then
                        wl_achou = True
                    End If
                    reg.Close()

                End If
                If wl_achou Then
                    .Item("unb_configurada") = "SIM"
                Else
                    .Item("unb_configurada") = "-"
                End If
            End With
        Next

        cn.Close()
        ' AcceptChanges marks the unb_configurada values just written as unchanged, so the table
        ' carries no pending edits after a reload.
        DsetCadastro.seguradoras.AcceptChanges()
    End Function

    ''' <summary>
    ''' Does nothing on an empty grid or when the focused handle is negative, as for a group row or
    ''' no focus. It then passes the focused row's codseg and descricao through shared variables
    ''' before opening frmAtalhosrAPIDOS modally. cmdFones and cmdInternet differ only in
    ''' wn_auxvarint.
    ''' </summary>
    Private Sub cmdEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndereco.Click
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        wn_atalhosInicial = 2
        ' The data table row is located through wn_linhadev(GridView2) rather than the raw focused
        ' handle. Every handler that reads the focused row uses this same lookup.
        wn_codcli = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("codseg")
        wc_subtituloatalhorapido = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("descricao")
        wn_auxvarint = 2
        frmAtalhosrAPIDOS.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same flow as cmdEndereco_Click, with wn_auxvarint set to 3 instead of 2.
    ''' </summary>
    Private Sub cmdFones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFones.Click
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        wn_atalhosInicial = 2
        wn_codcli = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("codseg")
        wc_subtituloatalhorapido = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("descricao")
        wn_auxvarint = 3
        frmAtalhosrAPIDOS.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same flow as cmdEndereco_Click, with wn_auxvarint set to 4.
    ''' </summary>
    Private Sub cmdInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInternet.Click
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        wn_atalhosInicial = 2
        wn_codcli = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("codseg")
        wc_subtituloatalhorapido = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("descricao")
        wn_auxvarint = 4
        frmAtalhosrAPIDOS.ShowDialog()
    End Sub

    ''' <summary>
    ''' Looks up the focused row's internetseguradora entry flagged padrao='S' and navigates the
    ''' Outlook control to a mailto: address built from it. If several entries are flagged, only the
    ''' first row read is used.
    ''' </summary>
    Private Sub cmdEnviarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnviarEmail.Click
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select internet from internetseguradora where codseg=@pcodseg and padrao='S'"
        cmd.Parameters.Add("pcodseg", OleDbType.Integer)
        cmd.Parameters("pcodseg").Value = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("codseg")
        Dim reg As OleDbDataReader
        abrir_cn()
        reg = cmd.ExecuteReader
        If reg.Read Then
            ' A navigation failure is shown as a message about the mail program instead of letting
            ' the exception escape.
            Try
                Me.Outlook.Navigate("mailto:" & reg.GetString(0))
            Catch ex As Exception
                mensagem("Para utilizar este recurso, você deve ter um programa de envio de email instalado" & _
                         " e configurado corretamente em seu computador, como por exemplo o Outlook ou Outlook Express.")
            End Try
        Else
            ' No flagged row gives a message only; the connection is still closed below.
            mensagem("Seguradora não tem email padrão cadastrado.")
        End If
        cn.Close()
    End Sub

    ''' <summary>
    ''' The focused grid handle is handed to the move helper as the current position. Any active
    ''' column filter blocks the move, because a nonzero FilteredColumnsCount converts to True.
    ''' </summary>
    Private Sub cmdCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCima.Click
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If GridView2.FilteredColumnsCount Then
            mensagem("Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim wn_linha_atual As Integer = GridView2.FocusedRowHandle
        ' When move_para_cima_dev reports success, the table is reloaded and focus is set one
        ' above wn_reg_move. For example, a wn_reg_move of 5 focuses handle 4.
        If move_para_cima_dev(DsetCadastro.seguradoras, "codseg", "ordem", "seguradoras", wn_linha_atual) Then
            carrega_segs()
            GridView2.FocusedRowHandle = wn_reg_move - 1
        End If
    End Sub

    Private Sub cmdBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBaixo.Click
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If GridView2.FilteredColumnsCount Then
            mensagem("Para ordenar não deve haver nenhum tipo de filtro.")
            Exit Sub
        End If
        Dim wn_linha_atual As Integer = GridView2.FocusedRowHandle
        ' Mirror of the upward move: on success, focus lands at wn_reg_move + 1, so 5 becomes 6.
        If move_para_baixo_dev(DsetCadastro.seguradoras, "codseg", "ordem", "seguradoras", wn_linha_atual) Then
            carrega_segs()
            GridView2.FocusedRowHandle = wn_reg_move + 1
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on the Tag of the first selected item in lstView. When nothing is selected,
    ''' wc_chave stays empty and no case runs.
    ''' </summary>
    Private Sub lstView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstView.MouseClick
        Dim wc_chave As String
        wc_chave = ""
        For i As Integer = 0 To lstView.Items.Count - 1
            If lstView.Items(i).Selected = True Then
                wc_chave = lstView.Items(i).Tag
                Exit For
            End If
        Next
        Select Case wc_chave
            Case "lstFichaSeguradora"
                If GridView2.RowCount = 0 Then
                    Exit Sub
                End If
                If GridView2.FocusedRowHandle < 0 Then
                    Exit Sub
                End If
                ' The focused codseg goes to the ficha through wn_codaux. wl_confirma is reset
                ' first, so only a confirming dialog triggers the reload.
                wn_codaux = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("codseg")
                wl_confirma = False
                frmSeguradorasFicha.ShowDialog()
                If wl_confirma Then
                    carrega_segs()
                End If
            Case "lstSeguradoraNova"
                ' Opens the same ficha with wn_codaux set to 0 instead of a row's codseg. This
                ' case does not require the grid to have rows.
                wn_codaux = 0
                wl_confirma = False
                frmSeguradorasFicha.ShowDialog()
                If wl_confirma Then
                    carrega_segs()
                End If
            ' Deletion passes a chain of guards in this order, each one exiting with a message:
            ' the codigosusep literal, use in seg_proposta, impostos, sinistro_terceiros or
            ' seguradoras_agenda, at least two rows in seguradoras, and a Yes/No confirmation.
            ' Only after all of them pass are the delete commands built.
            Case "lstExcluirSeguradora"
                If GridView2.RowCount = 0 Then
                    Exit Sub
                End If
                If GridView2.FocusedRowHandle < 0 Then
                    Exit Sub
                End If
                wn_codaux = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("codseg")
                ' A row whose codigosusep equals this literal is never deleted here.
                If DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("codigosusep") = "05312" Then
                    mensagem("Esta Seguradora tem configurações internas de comissão. Não pode ser excluída.")
                    Exit Sub
                End If
                If verifica_utilizacao("seg_proposta", "codseg", wn_codaux) Then
                    mensagem("Seguradora utilizada em proposta de seguro. Não pode ser excluída.")
                    Exit Sub
                End If
                If verifica_utilizacao("impostos", "codseg", wn_codaux) Then
                    mensagem("Seguradora utilizada em lançamento de impostos. Não pode ser excluída.")
                    Exit Sub
                End If
                If verifica_utilizacao("sinistro_terceiros", "codseg", wn_codaux) Then
                    mensagem("Seguradora utilizada em informações de sinistro de terceiro. Não pode ser excluída.")
                    Exit Sub
                End If
                If verifica_utilizacao("seguradoras_agenda", "codseg", wn_codaux) Then
                    mensagem("Seguradora possui agenda de contatos. Não pode ser excluída.")
                    Exit Sub
                End If
                ' Counts every seguradoras row on its own open and close. A count of 1 or less
                ' stops the deletion, so this path cannot empty the table.
                Dim cmdr As New OleDbCommand
                Dim wn_registros As Integer = 0
                cmdr.Connection = cn
                cmdr.CommandText = "select count(codseg) as total from seguradoras"
                abrir_cn()
                wn_registros = cmdr.ExecuteScalar
                cn.Close()
                If wn_registros <= 1 Then
                    mensagem("Está é a última seoguradora cadastrada. Deve haver pelo menos uma seguradora cadastrada.")
                    Exit Sub
                End If
                If MsgBox("Pode excluir o seguradora " & Trim(DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("descricao")) & " ?", MsgBoxStyle.YesNo, "Excluir Seguradora") = MsgBoxResult.No Then
                    Exit Sub
                End If
                Dim cmddigseg As New OleDbCommand
                cmddigseg.Connection = cn
                ' Digital records with origem 2, the same origin used by the lstDigitalSeguradora
                ' case, are removed for this codseg along with the row.
                cmddigseg.CommandText = "delete from digital where origem=2 and codorigem=@pcodorigem"
                cmddigseg.Parameters.Add("pcodorigem", OleDbType.Integer)
                cmddigseg.Parameters("pcodorigem").Value = wn_codaux
                ' cmddigit is handed to excluir_arquivo_digital together with origin 2 and the
                ' codseg.
                Dim cmddigit As New OleDbCommand
                cmddigit.Connection = cn

                Dim cmdseg As New OleDbCommand
                cmdseg.Connection = cn
                cmdseg.CommandText = "delete from seguradoras where codseg=@pcodseg"
                cmdseg.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdseg.Parameters("pcodseg").Value = wn_codaux
                Dim cmdper As New OleDbCommand
                cmdper.Connection = cn
                cmdper.CommandText = "delete from perfil_seguradora where codseg=@pcodseg"
                cmdper.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdper.Parameters("pcodseg").Value = wn_codaux
                Dim cmdends As New OleDbCommand
                cmdends.Connection = cn
                cmdends.CommandText = "delete from enderecosseguradora where codseg=@pcodseg"
                cmdends.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdends.Parameters("pcodseg").Value = wn_codaux
                Dim cmdfones As New OleDbCommand
                cmdfones.Connection = cn
                cmdfones.CommandText = "delete from fonesseguradora where codseg=@pcodseg"
                cmdfones.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdfones.Parameters("pcodseg").Value = wn_codaux
                Dim cmdinterseg As New OleDbCommand
                cmdinterseg.Connection = cn
                cmdinterseg.CommandText = "delete from internetseguradora where codseg=@pcodseg"
                cmdinterseg.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdinterseg.Parameters("pcodseg").Value = wn_codaux
                Dim cmdseguradorascomissao As New OleDbCommand
                cmdseguradorascomissao.Connection = cn
                cmdseguradorascomissao.CommandText = "delete from seguradorascomissao where codseg=@pcodseg"
                cmdseguradorascomissao.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdseguradorascomissao.Parameters("pcodseg").Value = wn_codaux
                Dim cmdsegfluxo As New OleDbCommand
                cmdsegfluxo.Connection = cn
                cmdsegfluxo.CommandText = "delete from seguradorasfluxo where codseg=@pcodseg"
                cmdsegfluxo.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdsegfluxo.Parameters("pcodseg").Value = wn_codaux
                Dim cmdsegramos As New OleDbCommand
                cmdsegramos.Connection = cn
                cmdsegramos.CommandText = "delete from seguradorasramosfluxo where codseg=@pcodseg"
                cmdsegramos.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdsegramos.Parameters("pcodseg").Value = wn_codaux
                Dim cmdsegextra As New OleDbCommand
                cmdsegextra.Connection = cn
                cmdsegextra.CommandText = "delete from seguradorasextra where codseg=@pcodseg"
                cmdsegextra.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdsegextra.Parameters("pcodseg").Value = wn_codaux
                Dim cmdgrades As New OleDbCommand
                cmdgrades.Connection = cn
                cmdgrades.CommandText = "delete from grades where codseg=@pcodseg"
                cmdgrades.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdgrades.Parameters("pcodseg").Value = wn_codaux
                Dim cmdgradescomissao As New OleDbCommand
                cmdgradescomissao.Connection = cn
                ' The grades rows are read before grades is deleted, so each chavegrade is still
                ' available to drive the gradescomissao deletes afterwards.
                Dim cmdselgrades As New OleDbCommand
                cmdselgrades.Connection = cn
                cmdselgrades.CommandText = "select * from grades where codseg=@pcodseg"
                cmdselgrades.Parameters.Add("pcodseg", OleDbType.Integer)
                cmdselgrades.Parameters("pcodseg").Value = wn_codaux
                cmdgradescomissao = New OleDbCommand
                cmdgradescomissao.Connection = cn
                cmdgradescomissao.CommandText = "delete from gradescomissao where chavegrade=@pchavegrade"
                cmdgradescomissao.Parameters.Add("pchavegrade", OleDbType.Integer)
                Dim wDa As New OleDbDataAdapter
                Dim wDs As New DataSet
                ' If the connection cannot be opened nothing has changed yet, so the handler
                ' reports the error and exits.
                Try
                    abrir_cn()
                Catch ex As Exception
                    erro_comum()
                    Exit Sub
                End Try
                Dim transacao As OleDbTransaction
                ' Every command is enlisted in the transaction because OleDb refuses to run a
                ' command without its Transaction set while the connection has a pending
                ' transaction.
                transacao = cn.BeginTransaction()
                cmddigseg.Transaction = transacao
                cmddigit.Transaction = transacao
                cmdseg.Transaction = transacao
                cmdper.Transaction = transacao
                cmdends.Transaction = transacao
                cmdfones.Transaction = transacao
                cmdinterseg.Transaction = transacao
                cmdseguradorascomissao.Transaction = transacao
                cmdsegfluxo.Transaction = transacao
                cmdsegramos.Transaction = transacao
                cmdsegextra.Transaction = transacao
                cmdgrades.Transaction = transacao
                cmdselgrades.Transaction = transacao
                cmdgradescomissao.Transaction = transacao
                Try
                    ' Order matters. The digital removal and the grades read run first, then the
                    ' row deletes, and finally the gradescomissao deletes use keys captured in wDs
                    ' even though the grades rows are already gone. For example, three grades rows
                    ' for the codseg give three gradescomissao deletes, one per chavegrade.
                    excluir_arquivo_digital(cmddigit, 2, wn_codaux)
                    wDa = New OleDbDataAdapter(cmdselgrades)
                    wDa.Fill(wDs)
                    cmddigseg.ExecuteNonQuery()
                    cmdseg.ExecuteNonQuery()
                    cmdper.ExecuteNonQuery()
                    cmdends.ExecuteNonQuery()
                    cmdfones.ExecuteNonQuery()
                    cmdinterseg.ExecuteNonQuery()
                    cmdseguradorascomissao.ExecuteNonQuery()
                    cmdsegfluxo.ExecuteNonQuery()
                    cmdsegramos.ExecuteNonQuery()
                    cmdsegextra.ExecuteNonQuery()
                    cmdgrades.ExecuteNonQuery()
                    For i As Integer = 0 To wDs.Tables(0).Rows.Count - 1 Step 1
                        With wDs.Tables(0).Rows(i)
                            cmdgradescomissao.Parameters("pchavegrade").Value = .Item("chavegrade")
                            cmdgradescomissao.ExecuteNonQuery()
                        End With
                    Next
                    ' Commit comes before the reload, so carrega_segs no longer sees the deleted
                    ' row. An exception anywhere in the block rolls back every statement run
                    ' through the transaction.
                    transacao.Commit()
                    cn.Close()
                    carrega_segs()
                    mensagem("Seguradora excluída")
                Catch ex As Exception
                    transacao.Rollback()
                    erro_comum()
                End Try

            Case "lstConfiguraComissao"
                If GridView2.RowCount = 0 Then
                    Exit Sub
                End If
                If GridView2.FocusedRowHandle < 0 Then
                    Exit Sub
                End If
                ' After a confirmed commission dialog, the row's unb_configurada is set to SIM in
                ' memory only, with no reload from the database.
                wl_confirma = False
                frmSeguradorasComissao.ShowDialog()
                If wl_confirma Then
                    DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("unb_configurada") = "SIM"
                End If
            Case "lstExcecoes"
                If GridView2.RowCount = 0 Then
                    Exit Sub
                End If
                If GridView2.FocusedRowHandle < 0 Then
                    Exit Sub
                End If
                ' Two dialogs run in sequence, and frmSeguradorasComissaoRamo opens only if
                ' frmRamosSelecionar confirmed. wl_confirma is reset between them, so the second
                ' dialog's own answer decides whether unb_configurada becomes SIM.
                wl_confirma = False
                frmRamosSelecionar.ShowDialog()
                If wl_confirma Then
                    wl_confirma = False
                    frmSeguradorasComissaoRamo.ShowDialog()
                    If wl_confirma Then
                        DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("unb_configurada") = "SIM"
                    End If
                End If
            Case "lstExtra"
                If GridView2.RowCount = 0 Then
                    Exit Sub
                End If
                If GridView2.FocusedRowHandle < 0 Then
                    Exit Sub
                End If
                ' Opens only when a row is focused; like the agenda case below, it sets no shared
                ' variable and does not reload afterwards.
                frmComissaoExtra.ShowDialog()
            Case "lstAgenda"
                If GridView2.RowCount = 0 Then
                    Exit Sub
                End If
                If GridView2.FocusedRowHandle < 0 Then
                    Exit Sub
                End If
                frmSeguradorasAgenda.ShowDialog()
            Case "lstDigitalSeguradora"
                If GridView2.RowCount = 0 Then
                    Exit Sub
                End If
                If GridView2.FocusedRowHandle < 0 Then
                    Exit Sub
                End If
                ' Origin 2 here matches the origem=2 rows removed on deletion. The codseg, title,
                ' form name and subtitle all travel through shared variables before frmArqDigital
                ' opens.
                wn_digitalorigem = 2
                wn_digitalcodorigem = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("codseg")
                wc_tituloarqdigital = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView2)).Item("descricao")
                wc_formdigital = Me.Name
                wc_subarqdigital = "Utilize este arquivo digital para organizar os documentos referentes a seguradora selecionada."
                frmArqDigital.ShowDialog()
        End Select
    End Sub
    ''' <summary>
    ''' Renumbers ordem for every seguradoras row in descricao order, starting at 1; rows whose
    ''' descricao sorts as A, B, C receive ordem 1, 2, 3. The read and all the updates share one
    ''' transaction, so a failure leaves the previous order in place.
    ''' </summary>
    Private Sub cmdAlfa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlfa.Click
        If MsgBox("Deseja colocar em ordem alfabética ?", MsgBoxStyle.YesNo, "Ordem Alfabética") = MsgBoxResult.No Then Exit Sub
        Dim wDs As New DataSet
        wDs.Clear()
        Dim wDa As New OleDbDataAdapter
        Dim cmd As New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from seguradoras order by descricao"
        Dim cmdup As New OleDbCommand
        cmdup.Connection = cn
        cmdup.CommandText = "update seguradoras set ordem=@pordem where codseg=@pcodseg"
        cmdup.Parameters.Add("pordem", OleDbType.Integer)
        cmdup.Parameters.Add("pcodseg", OleDbType.Integer)
        Dim transacao As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        transacao = cn.BeginTransaction()
        ' The select is enlisted too, because the adapter's Fill runs on the same connection while
        ' the transaction is pending.
        cmd.Transaction = transacao
        cmdup.Transaction = transacao
        Try
            wDa = New OleDbDataAdapter(cmd)
            wDa.Fill(wDs)
            For i As Integer = 0 To wDs.Tables(0).Rows.Count - 1 Step 1
                With wDs.Tables(0).Rows(i)

                    ' The loop index is zero-based, so i + 1 makes ordem start at 1.
                    cmdup.Parameters("pordem").Value = i + 1
                    cmdup.Parameters("pcodseg").Value = .Item("codseg")
                    cmdup.ExecuteNonQuery()
                End With
            Next
            transacao.Commit()
            ' The connection is closed before carrega_segs, which opens it again through abrir_cn.
            cn.Close()
            carrega_segs()
        Catch ex As Exception
            ' Rollback restores every ordem value updated so far; no reload happens, so the grid
            ' keeps its current contents.
            transacao.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        ' Disposing closes the form, and a disposed form instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Passes the trimmed form name through the shared wc_formhelp variable, then shows frmHelp
        ' without blocking this form.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub


End Class
