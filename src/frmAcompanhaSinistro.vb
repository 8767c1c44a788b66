' Lists insurance claim processes for a chosen date range in a grid and offers actions on the
' focused process: edit, view, view history, attach digital files, delete, print a claim notice
' and print the history. filtrar_processos loads the typed claim table and enriches each row
' through item_sinistro, which returns the item description and leaves the loss and deductible
' sums in two form fields. Most actions first check the grid has a focused row, then read that row
' through wn_linhadev(GridView1) and hand its keys to other forms through shared variables. The
' print routines open the connection, load helper tables into ds, close it, then copy the data
' into a fresh dsSinistro that feeds a report preview.
Imports DevExpress.XtraEditors
Public Class frmAcompanhaSinistro
    Dim wn_total As Single
    ''' <summary>
    ''' Loss and deductible sums for the row being processed, written by item_sinistro as a side
    ''' effect and read right after by filtrar_processos, which resets both to 0 before each call so
    ''' a claim with no loss rows does not inherit the previous claim's totals.
    ''' </summary>
    Dim wn_prejuizo As Double
    Dim wn_franquia As Double
    ''' <summary>
    ''' Holds the helper tables created by criar_tabela and loaded by carrega_tabela; its
    ''' "parametros" table also supplies the header name used by the report routines and by
    ''' cmdTabela_Click.
    ''' </summary>
    Dim ds As New DataSet

    ''' <summary>
    ''' Sizes and centres the form, loads the workshop lookup, prepares the parameters table, sets a
    ''' default range of the last month up to today and runs the first filter, so the grid is filled
    ''' when the form appears.
    ''' </summary>
    Private Sub frmAcompanhaSinistro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        ' The table adapter is pointed at the shared connection before Fill, so it uses the same
        ' database as the rest of the form.
        Me.Oficinas_sinistroTableAdapter.Connection = cn
        Me.Oficinas_sinistroTableAdapter.Fill(Me.DsSinistro.oficinas_sinistro)
        ' Only the table structure is prepared here; filtrar_processos fills it later, and only
        ' while it still has no rows.
        criar_tabela("parametros", ds)
        chkInicio.Checked = True
        chkFinal.Checked = True
        dteInicio.Enabled = True
        dteFinal.Enabled = True
        ' Both bounds are enabled and set here, so the first filtrar_processos call uses a
        ' one-month window ending today.
        dteInicio.EditValue = Today.AddMonths(-1)
        dteFinal.EditValue = Today
        filtrar_processos()
    End Sub

    ''' <summary>
    ''' Checks a date only when its checkbox is ticked, because an unticked bound is replaced inside
    ''' filtrar_processos and its editor value is ignored.
    ''' </summary>
    Private Sub cmdFiltrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltrar.Click
        If chkInicio.Checked Then
            If dteInicio.EditValue = Nothing Then
                mensagem("Data de início do período inválida.")
                dteInicio.Focus()
                Exit Sub
            End If

        End If
        If chkFinal.Checked Then
            If dteFinal.EditValue = Nothing Then
                mensagem("Data de final do período inválida.")
                dteFinal.Focus()
                Exit Sub
            End If
        End If
        filtrar_processos()

    End Sub
    ''' <summary>
    ''' Loads the processes inside the date range and computes each row's item description and gross
    ''' and net loss. The connection is opened here and closed in Finally, so every caller gets a
    ''' closed connection back even when a query throws. The return value is always True.
    ''' </summary>
    Function filtrar_processos()
        Dim wd_inicio As Date
        Dim wd_final As Date
        ' An unticked bound becomes a far past or far future date, so that side of the range
        ' places no limit on the query.
        If chkInicio.Checked Then
            wd_inicio = dteInicio.DateTime
        Else
            wd_inicio = CDate("01/01/1850")
        End If
        If chkFinal.Checked Then
            wd_final = dteFinal.DateTime
        Else
            wd_final = CDate("31/12/2150")
        End If
        abrir_cn()
        Try
        ' The parameters table is read from the database only the first time, while it is still
        ' empty; later filters reuse the loaded row.
        If ds.Tables("parametros").Rows.Count = 0 Then carrega_tabela("parametros", "parametros", "nome", ds)
        Me.Sinistro_processoTableAdapter.Connection = cn
        ' Users with the producer profile only see processes linked to their own producer code;
        ' every other profile sees all processes in the range.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            Me.Sinistro_processoTableAdapter.FillBy_produtor(Me.DsSinistro.sinistro_processo, wd_inicio, wd_final, stUsuario.CODPRODUTOR)
        Else
            Me.Sinistro_processoTableAdapter.Fill(Me.DsSinistro.sinistro_processo, wd_inicio, wd_final)
        End If
        Dim ln_sg As Integer
        ' Each row triggers two extra queries in item_sinistro, so the cost of this loop grows
        ' with the number of processes in the range.
        For ln_sg = 0 To DsSinistro.sinistro_processo.Rows.Count - 1
            With Me.DsSinistro.sinistro_processo.Rows(ln_sg)
                ' Reset before each call, because item_sinistro assigns the sums only when the
                ' claim has loss rows; without this a claim with none would show the previous
                ' row's values.
                wn_prejuizo = 0
                wn_franquia = 0
                ' item_sinistro returns the description and, on the open connection, also sets
                ' wn_prejuizo and wn_franquia, which the lines below read.
                Me.DsSinistro.sinistro_processo.Rows(ln_sg)("descricaoseguro") = item_sinistro(.Item("tiporamo"), .Item("chaveitem"), .Item("codramox"), .Item("codchavesinistro"))

                ' The net loss is gross minus deductible only when impactobonus is 0; any other
                ' value gives a net of 0. Example: loss 5000 and deductible 1200 give a net of
                ' 3800 when impactobonus is 0, and a net of 0 with a gross of 5000 when it is 1.
                If .Item("impactobonus") = 0 Then
                    Me.DsSinistro.sinistro_processo.Rows(ln_sg)("prejuizoliquido") = wn_prejuizo - wn_franquia
                Else
                    Me.DsSinistro.sinistro_processo.Rows(ln_sg)("prejuizoliquido") = 0
                End If
                Me.DsSinistro.sinistro_processo.Rows(ln_sg)("prejuizobruto") = wn_prejuizo

            End With
        Next ln_sg
        Finally
            cn.Close()
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Builds a short description of the insured item for the branch type and sums the claim's loss
    ''' and deductible into wn_prejuizo and wn_franquia. It needs the connection to be already open.
    ''' A branch type other than "A", "R" or "P" returns an empty description, but the loss sums are
    ''' still read.
    ''' </summary>
    Function item_sinistro(ByVal wc_tiporamo As String, ByVal wn_chaveitem As Integer, ByVal wn_codramoaux As Integer, ByVal wn_chavesinistro As Integer) As String
        Dim cm_itemauto As OleDb.OleDbCommand
        Dim cm_prejuizo As OleDb.OleDbCommand
        Dim dr_itemauto As OleDb.OleDbDataReader
        Dim wc_item As String = ""
        cm_itemauto = New OleDb.OleDbCommand
        cm_itemauto.Connection = cn
        ' OLE DB binds parameters by position, so this single parameter feeds the one @pchaveitem
        ' placeholder in whichever item query the branch selects below.
        cm_itemauto.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cm_itemauto.Parameters("pchaveitem").Value = wn_chaveitem
        cm_prejuizo = New OleDb.OleDbCommand
        cm_prejuizo.Connection = cn
        ' The SUM query always returns one row; when the claim has no loss rows the sums come back
        ' as NULL.
        cm_prejuizo.CommandText = "select sum(prejuizo) as totprejuizo," & _
        "sum(franquia) as totfranquia from sinistro_prejuizo where chavesinistro=@pchavesinistro"
        cm_prejuizo.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        cm_prejuizo.Parameters("pchavesinistro").Value = wn_chavesinistro

        ' The item table depends on the branch type: "A" reads vehicles, "R" reads property items
        ' and "P" reads person items.
        Select Case wc_tiporamo
            Case "A"
                cm_itemauto.CommandText = "select descr,anofab,anomod,placa from seg_itensauto where chaveitem=@pchaveitem"
                dr_itemauto = cm_itemauto.ExecuteReader
                If dr_itemauto.Read Then
                    ' Format is description, years and plate; with descr "SEDAN", years 2010 and
                    ' 2011 and plate "ABC1D23" the text is "SEDAN - 2010/2011 - ABC1D23". The
                    ' years are read as 16-bit integers, so the columns must hold that type or the
                    ' read throws.
                    wc_item = dr_itemauto.GetString(0).ToString + " - " + dr_itemauto.GetInt16(1).ToString + "/" + dr_itemauto.GetInt16(2).ToString + " - " + dr_itemauto.GetString(3).ToString
                End If
                ' Each reader is closed before the next command runs on the same connection, which
                ' allows only one open reader at a time.
                dr_itemauto.Close()
            Case "R"
                cm_itemauto.CommandText = "select tipologradouro,logradouro,numero from seg_itensre where chaveitem=@pchaveitem"
                dr_itemauto = cm_itemauto.ExecuteReader
                If dr_itemauto.Read Then
                    ' Each address part is trimmed and joined with single spaces: street type,
                    ' street name and number.
                    wc_item = Trim(dr_itemauto.GetString(0).ToString) + " " + Trim(dr_itemauto.GetString(1).ToString) + " " + Trim(dr_itemauto.GetString(2).ToString)
                End If
                dr_itemauto.Close()
            Case "P"
                cm_itemauto.CommandText = "select titular from seg_itenspessoas where chaveitem=@pchaveitem"
                dr_itemauto = cm_itemauto.ExecuteReader
                If dr_itemauto.Read Then
                    ' For person items the description is just the holder's name.
                    wc_item = dr_itemauto.GetString(0)
                End If
                dr_itemauto.Close()

        End Select
        dr_itemauto = cm_prejuizo.ExecuteReader
        If dr_itemauto.Read Then
            ' Only the loss sum is checked for NULL; when it is NULL both fields keep the 0 set by
            ' the caller.
            If Not IsDBNull(dr_itemauto.GetValue(0)) Then
                wn_prejuizo = dr_itemauto.GetValue(0)
                wn_franquia = dr_itemauto.GetValue(1)
            End If
        End If
        dr_itemauto.Close()
        Return wc_item
    End Function

    ''' <summary>
    ''' The date editor is usable only while its bound is active, matching the check in
    ''' cmdFiltrar_Click.
    ''' </summary>
    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub

    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub

    ''' <summary>
    ''' Disposing the form closes it without any further action.
    ''' </summary>
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the history dialog for the focused process. It passes the client name and item
    ''' description, joined by a line break, plus the claim key through shared variables set before
    ''' the modal call.
    ''' </summary>
    Private Sub cmdHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHistorico.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' wn_linhadev(GridView1) gives the table row index for the focused grid row; every action
        ' handler in this form reads the process through it.
        With DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1))
            wc_titulosinistro = Trim(.Item("xnomecliente")) + Chr(13) + Chr(10) + Trim(.Item("descricaoseguro"))
            wn_auxvarint = .Item("CODCHAVESINISTRO")
        End With
        frmHistoricoSinistro.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the focused process and everything linked to it in one transaction, then reloads the
    ''' grid. All deletes use the same claim key, read from the focused row.
    ''' </summary>
    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Answering No leaves everything untouched, since no command has run yet.
        If MsgBox("Confirma exclusão do processo de sinsitro ?", MsgBoxStyle.YesNo, "Excluir Processo") = MsgBoxResult.No Then Exit Sub
        Dim cm_excdigital As New OleDb.OleDbCommand
        cm_excdigital.Connection = cn
        ' Digital records are stored under an origin code; 5 is the origin used for claim
        ' processes, the same value cmdDigital_Click sets before opening the digital file form.
        cm_excdigital.CommandText = "delete from digital where origem=5 and codorigem=@pcodorigem"
        cm_excdigital.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
        cm_excdigital.Parameters("pcodorigem").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("CODCHAVESINISTRO")

        ' This command gets only a connection here; excluir_arquivo_digital receives it together
        ' with origin 5 and the claim key before it is executed.
        Dim cm_selarqdigital As New OleDb.OleDbCommand
        cm_selarqdigital.Connection = cn

        Dim cm_excsinistro As New OleDb.OleDbCommand
        cm_excsinistro.Connection = cn
        cm_excsinistro.CommandText = "delete from sinistro_processo where chavesinistro=@pchavesinistro"
        cm_excsinistro.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        cm_excsinistro.Parameters("pchavesinistro").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("CODCHAVESINISTRO")

        Dim cm_exc_historico_sinistro As New OleDb.OleDbCommand
        cm_exc_historico_sinistro.Connection = cn
        cm_exc_historico_sinistro.CommandText = "delete from sinistro_historico where chavesinistro=@pchavesinistro"
        cm_exc_historico_sinistro.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        cm_exc_historico_sinistro.Parameters("pchavesinistro").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("CODCHAVESINISTRO")

        Dim cm_excterceiros As New OleDb.OleDbCommand
        cm_excterceiros.Connection = cn
        cm_excterceiros.CommandText = "delete from sinistro_terceiros where chavesinistro=@pchavesinistro"
        cm_excterceiros.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        cm_excterceiros.Parameters("pchavesinistro").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("CODCHAVESINISTRO")

        Dim cm_excprejuizos As New OleDb.OleDbCommand
        cm_excprejuizos.Connection = cn
        cm_excprejuizos.CommandText = "delete from sinistro_prejuizo where chavesinistro=@pchavesinistro"
        cm_excprejuizos.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        cm_excprejuizos.Parameters("pchavesinistro").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("CODCHAVESINISTRO")

        ' If the connection cannot be opened, the error is reported and the handler ends before
        ' any transaction starts.
        Dim tr_exctrans As OleDb.OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' Every command joins the same transaction, so a failure in any delete rolls back all of
        ' them and leaves the process intact.
        tr_exctrans = cn.BeginTransaction
        cm_excdigital.Transaction = tr_exctrans
        cm_selarqdigital.Transaction = tr_exctrans
        cm_excsinistro.Transaction = tr_exctrans
        cm_exc_historico_sinistro.Transaction = tr_exctrans
        cm_excterceiros.Transaction = tr_exctrans
        cm_excprejuizos.Transaction = tr_exctrans
        Try
            ' The digital file handling runs first, while the digital records for this process
            ' still exist; the table deletes follow and the digital rows are removed last.
            excluir_arquivo_digital(cm_selarqdigital, 5, DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("CODCHAVESINISTRO"))
            cm_excsinistro.ExecuteNonQuery()
            cm_exc_historico_sinistro.ExecuteNonQuery()
            cm_excterceiros.ExecuteNonQuery()
            cm_excprejuizos.ExecuteNonQuery()
            cm_excdigital.ExecuteNonQuery()
            cm_selarqdigital.ExecuteNonQuery()
            ' After the commit the deletes are final. A failure while closing or refreshing is
            ' reported in the inner handler and never reaches the rollback below.
            tr_exctrans.Commit()

            Try
                cn.Close()
                ' filtrar_processos opens the connection again, so closing it first returns it to
                ' the state that routine expects.
                filtrar_processos()
            Catch ex As Exception
                erro_comum()
            End Try
        Catch ex As Exception
            ' Any exception from the digital file handling or a delete undoes every change made in
            ' this transaction.
            tr_exctrans.Rollback()
            erro_comum()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit form for the focused process, chosen by branch type, and reloads the grid
    ''' only when the edit was confirmed.
    ''' </summary>
    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' wl_confirma is cleared before the dialog opens, so it is True afterwards only if it was
        ' set to True while the dialog was open.
        wl_confirma = False
        wc_auxoperacao = "A"
        ' The item, proposal and claim keys plus the branch data are copied into shared variables
        ' and stRamo before the dialog is opened.
        With DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1))
            wn_chaveitemsinistro = .Item("chaveitem")
            wn_chavepropostasinistro = .Item("codchaveproposta")
            wn_chavesinistro = .Item("codchavesinistro")
            stRamo.codramo = .Item("codramox")
            stRamo.tiporamo = .Item("tiporamo")
            stRamo.tiporamoitem = .Item("tiporamoitem")
        End With
        ' "N" marks this call as an edit; cmdConsulta_Click sets "S" for the view-only call.
        wc_consultaproposta = "N"
        If stRamo.tiporamo = "A" Then
            frmAberturaSinistro.ShowDialog()
        Else
            frmAberturaSinistroRE.ShowDialog()
        End If
        ' Without a confirmation the grid is left as it is, so cancelling the dialog costs no
        ' extra queries.
        If wl_confirma Then
            filtrar_processos()
        End If

    End Sub

    ''' <summary>
    ''' Same setup as cmdAlterar_Click with wc_consultaproposta set to "S"; since the form is opened
    ''' for viewing, the grid is not reloaded afterwards.
    ''' </summary>
    Private Sub cmdConsulta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConsulta.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wl_confirma = False
        wc_auxoperacao = "A"
        With DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1))
            wn_chaveitemsinistro = .Item("chaveitem")
            wn_chavepropostasinistro = .Item("codchaveproposta")
            wn_chavesinistro = .Item("codchavesinistro")
            stRamo.codramo = .Item("codramox")
            stRamo.tiporamo = .Item("tiporamo")
            stRamo.tiporamoitem = .Item("tiporamoitem")
        End With
        wc_consultaproposta = "S"
        If stRamo.tiporamo = "A" Then
            frmAberturaSinistro.ShowDialog()
        Else
            frmAberturaSinistroRE.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Auto processes ("A") print the vehicle notice; every other branch type prints the property
    ''' or person notice, which receives the type so it can pick its item table.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        If DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("tiporamo") = "A" Then
            imprime_sinistro_auto()
        Else
            imprime_sinistro_re(DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("tiporamo"))
        End If

    End Sub

    ''' <summary>
    ''' Prints the history of the focused process; the guards match the other actions, so nothing
    ''' happens without a focused row.
    ''' </summary>
    Private Sub cmdImprimirHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimirHistorico.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        imprime_historico()

    End Sub
    ''' <summary>
    ''' Builds and previews the claim notice for a vehicle process. The policy and vehicle header
    ''' comes from one join query, and the coverages from a second query. Process details, lookups,
    ''' losses and third parties come from carrega_tabela calls on the same open connection, which
    ''' is closed before the report data is assembled.
    ''' </summary>
    Function imprime_sinistro_auto()
        criar_tabela("cabec", ds)
        criar_tabela("parametros", ds)
        criar_tabela("processo", ds)
        criar_tabela("apoiorelacao", ds)
        criar_tabela("apoioecivil", ds)
        criar_tabela("oficinas", ds)
        criar_tabela("coberturas", ds)
        criar_tabela("terceiros", ds)
        criar_tabela("cores", ds)
        criar_tabela("prejuizo", ds)
        criar_tabela("seguradoras", ds)
        criar_tabela("apoiostatussinistro", ds)

        Dim vc_campositem As String
        Dim vc_camposclientes As String
        Dim cm_aux As OleDb.OleDbCommand
        Dim cm_campositens As OleDb.OleDbCommand
        Dim pc_select As String
        Dim pc_string As String
        Dim da_mov As OleDb.OleDbDataAdapter
        Dim ds_cabec As dsSinistro
        Dim rel_avisosinistroauto As rptAvisoSinistroAuto

        Dim wn_aux As Integer
        Dim wc_endereco As String
        Dim wn_seq As Integer
        Dim lin_ret As DataRow
        Dim wc_endoficina As String
        Dim wn_ind As Integer
        Dim wc_statusprocesso As String = ""
        ' Item and policy columns read from the vehicle, proposal, folder and insurer tables.
        vc_campositem = "seg_pasta.codramo as ramosinistro," & _
        "seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta," & _
        "seg_proposta.napolice,seg_proposta.nendosso,seg_itensauto.nitem," & _
        "seg_itensauto.bonus,seg_itensauto.vlfranquia,seg_itensauto.descr,seg_itensauto.anofab,seg_itensauto.anomod," & _
        "seg_itensauto.portas,seg_itensauto.placa,seg_itensauto.chassi,seg_itensauto.zerovf,seguradoras.descricao"
        vc_camposclientes = "clientes.nome,clientes.codcli,clientes.nascimento,clientes.ecivil,clientes.sexo,clientes.numerocnh,clientes.validadecnh,clientes.categoriacnh,clientes.pessoa"
        pc_select = "select " & vc_campositem & "," & vc_camposclientes
        cm_aux = New OleDb.OleDbCommand
        cm_aux.Connection = cn
        ' The joins are nested in parentheses, one inner join per level, linking vehicle to
        ' proposal, proposal to folder, folder to client and proposal to insurer. A missing link
        ' in any of them returns no header row.
        pc_string = " from (((seg_itensauto inner join seg_proposta on seg_itensauto.chaveproposta=seg_proposta.chaveproposta)" & _
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta)" & _
            " inner join clientes on seg_pasta.codcli=clientes.codcli)" & _
            " inner join seguradoras on seg_proposta.codseg=seguradoras.codseg" & _
            " where seg_itensauto.chaveitem=@pchaveitem"
        cm_aux.CommandText = pc_select & pc_string
        cm_aux.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cm_aux.Parameters("pchaveitem").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        ' The coverage query has two placeholders; parameters are added in the same order as the
        ' placeholders appear, since OLE DB binds by position.
        cm_campositens = New OleDb.OleDbCommand
        cm_campositens.Connection = cn
        cm_campositens.CommandText = "select seg_itenscobertura.*,coberturas.descr from seg_itenscobertura" & _
            " inner join coberturas on seg_itenscobertura.chavecobertura=coberturas.chavecobertura" & _
            " where seg_itenscobertura.codramo=@pcodramo" & _
            " and seg_itenscobertura.chaveitem=@pchaveitem" & _
            " order by coberturas.ordem"
        cm_campositens.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cm_campositens.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cm_campositens.Parameters("pcodramo").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codramox")
        cm_campositens.Parameters("pchaveitem").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        ' The connection stays open for both adapter fills and all the table loads below, and is
        ' closed once at the end.
        abrir_cn()

        da_mov = New OleDb.OleDbDataAdapter(cm_aux)
        da_mov.Fill(ds.Tables("cabec"))
        da_mov = New OleDb.OleDbDataAdapter(cm_campositens)
        da_mov.Fill(ds.Tables("coberturas"))

        ' The last argument of carrega_tabela_pint is the claim key, so the process, loss and
        ' third-party tables hold only this claim's rows; the other lookups are loaded whole and
        ' ordered by the column given.
        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela_pint("processo", "sinistro_processo", "chavesinistro", ds, "chavesinistro", DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codchavesinistro"))
        carrega_tabela("apoiorelacao", "apoiorelacao", "ordem", ds)
        carrega_tabela("apoioecivil", "apoioecivil", "ordem", ds)
        carrega_tabela("oficinas", "oficinas", "chaveoficina", ds)
        carrega_tabela("seguradoras", "seguradoras", "ordem", ds)
        carrega_tabela_pint("prejuizo", "sinistro_prejuizo", "chavesinistro", ds, "chavesinistro", DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codchavesinistro"))

        carrega_tabela_pint("terceiros", "sinistro_terceiros", "chaveterceiro", ds, "chavesinistro", DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codchavesinistro"))
        carrega_tabela("cores", "cores", "codcor", ds)
        carrega_tabela("apoiostatussinistro", "apoiostatussinistro", "codigo", ds)
        cn.Close()

        ' A new typed dataset is built for the report, so rows left from an earlier print never
        ' reach it.
        ds_cabec = New dsSinistro

        ' The notice uses the first header row returned; the cabec row being filled was added just
        ' below and is always index 0.
        With ds.Tables("cabec").Rows(0)
            ds_cabec.cabec.Rows.Add()
            ds_cabec.cabec.Rows(0).Item("nomecliente") = .Item("nome")
            ds_cabec.cabec.Rows(0).Item("vigencia") = formatdate(.Item("dtiniciovig")) + " a " + formatdate(.Item("dtfinalvig"))
            ds_cabec.cabec.Rows(0).Item("proposta") = .Item("nproposta")
            ds_cabec.cabec.Rows(0).Item("apolice") = .Item("napolice")
            ds_cabec.cabec.Rows(0).Item("endosso") = .Item("nendosso")
            ds_cabec.cabec.Rows(0).Item("item") = .Item("nitem")
            ' The bonus class is shown with a "CL." prefix, for example bonus 5 is printed as
            ' "CL.5".
            ds_cabec.cabec.Rows(0).Item("bonus") = "CL." & .Item("bonus")
            ds_cabec.cabec.Rows(0).Item("seguradora") = .Item("descricao")
            ds_cabec.cabec.Rows(0).Item("franquia") = Format(.Item("vlfranquia"), "###,##0.00")
            ds_cabec.cabec.Rows(0).Item("veiculo") = Trim(.Item("descr")) & " " & _
            .Item("anofab") & " " & .Item("anomod")
            ' A vehicle flagged as new gets " 0 KM" appended after its description and years.
            If .Item("zerovf") = True Then
                ds_cabec.cabec.Rows(0).Item("veiculo") = Trim(ds_cabec.cabec.Rows(0).Item("veiculo")) & " 0 KM"
            End If
            ds_cabec.cabec.Rows(0).Item("placa") = .Item("placa")
            ds_cabec.cabec.Rows(0).Item("chassi") = .Item("chassi")
        End With

        'dados do processo
        With ds.Tables("processo").Rows(0)
            ds_cabec.cabec.Rows(0).Item("dataaviso") = formatdate(.Item("dtaviso"))
            ds_cabec.cabec.Rows(0).Item("numeroaviso") = .Item("avisosinistro")
            ds_cabec.cabec.Rows(0).Item("numerovistoria") = .Item("vistoriasinistro")
            ds_cabec.cabec.Rows(0).Item("naturezasinistro") = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("xnatureza")
            ' impactobonus 0, 1 and 2 map to the three status texts; any other value adds an empty
            ' second line under the grid's status text.
            Select Case .Item("impactobonus")
                Case 0
                    wc_statusprocesso = "Apólice do Segurado Utilizada"
                Case 1
                    wc_statusprocesso = "Apólice do Terceiro Utilizada"
                Case 2
                    wc_statusprocesso = "Finalizado sem Indenização"

            End Select

            ds_cabec.cabec.Rows(0).Item("statusprocesso") = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("xstatus") & Chr(13) & Chr(10) & wc_statusprocesso
            ds_cabec.cabec.Rows(0).Item("datasinistro") = formatdate(.Item("dtsinistro"))

            If Not IsDBNull(.Item("horasinistro")) Then ds_cabec.cabec.Rows(0).Item("horasinistro") = .Item("horasinistro")
            ds_cabec.cabec.Rows(0).Item("numerobo") = .Item("numerobo")
            ds_cabec.cabec.Rows(0).Item("localbo") = .Item("localbo")

            ' The party at fault is coded S, T or I; any other code leaves the field unset. The
            ' tow field below works the same way with N, C and P.
            Select Case .Item("optculpado")
                Case "S"
                    ds_cabec.cabec.Rows(0).Item("culpado") = "SEGURADO"
                Case "T"
                    ds_cabec.cabec.Rows(0).Item("culpado") = "TERCEIRO"
                Case "I"
                    ds_cabec.cabec.Rows(0).Item("culpado") = "INDEFINIDO"
            End Select
            Select Case .Item("optguincho")
                Case "N"
                    ds_cabec.cabec.Rows(0).Item("guincho") = "NÃO"
                Case "C"
                    ds_cabec.cabec.Rows(0).Item("guincho") = "SIM, PELA CIA."
                Case "P"
                    ds_cabec.cabec.Rows(0).Item("guincho") = "SIM, PARTICULAR"
            End Select
            ds_cabec.cabec.Rows(0).Item("localsinistro") = .Item("localsinistro")
            ds_cabec.cabec.Rows(0).Item("descricaosinistro") = .Item("descrsinistro")
            ds_cabec.cabec.Rows(0).Item("danoscausados") = .Item("danossinistro")
            ' Code 0 means the driver is the insured person. Otherwise the relation lookup is
            ' scanned in full with no early exit, so if several rows share the code the last one
            ' wins.
            If .Item("co_codrelacao") = 0 Then
                ds_cabec.cabec.Rows(0).Item("relacaosegurado") = "O PRÓPRIO"
            Else
                For wn_aux = 0 To ds.Tables("apoiorelacao").Rows.Count - 1
                    If (ds.Tables("apoiorelacao").Rows(wn_aux).Item("codigo") = .Item("co_codrelacao")) Then
                        ds_cabec.cabec.Rows(0).Item("relacaosegurado") = ds.Tables("apoiorelacao").Rows(wn_aux).Item("descricao")
                    End If
                Next wn_aux
            End If
            ds_cabec.cabec.Rows(0).Item("nomecondutor") = .Item("co_nome")
            ds_cabec.cabec.Rows(0).Item("numerocnh") = .Item("co_cnh")
            If Not IsDBNull(.Item("co_validade")) Then ds_cabec.cabec.Rows(0).Item("validadecnh") = formatdate(.Item("co_validade"))
            ds_cabec.cabec.Rows(0).Item("categoriacnh") = .Item("co_categoria")
            If Not IsDBNull(.Item("co_nascimento")) Then ds_cabec.cabec.Rows(0).Item("nascimento") = formatdate(.Item("co_nascimento"))
            For wn_aux = 0 To ds.Tables("apoioecivil").Rows.Count - 1
                If (ds.Tables("apoioecivil").Rows(wn_aux).Item("codigo") = .Item("co_ecivil")) Then
                    ds_cabec.cabec.Rows(0).Item("estadocivil") = ds.Tables("apoioecivil").Rows(wn_aux).Item("descricao")
                End If
            Next wn_aux
            ' Any value other than "M" prints as female.
            If .Item("co_sexo") = "M" Then
                ds_cabec.cabec.Rows(0).Item("sexo") = "MASCULINO"
            Else
                ds_cabec.cabec.Rows(0).Item("sexo") = "FEMININO"
            End If
            ds_cabec.cabec.Rows(0).Item("fonescondutor") = .Item("co_fones")
            If Not IsDBNull(.Item("numdoc")) Then ds_cabec.cabec.Rows(0).Item("numdoc") = .Item("numdoc")
            If Not IsDBNull(.Item("emissaorg")) Then ds_cabec.cabec.Rows(0).Item("emissaorg") = formatdate(.Item("emissaorg"))
            If Not IsDBNull(.Item("orgaorg")) Then ds_cabec.cabec.Rows(0).Item("orgaorg") = .Item("orgaorg")
            If Not IsDBNull(.Item("mskcpf")) Then ds_cabec.cabec.Rows(0).Item("mskcpf") = .Item("mskcpf")

            ' The driver address is built only when an address type is set and non-zero; parts are
            ' trimmed and separated by single spaces, with CEP last.
            wc_endereco = ""
            If Not IsDBNull(.Item("codtipoendereco")) Then
                If .Item("codtipoendereco") <> 0 Then
                    wc_endereco = wc_endereco & Trim(.Item("TIPOLOGRADOURO")) & " "
                    wc_endereco = wc_endereco & Trim(.Item("LOGRADOURO")) & " "
                    wc_endereco = wc_endereco & Trim(.Item("NUMERO")) & " "
                    wc_endereco = wc_endereco & Trim(.Item("COMPLEMENTO")) & " "
                    wc_endereco = wc_endereco & Trim(.Item("BAIRRO")) & " "
                    wc_endereco = wc_endereco & Trim(.Item("CIDADE")) & " "
                    wc_endereco = wc_endereco & Trim(.Item("ESTADO")) & " "
                    wc_endereco = wc_endereco & Trim(.Item("CEP"))

                    ds_cabec.cabec.Rows(0).Item("endcondutor") = wc_endereco
                End If

            End If
            ds_cabec.cabec.Rows(0).Item("obs") = .Item("obssinistro")
            ds_cabec.cabec.Rows(0).Item("contatooficina") = .Item("contatooficina")
        End With


        'localiza a oficina envolvida no processo
        wc_endoficina = ""
        ' Finds the workshop whose key matches the process's workshop code and stops at the first
        ' match; with no match the workshop fields stay empty.
        If ds.Tables("oficinas").Rows.Count <> 0 Then
            For wn_seq = 0 To ds.Tables("oficinas").Rows.Count - 1
                If ds.Tables("oficinas").Rows(wn_seq).Item("chaveoficina") = ds.Tables("processo").Rows(0).Item("codoficina") Then
                    lin_ret = ds.Tables("oficinas").Rows(wn_seq)
                    wc_endoficina = lin_ret.Item("tipologradouro") & " " & lin_ret.Item("logradouro") & " " & lin_ret.Item("numero") & " " & lin_ret.Item("complemento")
                    wc_endoficina = Trim(wc_endoficina) & " " & lin_ret.Item("bairro") & " " & lin_ret.Item("cidade") & " " & lin_ret.Item("estado")
                    wc_endoficina = Trim(wc_endoficina)
                    ds_cabec.cabec.Rows(0).Item("nomeoficina") = lin_ret.Item("nomeoficina")
                    ds_cabec.cabec.Rows(0).Item("enderecooficina") = wc_endoficina
                    ds_cabec.cabec.Rows(0).Item("fonesoficina") = lin_ret.Item("fones")
                    ds_cabec.cabec.Rows(0).Item("emailoficina") = lin_ret.Item("email")
                    lin_ret = Nothing
                    Exit For
                End If
            Next wn_seq

        End If

        ' For each coverage a report row is added for every loss row with the same branch, item
        ' and coverage key. A coverage with no loss row is left out, and one with two loss rows
        ' appears twice.
        For wn_seq = 0 To ds.Tables("coberturas").Rows.Count - 1
            lin_ret = ds.Tables("coberturas").Rows(wn_seq)
            For wn_ind = 0 To ds.Tables("prejuizo").Rows.Count - 1
                If lin_ret.Item("codramo") = ds.Tables("prejuizo").Rows(wn_ind).Item("codramo") And _
                lin_ret.Item("chaveitem") = ds.Tables("prejuizo").Rows(wn_ind).Item("chaveitem") And _
                lin_ret.Item("chavecobertura") = ds.Tables("prejuizo").Rows(wn_ind).Item("chavecobertura") Then
                    ds_cabec.sinistro_coberturas.Rows.Add()
                    ds_cabec.sinistro_coberturas.Rows(ds_cabec.sinistro_coberturas.Rows.Count - 1).Item("nomecobertura") = lin_ret.Item("descr")
                    ' Amounts are formatted with two decimals and grouped thousands, using the
                    ' current culture's separators, so 1234567.5 becomes 1,234,567.50 in a culture
                    ' that uses a comma for grouping.
                    ds_cabec.sinistro_coberturas.Rows(ds_cabec.sinistro_coberturas.Rows.Count - 1).Item("valorsegurado") = Format(lin_ret.Item("valorsegurado"), "###,###,##0.00")
                    ds_cabec.sinistro_coberturas.Rows(ds_cabec.sinistro_coberturas.Rows.Count - 1).Item("franquia") = Format(ds.Tables("prejuizo").Rows(wn_ind).Item("franquia"), "###,###,##0.00")
                    ds_cabec.sinistro_coberturas.Rows(ds_cabec.sinistro_coberturas.Rows.Count - 1).Item("prejuizo") = Format(ds.Tables("prejuizo").Rows(wn_ind).Item("prejuizo"), "###,###,##0.00")
                End If
            Next

            lin_ret = Nothing
        Next wn_seq


        ' One report row is added per third party, so the typed table's index always equals
        ' wn_seq. wc_endoficina is reused here to build the vehicle text.
        For wn_seq = 0 To ds.Tables("terceiros").Rows.Count - 1
            lin_ret = ds.Tables("terceiros").Rows(wn_seq)
            ds_cabec.sinistro_terceiros.Rows.Add()
            ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("nome") = lin_ret.Item("nome")
            wc_endoficina = Trim(lin_ret.Item("veiculo"))
            ' A plate of "-" is treated as no plate and left out of the vehicle text.
            If Trim(lin_ret.Item("placa")) <> "-" Then
                wc_endoficina = wc_endoficina & " " & lin_ret.Item("placa")
            End If
            ' Colour code 1 adds no colour; any other code appends the first matching colour name.
            If lin_ret.Item("codcor") <> 1 Then
                For wn_ind = 0 To ds.Tables("cores").Rows.Count - 1
                    If ds.Tables("cores").Rows(wn_ind).Item("codcor") = lin_ret.Item("codcor") Then
                        wc_endoficina = wc_endoficina & " " & ds.Tables("cores").Rows(wn_ind).Item("nomecor")
                        Exit For
                    End If
                Next
            End If
            ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("veiculo") = wc_endoficina
            ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("fones") = lin_ret.Item("fones")
            If IsDBNull(lin_ret.Item("aviso")) Then
                ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("aviso") = ""
            Else
                ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("aviso") = lin_ret.Item("aviso")
            End If
            ' Insurer code 0 prints as not informed; otherwise the first insurer with that code is
            ' used, and with no match the field stays empty.
            If lin_ret.Item("codseg") = 0 Then
                ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("seguradora") = "NÃO INFORMADO"
            Else
                For wn_ind = 0 To ds.Tables("seguradoras").Rows.Count - 1
                    If ds.Tables("seguradoras").Rows(wn_ind).Item("codseg") = lin_ret.Item("codseg") Then
                        ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("seguradora") = ds.Tables("seguradoras").Rows(wn_ind).Item("descricao")
                        Exit For
                    End If
                Next
            End If
            If Not IsDBNull(lin_ret.Item("descricao")) Then ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("descricao") = lin_ret.Item("descricao")
            If Not IsDBNull(lin_ret.Item("danos")) Then ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("danos") = lin_ret.Item("danos")
            wc_endoficina = ""
            ' The workshop text is built only for a non-null, non-zero code found in the lookup,
            ' and the contact name is appended when present.
            If Not IsDBNull(lin_ret.Item("codoficina")) Then
                If lin_ret.Item("codoficina") <> 0 Then
                    If ds.Tables("oficinas").Rows.Count <> 0 Then
                        For wn_ind = 0 To ds.Tables("oficinas").Rows.Count - 1
                            If ds.Tables("oficinas").Rows(wn_ind).Item("chaveoficina") = lin_ret.Item("codoficina") Then
                                With ds.Tables("oficinas").Rows(wn_ind)
                                    wc_endoficina = Trim(.Item("nomeoficina")) & " - " & _
                                    .Item("tipologradouro") & " " & _
                                    .Item("logradouro") & " " & _
                                    .Item("numero") & " " & _
                                    .Item("complemento")
                                    wc_endoficina = Trim(wc_endoficina) & " " & _
                                    .Item("bairro") & " " & _
                                    .Item("cidade") & " " & _
                                    .Item("estado")
                                    If Trim(.Item("fones")) <> "" Then
                                        wc_endoficina = Trim(wc_endoficina) & " - " & .Item("fones")
                                    End If
                                    If Trim(.Item("email")) <> "" Then
                                        wc_endoficina = Trim(wc_endoficina) & " - " & .Item("email")
                                    End If
                                    wc_endoficina = Trim(wc_endoficina)
                                End With
                                Exit For
                            End If
                        Next wn_ind
                        If Not IsDBNull(lin_ret.Item("contato")) Then
                            ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("oficina") = wc_endoficina + " - Contato: " + Trim(lin_ret.Item("contato"))
                        Else
                            ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("oficina") = wc_endoficina
                        End If
                    End If
                End If
            End If
            ' The third party's status code is turned into its description through find_dataset on
            ' the status lookup.
            ds_cabec.sinistro_terceiros.Rows(wn_seq).Item("status") = find_dataset(ds.Tables("apoiostatussinistro"), "codigo", "descricao", lin_ret.Item("status"))
            lin_ret = Nothing
        Next

        rel_avisosinistroauto = New rptAvisoSinistroAuto
        ' A logo that cannot be loaded is ignored, so the notice still prints without it.
        Try
            rel_avisosinistroauto.pctLogo.Image = New Bitmap(logo_relatorio)
        Catch ex As Exception

        End Try
        rel_avisosinistroauto.DataSource = ds_cabec

        ' The header shows today's date and time followed by the page label; the firm name comes
        ' from the parameters row loaded before.
        rel_avisosinistroauto.lblDataHora.Text = formatdate(Today) & " - " + hora_atual() + " - Página:"
        rel_avisosinistroauto.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")
        rel_avisosinistroauto.lblTitulo.Text = "Aviso de Sinistro - " & ds.Tables("cabec").Rows(0).Item("nome")
        rel_avisosinistroauto.ShowPreview()

        Return True

    End Function
    ''' <summary>
    ''' Builds and previews the claim notice for non-vehicle processes. wc_tiporamo "R" reads the
    ''' property item with its address; any other value reads the person item and its holder.
    ''' Coverages and losses are combined exactly as in the vehicle notice.
    ''' </summary>
    Function imprime_sinistro_re(ByVal wc_tiporamo As String)
        criar_tabela("cabec", ds)
        criar_tabela("parametros", ds)
        criar_tabela("processo", ds)
        criar_tabela("coberturas", ds)
        criar_tabela("prejuizo", ds)

        Dim vc_campositem As String
        Dim vc_camposclientes As String
        Dim cm_aux As New OleDb.OleDbCommand
        Dim cm_campositens As OleDb.OleDbCommand
        Dim pc_select As String
        Dim da_mov As OleDb.OleDbDataAdapter
        Dim ds_cabec As dsSinistro
        Dim rel_avisosinistrore As rptAvisoSinistroRE


        Dim wn_seq As Integer
        Dim lin_ret As DataRow
        Dim wn_ind As Integer
        Dim wc_statusprocesso As String = ""
        ' The branch type picks both the item table and the columns, and the header assembly below
        ' must use the same test, since the two column sets differ.
        If wc_tiporamo = "R" Then
            vc_campositem = "seg_pasta.codramo as ramosinistro," & _
               "seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta," & _
               "seg_proposta.napolice,seg_proposta.nendosso,seg_itensre.nitem,seg_itensre.tipologradouro,seg_itensre.logradouro,seg_itensre.numero,seg_itensre.complemento,seg_itensre.bairro,seg_itensre.cidade,seg_itensre.estado,seg_itensre.cep,seguradoras.descricao"
            vc_camposclientes = "clientes.nome,clientes.codcli,clientes.nascimento,clientes.ecivil,clientes.sexo,clientes.numerocnh,clientes.validadecnh,clientes.categoriacnh,clientes.pessoa"
            pc_select = "select " & vc_campositem & "," & vc_camposclientes
            cm_aux.CommandText = pc_select & _
            " from (((seg_itensre inner join seg_proposta on seg_itensre.chaveproposta=seg_proposta.chaveproposta)" & _
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta)" & _
            " inner join clientes on seg_pasta.codcli=clientes.codcli)" & _
            " inner join seguradoras on seg_proposta.codseg=seguradoras.codseg" & _
            " where seg_itensre.chaveitem=@pchaveitem"
        Else
            ' Person items provide only the holder name and no item number or address.
            vc_campositem = "seg_pasta.codramo as ramosinistro," & _
            "seg_proposta.dtiniciovig,seg_proposta.dtfinalvig,seg_proposta.nproposta," & _
            "seg_proposta.napolice,seg_proposta.nendosso,seg_itenspessoas.titular,seguradoras.descricao"
            vc_camposclientes = "clientes.nome,clientes.codcli,clientes.nascimento,clientes.ecivil,clientes.sexo,clientes.numerocnh,clientes.validadecnh,clientes.categoriacnh,clientes.pessoa"
            pc_select = "select " & vc_campositem & "," & vc_camposclientes
            cm_aux.CommandText = pc_select & _
            " from (((seg_itenspessoas inner join seg_proposta on seg_itenspessoas.chaveproposta=seg_proposta.chaveproposta)" & _
            " inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta)" & _
            " inner join clientes on seg_pasta.codcli=clientes.codcli)" & _
            " inner join seguradoras on seg_proposta.codseg=seguradoras.codseg" & _
            " where seg_itenspessoas.chaveitem=@pchaveitem"
        End If
        cm_aux.Connection = cn
        cm_aux.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cm_aux.Parameters("pchaveitem").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        cm_campositens = New OleDb.OleDbCommand
        cm_campositens.Connection = cn
        cm_campositens.CommandText = "select seg_itenscobertura.*,coberturas.descr from seg_itenscobertura" & _
            " inner join coberturas on seg_itenscobertura.chavecobertura=coberturas.chavecobertura" & _
            " where seg_itenscobertura.codramo=@pcodramo" & _
            " and seg_itenscobertura.chaveitem=@pchaveitem" & _
            " order by coberturas.ordem"
        cm_campositens.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cm_campositens.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cm_campositens.Parameters("pcodramo").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codramox")
        cm_campositens.Parameters("pchaveitem").Value = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("chaveitem")
        abrir_cn()

        da_mov = New OleDb.OleDbDataAdapter(cm_aux)
        da_mov.Fill(ds.Tables("cabec"))
        da_mov = New OleDb.OleDbDataAdapter(cm_campositens)
        da_mov.Fill(ds.Tables("coberturas"))

        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela_pint("processo", "sinistro_processo", "chavesinistro", ds, "chavesinistro", DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codchavesinistro"))
        carrega_tabela_pint("prejuizo", "sinistro_prejuizo", "chavesinistro", ds, "chavesinistro", DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codchavesinistro"))
        cn.Close()

        ds_cabec = New dsSinistro

        With ds.Tables("cabec").Rows(0)
            ds_cabec.cabec.Rows.Add()
            ds_cabec.cabec.Rows(0).Item("nomecliente") = .Item("nome")
            ds_cabec.cabec.Rows(0).Item("vigencia") = formatdate(.Item("dtiniciovig")) + " a " + formatdate(.Item("dtfinalvig"))
            ds_cabec.cabec.Rows(0).Item("proposta") = .Item("nproposta")
            ds_cabec.cabec.Rows(0).Item("apolice") = .Item("napolice")
            ds_cabec.cabec.Rows(0).Item("endosso") = .Item("nendosso")
            ' Only property items have an item number, so the field stays empty for person items.
            If wc_tiporamo = "R" Then ds_cabec.cabec.Rows(0).Item("item") = .Item("nitem")
            ds_cabec.cabec.Rows(0).Item("seguradora") = .Item("descricao")
            If wc_tiporamo = "R" Then
                ' The vehicle column of the typed table holds the property address here, or the
                ' holder's name for person items. Number and complement go through ToString, so a
                ' null value becomes empty text.
                ds_cabec.cabec.Rows(0).Item("veiculo") = Trim(Trim(.Item("tipologradouro")) + " " + Trim(.Item("logradouro")) + " " + Trim(.Item("numero").ToString()) + " " + Trim(.Item("complemento").ToString()))
            Else
                ds_cabec.cabec.Rows(0).Item("veiculo") = Trim(.Item("titular"))
            End If
        End With

        'dados do processo
        With ds.Tables("processo").Rows(0)
            ds_cabec.cabec.Rows(0).Item("dataaviso") = formatdate(.Item("dtaviso"))
            ds_cabec.cabec.Rows(0).Item("numeroaviso") = .Item("avisosinistro")
            ds_cabec.cabec.Rows(0).Item("numerovistoria") = .Item("vistoriasinistro")
            ds_cabec.cabec.Rows(0).Item("naturezasinistro") = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("xnatureza")
            Select Case .Item("impactobonus")
                Case 0
                    wc_statusprocesso = "Apólice do Segurado Utilizada"
                Case 1
                    wc_statusprocesso = "Apólice do Terceiro Utilizada"
                Case 2
                    wc_statusprocesso = "Finalizado sem Indenização"

            End Select

            ds_cabec.cabec.Rows(0).Item("statusprocesso") = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("xstatus") & Chr(13) & Chr(10) & wc_statusprocesso
            ds_cabec.cabec.Rows(0).Item("datasinistro") = formatdate(.Item("dtsinistro"))
            If Not IsDBNull(.Item("horasinistro")) Then ds_cabec.cabec.Rows(0).Item("horasinistro") = .Item("horasinistro")
            ds_cabec.cabec.Rows(0).Item("numerobo") = .Item("numerobo")
            ds_cabec.cabec.Rows(0).Item("localbo") = .Item("localbo")
            ds_cabec.cabec.Rows(0).Item("descricaosinistro") = .Item("descrsinistro")
            ds_cabec.cabec.Rows(0).Item("danoscausados") = .Item("danossinistro")
            ds_cabec.cabec.Rows(0).Item("obs") = .Item("obssinistro")
        End With

        ' Same matching as in the vehicle notice: one report row per coverage and loss pair that
        ' shares branch, item and coverage key.
        For wn_seq = 0 To ds.Tables("coberturas").Rows.Count - 1
            lin_ret = ds.Tables("coberturas").Rows(wn_seq)
            For wn_ind = 0 To ds.Tables("prejuizo").Rows.Count - 1
                If lin_ret.Item("codramo") = ds.Tables("prejuizo").Rows(wn_ind).Item("codramo") And _
                lin_ret.Item("chaveitem") = ds.Tables("prejuizo").Rows(wn_ind).Item("chaveitem") And _
                lin_ret.Item("chavecobertura") = ds.Tables("prejuizo").Rows(wn_ind).Item("chavecobertura") Then
                    ds_cabec.sinistro_coberturas.Rows.Add()
                    ds_cabec.sinistro_coberturas.Rows(ds_cabec.sinistro_coberturas.Rows.Count - 1).Item("nomecobertura") = lin_ret.Item("descr")
                    ds_cabec.sinistro_coberturas.Rows(ds_cabec.sinistro_coberturas.Rows.Count - 1).Item("valorsegurado") = Format(lin_ret.Item("valorsegurado"), "###,###,##0.00")
                    ds_cabec.sinistro_coberturas.Rows(ds_cabec.sinistro_coberturas.Rows.Count - 1).Item("franquia") = Format(ds.Tables("prejuizo").Rows(wn_ind).Item("franquia"), "###,###,##0.00")
                    ds_cabec.sinistro_coberturas.Rows(ds_cabec.sinistro_coberturas.Rows.Count - 1).Item("prejuizo") = Format(ds.Tables("prejuizo").Rows(wn_ind).Item("prejuizo"), "###,###,##0.00")
                End If
            Next
            lin_ret = Nothing
        Next wn_seq

        ' The logo is optional here as well; a failure to load it is swallowed.
        rel_avisosinistrore = New rptAvisoSinistroRE
        Try
            rel_avisosinistrore.pctLogo.Image = New Bitmap(logo_relatorio)
        Catch ex As Exception

        End Try
        rel_avisosinistrore.DataSource = ds_cabec

        rel_avisosinistrore.lblDataHora.Text = formatdate(Today) & " - " + hora_atual() + " - Página:"
        rel_avisosinistrore.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")
        rel_avisosinistrore.lblTitulo.Text = "Aviso de Sinistro - " & ds.Tables("cabec").Rows(0).Item("nome")
        rel_avisosinistrore.ShowPreview()

        Return True

    End Function
    ''' <summary>
    ''' Previews the history of the focused process: a header with client, notice, inspection,
    ''' nature, status and claim date, followed by one line per history entry.
    ''' </summary>
    Function imprime_historico()
        criar_tabela("parametros", ds)
        criar_tabela("processo", ds)
        criar_tabela("historico", ds)
        Dim ds_hist As dsSinistro
        Dim rel_histsinistro As rptHistoricoSinistro
        Dim lin_aux As DataRow
        Dim wn_ind As Integer
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela_pint("processo", "sinistro_processo", "chavesinistro", ds, "chavesinistro", DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codchavesinistro"))
        ' History rows are loaded for this claim only and sorted by date and then time, which is
        ' the order the report lists them in.
        carrega_tabela_pint("historico", "sinistro_historico", "dthistorico,horahistorico", ds, "chavesinistro", DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("codchavesinistro"))
        cn.Close()
        ds_hist = New dsSinistro
        ' The typed dataset is new, so the header row is index 0 and each history row's index
        ' equals wn_ind.
        ds_hist.cabec.Rows.Add()
        ds_hist.cabec.Rows(0).Item("nomecliente") = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("xnomecliente")
        With ds.Tables("processo").Rows(0)
            ds_hist.cabec.Rows(0).Item("numeroaviso") = .Item("avisosinistro")
            ds_hist.cabec.Rows(0).Item("numerovistoria") = .Item("vistoriasinistro")
            ds_hist.cabec.Rows(0).Item("naturezasinistro") = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("xnatureza")
            ds_hist.cabec.Rows(0).Item("statusprocesso") = DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1)).Item("xstatus")
            ds_hist.cabec.Rows(0).Item("datasinistro") = formatdate(.Item("dtsinistro"))
        End With
        For wn_ind = 0 To ds.Tables("historico").Rows.Count - 1
            lin_aux = ds.Tables("historico").Rows(wn_ind)
            ds_hist.sinistro_historico.Rows.Add()
            ' The date column shows the formatted date and the time on two lines; the time is also
            ' stored on its own in the hour column.
            ds_hist.sinistro_historico.Rows(wn_ind).Item("data") = formatdate(lin_aux.Item("dthistorico")) & Chr(13) & Chr(10) & lin_aux.Item("horahistorico")
            ds_hist.sinistro_historico.Rows(wn_ind).Item("hora") = lin_aux.Item("horahistorico")
            ds_hist.sinistro_historico.Rows(wn_ind).Item("descricao") = lin_aux.Item("descrhistorico")
            lin_aux = Nothing
        Next

        rel_histsinistro = New rptHistoricoSinistro
        Try
            rel_histsinistro.pctLogo.Image = New Bitmap(logo_relatorio)
        Catch ex As Exception

        End Try
        rel_histsinistro.DataSource = ds_hist

        rel_histsinistro.lblDataHora.Text = formatdate(Today) & " - " + hora_atual() + " - Página:"
        rel_histsinistro.lblCorretora.Text = ds.Tables("parametros").Rows(0).Item("nome")


        rel_histsinistro.ShowPreview()
        Return True
    End Function
    ''' <summary>
    ''' Opens the digital file form for the focused process, passing origin 5, the claim key and the
    ''' title texts through shared variables.
    ''' </summary>
    Private Sub cmdDigital_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDigital.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Origin 5 is the code cmdExcluir_Click uses when it removes this process's digital
        ' records, so files attached here are the ones deleted with the process.
        wn_digitalorigem = 5
        With DsSinistro.sinistro_processo.Rows(wn_linhadev(GridView1))
            wn_digitalcodorigem = .Item("CODCHAVESINISTRO")
            wc_tituloarqdigital = Trim(.Item("xnomecliente"))
            wc_subarqdigital = Trim(.Item("xnatureza")) + " - " + Trim(.Item("descricaoseguro"))
        End With
        ' The form name is passed along so the digital file form knows which form opened it.
        wc_formdigital = Me.Name
        frmArqDigital.ShowDialog()

    End Sub


    ''' <summary>
    ''' Prints the whole grid as shown, so no focused row is needed, only at least one row.
    ''' </summary>
    Private Sub cmdTabela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabela.Click
        If GridView1.RowCount = 0 Then Exit Sub
        Dim printableComponentLink As New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem)
        printableComponentLink.Component = Me.GridControl1
        ' The title uses the firm name from the parameters row that filtrar_processos loaded,
        ' shown on a second line under the report title.
        wc_auxtitulogrid = "Relatório de Sinistros" & Chr(13) & Chr(10) & ds.Tables("parametros").Rows(0).Item("nome")
        AddHandler printableComponentLink.CreateMarginalHeaderArea, AddressOf VariaveisPublicas.Link_CreateMarginalHeaderArea
        printableComponentLink.Margins.Left = 40
        printableComponentLink.Margins.Right = 40
        ' The shared landscape flag is set together with the link's own setting before the
        ' document is created, alongside the shared header handler added above.
        wl_landscape = True
        printableComponentLink.Landscape = True
        printableComponentLink.CreateDocument()
        printableComponentLink.ShowPreview()

    End Sub

    ''' <summary>
    ''' The trimmed form name is passed as the help key before the help form is shown.
    ''' </summary>
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
