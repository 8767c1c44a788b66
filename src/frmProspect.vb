' Lists insurance prospects from three sources in one grid, and lets the user filter, include,
' edit, delete and print them and see their phones. The load handler builds the working tables and
' fills the filter combos. filtrar_contatos then runs one query per source into ds and merges the
' results into DsetOutros.prospect. Each merged row is tagged with a source type (1 proposal, 2
' extra contact of a registered client, 3 extra contact with a free-typed name) and with its index
' in the source table, and gets a phone string. The grid buttons use the focused row's type and
' index to reach back into the matching ds table or database key. Include, edit and delete rerun
' filtrar_contatos so the grid shows the change, and database steps open the shared connection cn
' with abrir_cn and close it afterwards.
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI

Public Class frmProspect
    ''' <summary>
    ''' Holds the three source tables filled by filtrar_contatos (proposta, extracliente, extranovo)
    ''' and parametros. Merged grid rows keep row indexes into the first three, so those tables must
    ''' only be refilled together with the merged table, as filtrar_contatos does.
    ''' </summary>
    Public ds As New DataSet
    Private wn_total As Single

    ''' <summary>
    ''' Prepares the working tables, loads the combos and leaves the form with only the period
    ''' filter active, so the first filter run lists today's prospects.
    ''' </summary>
    Private Sub frmProspect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '---------------------------------------
        '-- parametros de layout dessa janela --
        '---------------------------------------

        Me.Size = New System.Drawing.Point(wn_widthform, wn_heightform) ' ajusta altura e largura da tela 
        Me.CenterToParent() ' centraliza a tela
        '---------------------------------------------
        '-- criar as tabelas para o telemarketing  qe serao usadas --
        '---------------------------------------------

        criar_tabela("proposta", ds)
        criar_tabela("extracliente", ds)
        criar_tabela("extranovo", ds)
        criar_tabela("parametros", ds)

        'zerar informacoes previas

        ds.Tables("proposta").Rows.Clear()
        ' Rows are cleared so that nothing from an earlier load shows before the first filter run.
        ds.Tables("extracliente").Rows.Clear()
        ds.Tables("extranovo").Rows.Clear()

        ds.Tables("parametros").Rows.Clear()
        ' The merged table behind the grid is emptied too, so the grid starts blank until the user
        ' filters.
        DsetOutros.prospect.Rows.Clear()
        '--------------------------------------------------------------------------------
        '-- preenche os combos com o ramos e status de prospect - valores existentes --
        '--------------------------------------------------------------------------------

        carrega_combos()

        '------------------------------------------------
        '-- preparar a tela para primeira visualizacao
        '------------------------------------------------

        chkInicio.Checked = True

        ' Both date bounds start checked and set to today. Ramo, status and name start unchecked,
        ' so their controls are disabled below.
        chkFinal.Checked = True

        chkRamo.Checked = False
        chkStatus.Checked = False
        chkNome.Checked = False

        dteInicio.DateTime = Today
        dteFinal.DateTime = Today

        dteInicio.Enabled = True
        dteFinal.Enabled = True

        ' Enabled state is set directly rather than left to the CheckedChanged handlers, so the
        ' controls match the boxes whether or not assigning Checked raised an event.
        cmbRamo.Enabled = False
        cmbStatus.Enabled = False
        txtNome.Enabled = False

        ' Position 138 shows the whole filter panel. After a filter run the panel shrinks to 29
        ' and cmdFiltros appears to reopen it.
        SplitContainerControl1.SplitterPosition = 138
        cmdFiltros.Visible = False

    End Sub

    '*********************************************************************
    '* Funcao para preencher os combos usados para definição de filtros *
    '*********************************************************************

    Function carrega_combos()

        ' Each adapter is pointed at the shared connection cn before its Fill.
        RamosTableAdapter.Connection = cn
        RamosTableAdapter.Fill_todos(DsetCadastro.ramos)
        ' Selecting the first entry means a filter box checked later always has a combo value to
        ' send as a parameter.
        cmbRamo.ItemIndex = 0

        ApoiostatusprospectTableAdapter.Connection = cn
        ApoiostatusprospectTableAdapter.Fill(DsetApoio.apoiostatusprospect)
        cmbStatus.ItemIndex = 0

        ProdutoresTableAdapter.Connection = cn
        ' A user with the producer profile only gets their own producer in the list, and the
        ' producer filter is forced on and locked. Every query then also filters by that producer.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            ProdutoresTableAdapter.Fill_codprod(DsetCadastro.produtores, stUsuario.CODPRODUTOR)
            chkProdutor.Checked = True
            chkProdutor.Enabled = False
            cmbProdutor.Enabled = True
        Else
            ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
            chkProdutor.Checked = False
            chkProdutor.Enabled = True
            cmbProdutor.Enabled = False
        End If
        ' The first producer is preselected, which for the producer profile is the only one
        ' loaded.
        cmbProdutor.ItemIndex = 0

        '******************************************************
        '* Abre conexao com o banco de dados
        '******************************************************

        abrir_cn()
        '------------------------------------------------------------------
        '-- carregar tabela parametros
        '------------------------------------------------------------------

        carrega_tabela("parametros", "parametros", "nome", ds)
        ' The parametros row loaded just before is the source of the broker name printed in the
        ' report header by cmdImprimir_Click.
        cn.Close()

        ' Always returns True, and the load handler ignores the result.
        Return True
    End Function

    ''' <summary>
    ''' Only checked date bounds are validated, because unchecked bounds are replaced in
    ''' filtrar_contatos by far past and far future dates.
    ''' </summary>
    Private Sub cmdFiltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltar.Click
        ' Validar dados do periodo especificado/final
        If chkInicio.Checked Then
            ' A cleared date editor leaves EditValue as Nothing. The handler then focuses the
            ' editor and stops before any query runs.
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

        ' Runs the three source queries and rebuilds the grid.
        filtrar_contatos()

    End Sub

    '*******************************************************************************
    '-- Funcao que pega os dados de filtros e chama a funcao de emissao do grid  --
    '*******************************************************************************

    Function filtrar_contatos()

        ' Builds three queries with the same filter shape, one per prospect source, and runs them
        ' into ds. It merges their rows into DsetOutros.prospect and then fills each merged row's
        ' phone text, rereading the database for sources 1 and 2.
        Dim cmd As OleDbCommand
        Dim cmdFones As OleDbCommand
        Dim cmdExtraCliente As OleDbCommand
        Dim cmdExtraNovo As OleDbCommand
        Dim rdog As OleDbDataReader
        Dim da As OleDbDataAdapter

        Dim umdado As String
        Dim i As Integer

        '******************************
        '* faz o select da proposta *
        '******************************

        Dim wsql_prospect_filtro As String

        ' The base condition keeps only proposals flagged 'S' as prospects. Each checked filter is
        ' appended with " and " in the order ramo, producer, status.
        wsql_prospect_filtro = "seg_proposta.prospect='S'"

        If chkRamo.Checked = True Then
            wsql_prospect_filtro = wsql_prospect_filtro & " and seg_pasta.codramo=@pcodramo"
        End If

        If chkProdutor.Checked = True Then
            wsql_prospect_filtro = wsql_prospect_filtro & " and seg_proposta.codprod=@pcodprod"
        End If

        If chkStatus.Checked = True Then
            wsql_prospect_filtro = wsql_prospect_filtro & " and seg_proposta.statusprospect=@pstatus"
        End If

        '-----------------------------------------------------------------
        Dim wsql_campos, wsql_tabelas As String

        ' The aliases give the three queries the same column names (status_descricao, xnomeramo,
        ' xnomeprodutor, xnomecliente), so the merge loops read them uniformly. The trailing *
        ' also brings in columns such as dataprospect and obsprospect.
        wsql_campos = "apoiostatusprospect.descricao as status_descricao,ramos.nomeramo as xnomeramo,produtores.nome as xnomeprodutor,ramos.tiporamo,clientes.nome as xnomecliente,clientes.codcli as xcodcli,seg_proposta.chaveproposta as codchaveproposta,*"

        ' Because every join is an inner join, a proposal whose pasta, ramo, producer, client or
        ' status row is missing does not appear.
        wsql_tabelas = "from ((((seg_proposta inner join seg_pasta on seg_pasta.chavepasta=seg_proposta.chavepasta) inner join ramos on seg_pasta.codramo=ramos.codramo) inner join produtores on seg_proposta.codprod=produtores.codprod) inner join clientes on seg_pasta.codcli=clientes.codcli) inner join apoiostatusprospect on seg_proposta.statusprospect=apoiostatusprospect.codigo"

        cmd = New OleDbCommand()
        cmd.Connection = cn

        ' The WHERE clause puts the date range and the name test first and the optional filters
        ' after them. The parameters are added below in that same sequence.
        cmd.CommandText = "select " & wsql_campos & _
            "  " & wsql_tabelas & _
            " where " & "seg_proposta.dataprospect >= @pinicio and seg_proposta.dataprospect <= @pfinal and " & _
            "clientes.nome like '%' + pnome + '%' and  " & wsql_prospect_filtro & _
            " order by seg_proposta.dataprospect,clientes.nome"

        ' OleDb binds parameters by the order they are added, not by name. So the date bounds and
        ' name are added first, matching their place at the start of the WHERE clause.
        cmd.Parameters.Add("pinicio", OleDbType.Date)
        cmd.Parameters.Add("pfinal", OleDbType.Date)
        cmd.Parameters.Add("pnome", OleDbType.VarChar)

        If chkInicio.Checked = True Then
            cmd.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            ' With the start bound unchecked, a far past date makes the lower bound admit every
            ' realistic dataprospect.
            cmd.Parameters("pinicio").Value = CDate("01/01/1850")
        End If

        If chkFinal.Checked = True Then
            cmd.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            ' With the end bound unchecked, a far future date plays the same role for the upper
            ' bound.
            cmd.Parameters("pfinal").Value = CDate("31/12/2150")
        End If
        If chkNome.Checked Then
            cmd.Parameters("pnome").Value = Trim(txtNome.Text)
        Else
            ' An empty name makes the pattern '%' + '' + '%', which matches every client name that
            ' is not null.
            cmd.Parameters("pnome").Value = ""
        End If

        ' Optional parameters are appended in the same ramo, producer, status order as their
        ' conditions were appended to the filter. Reordering either list would bind values to the
        ' wrong conditions.
        If chkRamo.Checked = True Then
            cmd.Parameters.AddWithValue("pcodramo", cmbRamo.EditValue)
        End If
        If chkProdutor.Checked = True Then
            cmd.Parameters.AddWithValue("pcodprod", cmbProdutor.EditValue)
        End If
        If chkStatus.Checked = True Then
            cmd.Parameters.AddWithValue("pstatus", cmbStatus.EditValue)
        End If

        '******************************
        '* faz o select da prospect_extra (clientes)
        '******************************

        Dim wsql_prospect_extracliente_filtro As String

        ' This base condition lets every optional filter be appended uniformly with " and ".
        wsql_prospect_extracliente_filtro = "prospect_extra.chaveprospect<>0"

        If chkRamo.Checked = True Then
            wsql_prospect_extracliente_filtro = wsql_prospect_extracliente_filtro & " and prospect_extra.codramo=@pcodramo"
        End If

        If chkProdutor.Checked = True Then
            ' For extra contacts of registered clients, the producer filter applies to the
            ' client's registered producer (clientes.produtor), not to a producer stored on the
            ' contact.
            wsql_prospect_extracliente_filtro = wsql_prospect_extracliente_filtro & " and clientes.produtor=@pcodprod"
        End If

        If chkStatus.Checked = True Then
            wsql_prospect_extracliente_filtro = wsql_prospect_extracliente_filtro & " and prospect_extra.statusprospect=@pstatus"
        End If

        '-----------------------------------------------------------------
        Dim wsql_prospect_extracliente_campos, wsql_prospect_extracliente_tabelas As String

        ' xcodcli comes from prospect_extra.codcli and is later used to look up the client's
        ' phones. xobs carries the contact's notes into the grid.
        wsql_prospect_extracliente_campos = "apoiostatusprospect.descricao as status_descricao,ramos.nomeramo as xnomeramo,produtores.nome as xnomeprodutor,ramos.tiporamo,clientes.nome as xnomecliente,prospect_extra.obs as xobs,prospect_extra.codramo as xcodramo,prospect_extra.codcli as xcodcli,*"

        ' This query only returns extra contacts whose codcli joins to an existing client.
        wsql_prospect_extracliente_tabelas = "from (((prospect_extra inner join clientes on prospect_extra.codcli=clientes.codcli) inner join ramos on prospect_extra.codramo=ramos.codramo) inner join produtores on clientes.produtor=produtores.codprod) inner join apoiostatusprospect on prospect_extra.statusprospect=apoiostatusprospect.codigo"

        cmdExtraCliente = New OleDbCommand()
        cmdExtraCliente.Connection = cn

        ' The date range here applies to dtcontato, and the result is ordered by contact date and
        ' client name.
        cmdExtraCliente.CommandText = "select " & wsql_prospect_extracliente_campos & _
            "  " & wsql_prospect_extracliente_tabelas & _
            " where " & "prospect_extra.dtcontato >= @pinicio and prospect_extra.dtcontato <= @pfinal and " & _
            "clientes.nome like '%' + pnome + '%' and  " & wsql_prospect_extracliente_filtro & _
            " order by prospect_extra.dtcontato,clientes.nome"

        cmdExtraCliente.Parameters.Add("pinicio", OleDbType.Date)
        cmdExtraCliente.Parameters.Add("pfinal", OleDbType.Date)
        cmdExtraCliente.Parameters.Add("pnome", OleDbType.VarChar)

        If chkInicio.Checked = True Then
            cmdExtraCliente.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdExtraCliente.Parameters("pinicio").Value = CDate("01/01/1850")
        End If

        If chkFinal.Checked = True Then
            cmdExtraCliente.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdExtraCliente.Parameters("pfinal").Value = CDate("31/12/2150")
        End If
        If chkNome.Checked Then
            cmdExtraCliente.Parameters("pnome").Value = Trim(txtNome.Text)
        Else
            cmdExtraCliente.Parameters("pnome").Value = ""
        End If

        If chkRamo.Checked = True Then
            cmdExtraCliente.Parameters.AddWithValue("pcodramo", cmbRamo.EditValue)
        End If
        If chkProdutor.Checked = True Then
            cmdExtraCliente.Parameters.AddWithValue("pcodprod", cmbProdutor.EditValue)
        End If
        If chkStatus.Checked = True Then
            cmdExtraCliente.Parameters.AddWithValue("pstatus", cmbStatus.EditValue)
        End If

        '******************************
        '* faz o select da prospect_extra (nova)
        '******************************

        Dim wsql_prospect_extranovo_filtro As String

        ' This third query has no clients join, so the name, producer and phones come from columns
        ' stored on prospect_extra itself.
        wsql_prospect_extranovo_filtro = "prospect_extra.chaveprospect<>0"

        If chkRamo.Checked = True Then
            wsql_prospect_extranovo_filtro = wsql_prospect_extranovo_filtro & " and prospect_extra.codramo=@pcodramo"
        End If

        If chkProdutor.Checked = True Then
            wsql_prospect_extranovo_filtro = wsql_prospect_extranovo_filtro & " and prospect_extra.codprod=@pcodprod"
        End If

        If chkStatus.Checked = True Then
            wsql_prospect_extranovo_filtro = wsql_prospect_extranovo_filtro & " and prospect_extra.statusprospect=@pstatus"
        End If

        '-----------------------------------------------------------------
        Dim wsql_prospect_extranovo_campos, wsql_prospect_extranovo_tabelas As String

        ' The name comes from prospect_extra.nomecliente under the same xnomecliente alias used by
        ' the other two queries.
        wsql_prospect_extranovo_campos = "apoiostatusprospect.descricao as status_descricao,ramos.nomeramo as xnomeramo,produtores.nome as xnomeprodutor,ramos.tiporamo,prospect_extra.nomecliente as xnomecliente,prospect_extra.obs as xobs,prospect_extra.codramo as xcodramo,prospect_extra.codprod as xcodprod,*"

        wsql_prospect_extranovo_tabelas = "from ((prospect_extra inner join ramos on prospect_extra.codramo=ramos.codramo) inner join produtores on prospect_extra.codprod=produtores.codprod) inner join apoiostatusprospect on prospect_extra.statusprospect=apoiostatusprospect.codigo"

        cmdExtraNovo = New OleDbCommand()
        cmdExtraNovo.Connection = cn

        ' The name filter here tests the stored nomecliente instead of clientes.nome.
        cmdExtraNovo.CommandText = "select " & wsql_prospect_extranovo_campos & _
            "  " & wsql_prospect_extranovo_tabelas & _
            " where " & "prospect_extra.dtcontato >= @pinicio and prospect_extra.dtcontato <= @pfinal and " & _
            "prospect_extra.nomecliente like '%' + pnome + '%' and  " & wsql_prospect_extranovo_filtro & _
            " order by prospect_extra.dtcontato,prospect_extra.nomecliente"

        ' The parameter order follows the same placeholder sequence as the other two commands.
        cmdExtraNovo.Parameters.Add("pinicio", OleDbType.Date)
        cmdExtraNovo.Parameters.Add("pfinal", OleDbType.Date)
        cmdExtraNovo.Parameters.Add("pnome", OleDbType.VarChar)

        If chkInicio.Checked = True Then
            cmdExtraNovo.Parameters("pinicio").Value = dteInicio.DateTime
        Else
            cmdExtraNovo.Parameters("pinicio").Value = CDate("01/01/1850")
        End If

        If chkFinal.Checked = True Then
            cmdExtraNovo.Parameters("pfinal").Value = dteFinal.DateTime
        Else
            cmdExtraNovo.Parameters("pfinal").Value = CDate("31/12/2150")
        End If
        If chkNome.Checked Then
            cmdExtraNovo.Parameters("pnome").Value = Trim(txtNome.Text)
        Else
            cmdExtraNovo.Parameters("pnome").Value = ""
        End If

        If chkRamo.Checked = True Then
            cmdExtraNovo.Parameters.AddWithValue("pcodramo", cmbRamo.EditValue)
        End If
        If chkProdutor.Checked = True Then
            cmdExtraNovo.Parameters.AddWithValue("pcodprod", cmbProdutor.EditValue)
        End If
        If chkStatus.Checked = True Then
            cmdExtraNovo.Parameters.AddWithValue("pstatus", cmbStatus.EditValue)
        End If

        '-----------------------------------------------------------
        ' select para pegar os telefones
        '-----------------------------------------------------------
        cmdFones = New OleDbCommand
        cmdFones.Connection = cn

        ' Phone lookup for one client, reused for every merged row of types 1 and 2 by changing
        ' pcodcli. Ordering by apoiofone.ordem fixes the order in which phone types are listed.
        cmdFones.CommandText = "select apoiofone.descricao,fonescliente.telefone from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where fonescliente.codcli=@pcodcli order by apoiofone.ordem"

        cmdFones.Parameters.Add("pcodcli", OleDbType.Integer)

        '-----------------------------------------------------------
        '-- abre as tabelas
        '-----------------------------------------------------------

        ds.Tables("proposta").Clear()
        ' The source tables are emptied before filling, so rows from an earlier run are not kept
        ' alongside the new ones.
        ds.Tables("extracliente").Clear()
        ds.Tables("extranovo").Clear()

        wn_total = 0

        ' The connection opened here stays open through the three fills and the per-row phone
        ' readers, and is closed after the phone loop.
        abrir_cn()

        ' Because the connection is already open, Fill leaves it open for the commands that
        ' follow.
        da = New OleDbDataAdapter(cmd) 'cria um dataadapter execudado o comando que foi passado
        da.Fill(ds.Tables("proposta"))  'preenche a tabela com os resultados da consulta
        '.
        da = New OleDbDataAdapter(cmdExtraCliente) 'cria um dataadapter execudado o comando que foi passado
        da.Fill(ds.Tables("extracliente"))  'preenche a tabela com os resultados da consulta
        '.
        da = New OleDbDataAdapter(cmdExtraNovo) 'cria um dataadapter execudado o comando que foi passado
        da.Fill(ds.Tables("extranovo"))  'preenche a tabela com os resultados da consulta

        '-----------------------------------------------------------------------------------------------
        '-- carrega o datagrid 
        '-----------------------------------------------------------------------------------------------

        Dim auxi As Integer
        Dim linha As DataRow

        ' The merged table is rebuilt from scratch. Proposals are added first, then
        ' registered-client contacts, then free-name contacts, each kept in its query's order.
        DsetOutros.prospect.Rows.Clear()
        For i = 0 To ds.Tables("proposta").Rows.Count - 1

            linha = ds.Tables("proposta").Rows(i)

            ' Adding with no values appends a row of defaults, which is then filled through the
            ' index of the last row.
            DsetOutros.prospect.Rows.Add()
            auxi = DsetOutros.prospect.Rows.Count - 1

            DsetOutros.prospect.Rows(auxi).Item("DATA") = linha("dataprospect")
            DsetOutros.prospect.Rows(auxi).Item("STATUS") = linha("status_descricao")
            DsetOutros.prospect.Rows(auxi).Item("RAMO") = linha("xnomeramo")
            DsetOutros.prospect.Rows(auxi).Item("PRODUTOR") = linha("xnomeprodutor")
            DsetOutros.prospect.Rows(auxi).Item("CLIENTE") = linha("xnomecliente")
            ' Proposals have no stored description, so one is generated from the ramo type and the
            ' proposal key.
            DsetOutros.prospect.Rows(auxi).Item("DESCRICAO") = gerar_nome_pastaproposta(linha("tiporamo"), linha("codchaveproposta"), False, False)
            ' TIPO tells every later handler which source table and which key kind the row belongs
            ' to.
            DsetOutros.prospect.Rows(auxi).Item("TIPO") = 1 ' origem = seguro cadastrado
            ' ORIGEM holds chaveproposta for type 1 and chaveprospect for types 2 and 3.
            ' cmdExcluir_Click relies on this to build its update or delete.
            DsetOutros.prospect.Rows(auxi).Item("ORIGEM") = linha("codchaveproposta")
            ' INDICE is the row's position in its own source table. For example, the third
            ' extracliente row gets INDICE 2 whatever its position in the merged grid.
            DsetOutros.prospect.Rows(auxi).Item("INDICE") = i ' inexprima na tabela montada
            DsetOutros.prospect.Rows(auxi).Item("obs") = linha("obsprospect")

            linha = Nothing
        Next i
        '
        For i = 0 To ds.Tables("extracliente").Rows.Count - 1

            linha = ds.Tables("extracliente").Rows(i)

            DsetOutros.prospect.Rows.Add()
            auxi = DsetOutros.prospect.Rows.Count - 1

            DsetOutros.prospect.Rows(auxi).Item("DATA") = linha("dtcontato")
            DsetOutros.prospect.Rows(auxi).Item("STATUS") = linha("status_descricao")
            DsetOutros.prospect.Rows(auxi).Item("RAMO") = linha("xnomeramo")
            DsetOutros.prospect.Rows(auxi).Item("PRODUTOR") = linha("xnomeprodutor")
            DsetOutros.prospect.Rows(auxi).Item("CLIENTE") = linha("xnomecliente")
            ' descrseguro comes in through the * in the field list.
            DsetOutros.prospect.Rows(auxi).Item("DESCRICAO") = linha("descrseguro")
            DsetOutros.prospect.Rows(auxi).Item("TIPO") = 2 ' origem = telemarketing extra
            DsetOutros.prospect.Rows(auxi).Item("ORIGEM") = linha("chaveprospect")
            DsetOutros.prospect.Rows(auxi).Item("INDICE") = i ' inexprima na tabela montada
            DsetOutros.prospect.Rows(auxi).Item("obs") = linha("xobs")

            linha = Nothing
        Next i
        '
        For i = 0 To ds.Tables("extranovo").Rows.Count - 1

            linha = ds.Tables("extranovo").Rows(i)

            DsetOutros.prospect.Rows.Add()
            auxi = DsetOutros.prospect.Rows.Count - 1

            DsetOutros.prospect.Rows(auxi).Item("DATA") = linha("dtcontato")
            DsetOutros.prospect.Rows(auxi).Item("STATUS") = linha("status_descricao")
            DsetOutros.prospect.Rows(auxi).Item("RAMO") = linha("xnomeramo")
            DsetOutros.prospect.Rows(auxi).Item("PRODUTOR") = linha("xnomeprodutor")
            DsetOutros.prospect.Rows(auxi).Item("CLIENTE") = linha("xnomecliente")
            DsetOutros.prospect.Rows(auxi).Item("DESCRICAO") = linha("descrseguro")
            DsetOutros.prospect.Rows(auxi).Item("TIPO") = 3 ' origem = telemarketing extra
            DsetOutros.prospect.Rows(auxi).Item("ORIGEM") = linha("chaveprospect")
            DsetOutros.prospect.Rows(auxi).Item("INDICE") = i ' inexprima na tabela montada
            DsetOutros.prospect.Rows(auxi).Item("obs") = linha("xobs")

            linha = Nothing
        Next i
        '---------------------------------------------------------------
        '-- carregar telefones
        '---------------------------------------------------------------
        Dim linhanova As DataRow
        '
        For i = 0 To DsetOutros.prospect.Rows.Count - 1
            ' Second pass over the merged rows: each row's TIPO and INDICE locate its source row
            ' and the phone text is stored in the fones column.
            linhanova = DsetOutros.prospect.Rows(i)
            '

            If linhanova("tipo") = 3 Then
                ' Type 3 contacts have no client record, so their phone text is copied from the
                ' fonescliente column of the extranovo row.
                linhanova("fones") = ds.Tables("extranovo").Rows(linhanova("indice"))("fonescliente")
            Else
                If linhanova("tipo") = 1 Then
                    ' Type 1 and type 2 rows take the client code from their own source table, and
                    ' the phones are read from fonescliente.
                    cmdFones.Parameters("pcodcli").Value = ds.Tables("proposta").Rows(linhanova("indice"))("xcodcli")
                Else
                    cmdFones.Parameters("pcodcli").Value = ds.Tables("extracliente").Rows(linhanova("indice"))("xcodcli")
                End If

                umdado = ""
                ' Each reader is closed before the next row runs its reader, so cn never has more
                ' than one reader open.
                rdog = cmdFones.ExecuteReader

                Do While rdog.Read
                    If umdado <> "" Then
                        umdado = umdado & " - "
                    End If
                    ' Entries are joined as description and number separated by " - ". For
                    ' example, two phones give "A: 1 - B: 2", and a client with no phones gets an
                    ' empty string.
                    umdado = umdado & rdog.GetString(0) & ": " & rdog.GetString(1)
                Loop
                rdog.Close()
                linhanova("fones") = umdado

            End If
            '
            linhanova = Nothing
            '
        Next i
        '
        cn.Close()

        '------------------------------------------------------------------------------------
        '-- encerrar programa
        '------------------------------------------------------------------------------------
        SplitContainerControl1.SplitterPosition = 29
        ' After a run the filter panel collapses to 29 to give the grid room, and cmdFiltros
        ' becomes visible to reopen it.
        cmdFiltros.Visible = True

        ' Always returns True, and callers ignore the result.
        Return True
    End Function
    '********************************************************************************
    '* habilita/desabilita o combobox do ramo de acordo como check file usado ou nao
    '********************************************************************************

    Private Sub chkRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRamo.CheckedChanged
        ' This and the following CheckedChanged handlers keep each filter control enabled only
        ' while its box is checked.
        cmbRamo.Enabled = chkRamo.Checked

    End Sub
    '**************************************************************************
    '* Habilita/desabilita o combobox dos produtores quando checado ou nao
    '**************************************************************************
    Private Sub chkProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProdutor.CheckedChanged
        cmbProdutor.Enabled = chkProdutor.Checked
    End Sub
    '*******************************************************************
    '* habilita/desabilita a data inicial de acordo com o check box
    '*******************************************************************
    Private Sub chkInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInicio.CheckedChanged
        dteInicio.Enabled = chkInicio.Checked
    End Sub
    '*******************************************************************
    '* habilita/desabilita a data final de acordo com o check box
    '*******************************************************************
    Private Sub chkFinal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFinal.CheckedChanged
        dteFinal.Enabled = chkFinal.Checked
    End Sub
    '*******************************************************************
    '* habilita/desabilita o combo do status de acordo com checkbox
    '*******************************************************************
    Private Sub chkStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatus.CheckedChanged
        cmbStatus.Enabled = chkStatus.Checked

    End Sub
    '******************************************************************************
    '* habilita/desabilita a caixa de texto do nome de acordo com o check ox
    '******************************************************************************

    Private Sub chkNome_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNome.CheckedChanged
        txtNome.Enabled = chkNome.Checked
    End Sub
    '**************************
    '* evento do botao voltar
    '**************************
    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click

        ' Disposing the form closes it.
        Me.Dispose()

    End Sub
    '**************************************
    '* evento para chamada do historico
    '*************************************
    Private Sub cmdHistorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHistorico.Click

        ' The grid button handlers check for a non-empty grid and a focused data row before
        ' reading the merged table.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' The history dialog opens modally, and the grid is not refiltered afterwards.
        frmHistoricoProspect.ShowDialog()

    End Sub
    '*************************************************************
    '* evento do botao de exclusao do item do grid
    '*************************************************************
    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' Answering No leaves the database untouched.
        If MsgBox("Confirma exclusão do contato ?", MsgBoxStyle.YesNo, "Excluir Contato") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim cmd As New OleDbCommand
        cmd.Connection = cn

        cmd.CommandText = "delete from prospect_extra where chaveprospect=@pchaveprospect"
        cmd.Parameters.Add("pchaveprospect", OleDbType.Integer)
        ' The key comes from ORIGEM of the focused merged row, found through wn_linhadev.
        cmd.Parameters("pchaveprospect").Value = DsetOutros.prospect.Rows(wn_linhadev(Me.GridView1))("origem")

        Dim cmdh As New OleDbCommand
        cmdh.Connection = cn

        ' The same prospect key is used to delete the contact's history rows.
        cmdh.CommandText = "delete from prospect_historico where chaveprospect=@pchaveprospect"
        cmdh.Parameters.Add("pchaveprospect", OleDbType.Integer)
        cmdh.Parameters("pchaveprospect").Value = DsetOutros.prospect.Rows(wn_linhadev(Me.GridView1))("origem")

        Dim cmdp As New OleDbCommand
        cmdp.Connection = cn
        ' Type 1 rows are never deleted. The proposal is kept but unflagged as a prospect, its
        ' date and notes are set to null, and its status is reset to 1. ORIGEM holds chaveproposta
        ' for these rows.
        cmdp.CommandText = "update seg_proposta set prospect='N',dataprospect=@pdataprospect,obsprospect=@pobsprospect,statusprospect=1 where chaveproposta=@pchaveproposta"
        cmdp.Parameters.Add("pdataprospect", OleDbType.Date)
        cmdp.Parameters.Add("pobsprospect", OleDbType.VarChar)
        cmdp.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdp.Parameters("pdataprospect").Value = DBNull.Value
        cmdp.Parameters("pobsprospect").Value = DBNull.Value
        cmdp.Parameters("pchaveproposta").Value = DsetOutros.prospect.Rows(wn_linhadev(Me.GridView1))("origem")

        ' If the connection cannot be opened, erro_comum is called and nothing runs.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' The commands share one transaction, so the contact and its history are removed together
        ' or not at all.
        Dim tran As OleDbTransaction = cn.BeginTransaction
        cmd.Transaction = tran
        cmdh.Transaction = tran
        cmdp.Transaction = tran
        '-----------------------------------
        '-- vamos executar o comando -----------------------------------------------------------------
        '-----------------------------------
        Try
            ' Type 1 runs only the proposal update. Types 2 and 3 delete the prospect_extra row
            ' and its prospect_historico rows.
            If DsetOutros.prospect.Rows(wn_linhadev(Me.GridView1))("tipo") = 1 Then
                cmdp.ExecuteNonQuery()
            Else
                cmd.ExecuteNonQuery()
                cmdh.ExecuteNonQuery()
            End If

            ' The connection is closed after the commit, and filtrar_contatos reopens it to
            ' rebuild the grid without the removed row.
            tran.Commit()
            cn.Close()
            filtrar_contatos() 'refaz o grid

        Catch ex As Exception
            ' After a successful Commit the transaction's Connection is Nothing, so an error
            ' raised while refiltering skips Rollback and only reports through erro_comum.
            If tran.Connection IsNot Nothing Then tran.Rollback()
            erro_comum()
        End Try
    End Sub
    '****************************************************************************************************
    '* Funcao de alteracao da prospecção - chama o formulario de alteracao passando o parametro de altera
    '****************************************************************************************************

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' wl_confirma is reset before the dialog, so only a True left by this dialog triggers a
        ' refilter. wc_auxoperacao "A" marks edit mode, while cmdIncluir_Click uses "I".
        wl_confirma = False
        wc_auxoperacao = "A"
        ' Proposal-based rows are edited in their own form. Both kinds of extra contact share the
        ' include form in edit mode.
        If DsetOutros.prospect.Rows(wn_linhadev(Me.GridView1))("tipo") = 1 Then
            frmAlteraProspectProposta.ShowDialog()
        Else
            frmIncluirProspect.ShowDialog()
        End If

        If wl_confirma = True Then
            filtrar_contatos() 'refaz o grid
        End If

    End Sub
    '***********************************************
    '* Funcao para incluir um novo prospect
    '* utiliza o formulario de propspect em modo de inclusao
    '***********************************************

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' The include form is opened in "I" mode, and the grid is rebuilt only when wl_confirma
        ' comes back True.
        wl_confirma = False
        wc_auxoperacao = "I"
        frmIncluirProspect.ShowDialog()
        If wl_confirma = True Then
            filtrar_contatos() 'refaz o grid
        End If
    End Sub
    '*************************************************************************************
    '* Funcao para visualziar e tocar todos os fones de um prospect específico
    '* os fones podem ser diferentes do que os existentes no cadastro do cliente/contato
    '**************************************************************************************
    Private Sub cmdFone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFone.Click
        '
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        '
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim Index As Integer
        Dim wc_mensagem As String
        '------------------------------------------------------------------------------------
        '-- selecionado item do grid com origem no cadastro completo de seguros
        '------------------------------------------------------------------------------------

        Index = DsetOutros.prospect.Rows(wn_linhadev(Me.GridView1))("indice")

        ' INDICE, read just above, points into the source table selected by TIPO.
        Select Case DsetOutros.prospect.Rows(wn_linhadev(Me.GridView1))("tipo")

            Case 1
                wn_atalhosInicial = 1
                ' Registered clients (types 1 and 2) open the shortcut form with the client code
                ' and name copied into the shared variables it is given.
                wn_codcli = ds.Tables("proposta").Rows(Index)("xcodcli")
                wc_subtituloatalhorapido = ds.Tables("proposta").Rows(Index)("xnomecliente")
                wn_auxvarint = 3 'opcao de telefone
                frmAtalhosrAPIDOS.ShowDialog()
                '
            Case 2
                wn_atalhosInicial = 1
                wn_codcli = ds.Tables("extracliente").Rows(Index)("xcodcli")
                wc_subtituloatalhorapido = ds.Tables("extracliente").Rows(Index)("xnomecliente")
                wn_auxvarint = 3 'opcao de telefone
                frmAtalhosrAPIDOS.ShowDialog()

            Case 3
                ' Free-name contacts have no client code, so their stored phone text is shown in a
                ' message box.
                wc_mensagem = "FONES PARA CONTATO:"
                wc_mensagem = wc_mensagem & vbCrLf & vbCrLf
                wc_mensagem = wc_mensagem & ds.Tables("extranovo").Rows(Index)("fonescliente")
                MsgBox(wc_mensagem)

        End Select
    End Sub
    '****************************************
    '* Funcao que imprime o grid -prospect 
    '****************************************
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If

        ' dsr is created empty for each print, so the row added on pass i sits at index i and can
        ' be filled through Rows(i).
        Dim dsr As New dsRenovacoes
        Dim i As Integer
        Dim x As DataRow
        Dim rpt As rptProspect

        abrir_cn()

        For i = 0 To DsetOutros.prospect.Rows.Count - 1

            x = DsetOutros.prospect.Rows(i)

            ' Only the display columns are copied. TIPO, ORIGEM and INDICE are not part of the
            ' report data.
            dsr.prospect.Rows.Add()
            dsr.prospect.Rows(i)("data") = x("DATA")
            dsr.prospect.Rows(i)("status") = x("STATUS")
            dsr.prospect.Rows(i)("ramo") = x("RAMO")
            dsr.prospect.Rows(i)("produtor") = x("PRODUTOR")
            dsr.prospect.Rows(i)("cliente") = x("CLIENTE")
            dsr.prospect.Rows(i)("descricao") = x("DESCRICAO")
            dsr.prospect.Rows(i)("fones") = x("FONES")
            dsr.prospect.Rows(i)("obs") = x("obs")

            x = Nothing
        Next i

        cn.Close()

        rpt = New rptProspect


        Try
            ' If the logo file cannot be loaded, the error is swallowed and the report is shown
            ' without a logo.
            rpt.pctLogo.Image = New Bitmap(logo_relatorio) 'carrega logomarca
        Catch ex As Exception

        End Try
        rpt.DataSource = dsr

        rpt.lblDataHora.Text = formatdate(Today) & " - " & hora_atual() & " - Página:"
        ' Requires parametros to hold at least one row, which carrega_combos loaded when the form
        ' opened.
        rpt.lblCorretora.Text = ds.Tables("parametros").Rows(0)("nome")

        rpt.ShowPreview()
    End Sub
    '*****************************************
    '* Funcao que monta o texto help na tela
    '*****************************************
    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        '
        wc_formhelp = Trim(Me.Name)
        ' The form name is stored in wc_formhelp before the help form is shown, without waiting
        ' for it to close.
        frmHelp.Show()
    End Sub

    '*************************************************************************
    '* funcao que aumenta o tamanho da area de filtros e possibilita altera-los
    '*************************************************************************
    Private Sub cmdFiltros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFiltros.Click

        ' Restores the full filter panel and hides this button again until the next filter run.
        SplitContainerControl1.SplitterPosition = 138
        cmdFiltros.Visible = False

    End Sub
    '**************************************************
    '* funcao para impressati do grid
    '**************************************************
    Private Sub cmdTabela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTabela.Click
        ' Prints the grid as it is displayed through botao_imprimir, unlike cmdImprimir_Click,
        ' which builds its own report from the merged table.
        botao_imprimir(Me.GridControl1, "Relatório de Prospecção", True)
    End Sub

    '*******************************************************************************************
    '* Funcoes para controlar o grid , expandir as linhas  e contrair  as linhas *
    '******************************************************************************************

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Turning off auto height gives every row a single line. RefreshData redraws the view with
        ' the new setting.
        Me.GridView1.OptionsView.RowAutoHeight = False
        Me.GridView1.RefreshData()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Turning on auto height lets rows grow to show long phone and notes text in full.
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.RefreshData()
    End Sub

End Class
