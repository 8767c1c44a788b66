' Loads the proposal whose key is in wn_auxchaveproposta into the form's dataset ds, along with
' its folder, client, insurer, items, coverages, clauses, drivers, profile answers and lookup
' tables, and then fills the grid dbg and a print-selection table. carrega_dataset creates the
' dataset tables through Rotinas.criar_tabela and prepares parameterized OleDb commands on cn. It
' then opens cn once and loads the tables in dependency order, because later loads read keys from
' row 0 of tables loaded earlier. After cn is closed, it merges and orders the profile answers in
' dbg, reads fuel types over cnSuporte and adds one print row per vehicle item. The commission
' total is left in wn_comissaototal.
Imports System.Data.OleDb
Partial Public Class frmFichaAuto
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------
    Public Function carrega_dataset()
        ' The dataset tables must exist before any load below fills them by name. Each name given
        ' here is the one later passed as the first argument of the carrega_tabela calls or to
        ' ds.Tables(...) for the adapters.
        Rotinas.criar_tabela("seg_proposta", ds)
        Rotinas.criar_tabela("seg_pasta", ds)
        Rotinas.criar_tabela("clientes", ds)
        Rotinas.criar_tabela("seguradoras", ds)
        Rotinas.criar_tabela("produtores", ds)
        Rotinas.criar_tabela("apoiotipoproposta", ds)
        Rotinas.criar_tabela("apoiotipoendosso", ds)
        Rotinas.criar_tabela("ramos", ds)
        Rotinas.criar_tabela("apoiotipodocumento", ds)
        Rotinas.criar_tabela("apoioecivil", ds)
        Rotinas.criar_tabela("enderecos", ds)
        Rotinas.criar_tabela("fones", ds)
        Rotinas.criar_tabela("internet", ds)
        Rotinas.criar_tabela("parcelas", ds)
        Rotinas.criar_tabela("apoioformapag", ds)
        Rotinas.criar_tabela("apoiobanco", ds)
        Rotinas.criar_tabela("camposcapa", ds)
        Rotinas.criar_tabela("campositem", ds)
        Rotinas.criar_tabela("combustivel", ds)
        Rotinas.criar_tabela("parametros", ds)
        Rotinas.criar_tabela("itens", ds)
        Rotinas.criar_tabela("coberturas", ds)
        Rotinas.criar_tabela("clausulas", ds)
        Rotinas.criar_tabela("condutores", ds)
        Rotinas.criar_tabela("apoiorelacao", ds)
        Rotinas.criar_tabela("perfil", ds)
        Rotinas.criar_tabela("perfilmontado", ds)
        Rotinas.criar_tabela("respostas", ds)
        Rotinas.criar_tabela("perfilordem", ds)
        Rotinas.criar_tabela("acessorios", ds)
        Rotinas.criar_tabela("campositem", ds)
        Rotinas.criar_tabela("padroesimpressao", ds)
        Rotinas.criar_tabela("gruposproposta", ds)
        Rotinas.criar_tabela("itens_sinistro", ds)
        Rotinas.criar_tabela("apoioprofissao", ds)
        Rotinas.criar_tabela("apoiorenda", ds)
        Rotinas.criar_tabela("apoiobandeiracartao", ds)
        '-------------------------------------------------
        Dim cmdenderecos As New OleDb.OleDbCommand
        ' These commands only get their connection here; none is opened until cn.Open, so the
        ' whole load shares one open connection that the Finally below closes.
        cmdenderecos.Connection = cn
        ' Addresses are joined to their type description and sorted with padrao descending, so
        ' rows with the higher padrao value come first and chave breaks ties.
        cmdenderecos.CommandText = "select * from enderecoscliente inner join apoioendereco on enderecoscliente.codtipoendereco=apoioendereco.codigo" & _
                                    " where enderecoscliente.codcli=@pcodcli order by enderecoscliente.padrao desc,enderecoscliente.chave"
        ' The client code is not known yet. The value of this parameter is set only after
        ' seg_pasta is loaded, because codcli is read from that table.
        cmdenderecos.Parameters.Add("pcodcli", OleDbType.Integer)
        '-------------------------------------------------
        Dim cmdfones As New OleDb.OleDbCommand
        cmdfones.Connection = cn
        cmdfones.CommandText = "select * from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo" & _
                                    " where fonescliente.codcli=@pcodcli order by fonescliente.chave"
        cmdfones.Parameters.Add("pcodcli", OleDbType.Integer)
        '-------------------------------------------------
        Dim cmdinternet As New OleDb.OleDbCommand
        cmdinternet.Connection = cn
        ' Same pattern as the address query: internet contacts of the client, ordered by padrao
        ' descending and then chave.
        cmdinternet.CommandText = "select * from internetcliente inner join apoiointernet on internetcliente.codtipointernet=apoiointernet.codigo" & _
                                    " where internetcliente.codcli=@pcodcli order by internetcliente.padrao desc,internetcliente.chave"
        cmdinternet.Parameters.Add("pcodcli", OleDbType.Integer)
        '-------------------------------------------------
        Dim cmdcomissaototal As New OleDb.OleDbCommand
        cmdcomissaototal.Connection = cn
        ' Sums valor over the proposal's non-extra installments that have vlrecebido = 0. With no
        ' matching rows, SUM gives NULL, which the reading code below treats as zero.
        cmdcomissaototal.CommandText = "select sum(valor) from com_parcelas where chaveproposta=@pchaveproposta and vlrecebido=0 and parcelaextra='N'"
        cmdcomissaototal.Parameters.Add("pchaveproposta", OleDbType.Integer)
        ' Unlike the client-based commands, every proposal-keyed command gets its value at once,
        ' because wn_auxchaveproposta is already known before any load.
        cmdcomissaototal.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        Dim cmdcomissaototalrecebido As New OleDb.OleDbCommand
        cmdcomissaototalrecebido.Connection = cn
        cmdcomissaototalrecebido.CommandText = "select sum(vlrecebido) from com_parcelas where chaveproposta=@pchaveproposta and parcelaextra='N'"
        cmdcomissaototalrecebido.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdcomissaototalrecebido.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '-------------------------------------------------
        Dim cmdcamposcapa As New OleDb.OleDbCommand
        cmdcamposcapa.Connection = cn
        ' Cover fields are joined to their definitions so each row carries its caption (literal)
        ' and tipodado. Rows are ordered by the definition's ordem, not by the stored row.
        cmdcamposcapa.CommandText = "select apoiocampossegurocapa.descricao as literal,apoiocampossegurocapa.tipodado,campossegurocapa.* from campossegurocapa inner join apoiocampossegurocapa" & _
            " on campossegurocapa.codcampo=apoiocampossegurocapa.chavecampo where campossegurocapa.codorigem=@pchaveproposta order by apoiocampossegurocapa.ordem"
        cmdcamposcapa.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdcamposcapa.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '-------------------------------------------------
        Dim cmditens As New OleDb.OleDbCommand
        cmditens.Connection = cn
        ' Every join here is an inner join. A vehicle item whose kit, tracker, colour, use or
        ' deductible code has no matching lookup row is left out of the itens table and so gets no
        ' print row either.
        cmditens.CommandText = "select apoiokitgas.descrkit,apoiorastreador.descricao as descrrastreador,cores.nomecor,usoveiculo.descruso,apoiotipofranquia.descrfranquia,seg_itensauto.* from ((((seg_itensauto inner join apoiokitgas on seg_itensauto.kitgas=apoiokitgas.codkit)" & _
                                    " inner join apoiorastreador on seg_itensauto.rastreador=apoiorastreador.codigo) inner join cores on seg_itensauto.cor=cores.codcor) inner join usoveiculo on seg_itensauto.uso=usoveiculo.coduso)" & _
                                    " inner join apoiotipofranquia on seg_itensauto.tipofranquia=apoiotipofranquia.codfranquia" & _
                                    " where seg_itensauto.chaveproposta=@pchaveproposta order by nitem"
        cmditens.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmditens.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '-------------------------------------------------
        Dim cmdcoberturas As New OleDb.OleDbCommand
        cmdcoberturas.Connection = cn
        ' The items table in the joins comes from the text in wc_tabelaitens, so it is chosen at
        ' run time. OleDb binds parameters by position, so pchaveproposta is added before pcodramo
        ' to match the order in which they appear in the text.
        cmdcoberturas.CommandText = "select seg_itenscobertura.chaveitem,coberturas.descr,seg_itenscobertura.valorsegurado from (seg_itenscobertura inner join " & wc_tabelaitens & " on seg_itenscobertura.chaveitem=" & wc_tabelaitens & ".chaveitem) inner join coberturas" & _
            " on seg_itenscobertura.chavecobertura=coberturas.chavecobertura" & _
            " where " & wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itenscobertura.codramo=@pcodramo order by coberturas.ordem"
        cmdcoberturas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdcoberturas.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdcoberturas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        ' Coverages, clauses and item fields are all filtered by the line of business in
        ' stRamo.codramo as well as by the proposal.
        cmdcoberturas.Parameters("pcodramo").Value = stRamo.codramo
        '-------------------------------------------------
        Dim cmdclausulas As New OleDb.OleDbCommand
        cmdclausulas.Connection = cn
        cmdclausulas.CommandText = "select seg_itensclausula.chaveitem,clausulas.descr from (seg_itensclausula inner join " & wc_tabelaitens & " on seg_itensclausula.chaveitem=" & wc_tabelaitens & ".chaveitem) inner join clausulas" & _
            " on seg_itensclausula.chaveclausula=clausulas.chaveclausula" & _
            " where " & wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itensclausula.codramo=@pcodramo order by seg_itensclausula.chaveitem,clausulas.ordem"
        cmdclausulas.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdclausulas.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdclausulas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdclausulas.Parameters("pcodramo").Value = stRamo.codramo
        '-------------------------------------------------
        Dim cmdcondutores As New OleDb.OleDbCommand
        cmdcondutores.Connection = cn
        ' Drivers are reached through seg_itensauto, so only drivers of this proposal's vehicle
        ' items are loaded, ordered by their ordem across all items.
        cmdcondutores.CommandText = "select apoioecivil.descricao as descrecivil,seg_itenscondutor.* from (seg_itenscondutor inner join seg_itensauto on seg_itenscondutor.chaveitem=seg_itensauto.chaveitem)" & _
                    " inner join apoioecivil on seg_itenscondutor.ecivil=apoioecivil.codigo" & _
                    " where seg_itensauto.chaveproposta=@pchaveproposta order by seg_itenscondutor.ordem"
        cmdcondutores.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdcondutores.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '-------------------------------------------------
        Dim cmdperfil As New OleDb.OleDbCommand
        cmdperfil.Connection = cn
        ' The ordering by item, then question, then answer is required by the merge loop further
        ' down. That loop only joins answers of rows that sit next to each other with the same
        ' question and item.
        cmdperfil.CommandText = "select perfil_pergunta.pergunta,seg_itensperfil.* from (seg_itensperfil inner join seg_itensauto on seg_itensperfil.chaveitem=seg_itensauto.chaveitem)" & _
                    " inner join perfil_pergunta on seg_itensperfil.chavepergunta=perfil_pergunta.chavepergunta" & _
                    " where seg_itensauto.chaveproposta=@pchaveproposta" & _
                    " order by seg_itensperfil.chaveitem,seg_itensperfil.chavepergunta,seg_itensperfil.chaveresposta"
        cmdperfil.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdperfil.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '-------------------------------------------------
        Dim cmdacessorios As New OleDb.OleDbCommand
        cmdacessorios.Connection = cn
        ' Accessories carry both their own description and their group's description. Rows are
        ' ordered by seg_itensacessorio.ordem only, not by item.
        cmdacessorios.CommandText = "select apoiogrupoacessorio.descr as descrgrupo,acessorios.descr as descracessorio,seg_itensacessorio.chaveitem,seg_itensacessorio.valorsegurado from ((seg_itensacessorio inner join seg_itensauto" & _
                                    " on seg_itensacessorio.chaveitem=seg_itensauto.chaveitem) inner join acessorios on seg_itensacessorio.chaveacessorio=acessorios.chaveacessorio)" & _
                                    " inner join apoiogrupoacessorio on acessorios.codgrupoacessorio=apoiogrupoacessorio.codgrupoacessorio" & _
                                    " where seg_itensauto.chaveproposta=@pchaveproposta order by seg_itensacessorio.ordem"
        cmdacessorios.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdacessorios.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '-------------------------------------------------
        Dim cmdcampositem As New OleDb.OleDbCommand
        cmdcampositem.Connection = cn
        ' Item-level custom fields are linked to the vehicle item through codorigem = chaveitem
        ' and filtered by line of business. Rows are ordered by field definition order across all
        ' items.
        cmdcampositem.CommandText = "select apoiocamposseguroitem.descricao as literal,apoiocamposseguroitem.tipodado,camposseguroitem.*,seg_itensauto.chaveitem from (camposseguroitem inner join apoiocamposseguroitem" & _
                        " on camposseguroitem.codcampo=apoiocamposseguroitem.chavecampo) inner join seg_itensauto on camposseguroitem.codorigem=seg_itensauto.chaveitem" & _
                        " where seg_itensauto.chaveproposta=@pchaveproposta and camposseguroitem.codramo=@pcodramo order by apoiocamposseguroitem.ordem"
        cmdcampositem.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdcampositem.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdcampositem.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdcampositem.Parameters("pcodramo").Value = stRamo.codramo
        '-------------------------------------------------
        Dim cmdsinistro As New OleDb.OleDbCommand
        cmdsinistro.Connection = cn
        ' Loads only the item keys that have a claim process for this proposal, so each item can
        ' be checked for a claim.
        cmdsinistro.CommandText = "select chaveitem from sinistro_processo where chaveproposta=@pchaveproposta"
        cmdsinistro.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdsinistro.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '-------------------------------------------------            
        cn.Open()
        ' Each load from here on depends on cn being open. If any call throws, the Finally still
        ' closes cn and the exception passes to the caller.
        Try
        ' seg_proposta must come first. The next calls read chavepasta, codseg, codprod and other
        ' keys from its row 0, so if no proposal row is found the indexing throws.
        carrega_tabela_pint("seg_proposta", "seg_proposta", "chaveproposta", ds, "chaveproposta", wn_auxchaveproposta)
        ' The folder key comes from the proposal, and the folder in turn supplies codcli and
        ' codramo for the client and line-of-business loads below.
        carrega_tabela_pint("seg_pasta", "seg_pasta", "chavepasta", ds, "chavepasta", ds.Tables("seg_proposta").Rows(0).Item("chavepasta"))
        carrega_tabela_pint("clientes", "clientes", "codcli", ds, "codcli", ds.Tables("seg_pasta").Rows(0).Item("codcli"))
        carrega_tabela_pint("seguradoras", "seguradoras", "codseg", ds, "codseg", ds.Tables("seg_proposta").Rows(0).Item("codseg"))
        carrega_tabela_pint("produtores", "produtores", "codprod", ds, "codprod", ds.Tables("seg_proposta").Rows(0).Item("codprod"))
        carrega_tabela_pint("apoiotipoproposta", "apoiotipoproposta", "codtipoproposta", ds, "codtipoproposta", ds.Tables("seg_proposta").Rows(0).Item("tipoproposta"))
        carrega_tabela_pint("apoiotipoendosso", "apoiotipoendosso", "codtipoendosso", ds, "codtipoendosso", ds.Tables("seg_proposta").Rows(0).Item("tipoendosso"))
        carrega_tabela_pint("ramos", "ramos", "codramo", ds, "codramo", ds.Tables("seg_pasta").Rows(0).Item("codramo"))
        ' Document type, marital status, profession and income lookups each use a code read from
        ' row 0 of clientes, so clientes must already be loaded.
        carrega_tabela_pint("apoiotipodocumento", "apoiotipodocumento", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("tipodoc"))
        carrega_tabela_pint("apoioecivil", "apoioecivil", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("ecivil"))
        ' Unlike its neighbours, this call reads seg_parcelas filtered by the proposal key, and
        ' passes nparcela as its third argument.
        carrega_tabela_pint("parcelas", "seg_parcelas", "nparcela", ds, "chaveproposta", wn_auxchaveproposta)
        carrega_tabela_pint("apoioprofissao", "apoioprofissao", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("profissao"))
        carrega_tabela_pint("apoiorenda", "apoiorenda", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("renda"))
        ' The plain carrega_tabela calls take no filter value, in contrast with the
        ' carrega_tabela_pint calls that pass a column and a key.
        carrega_tabela("apoioformapag", "apoioformapag", "codigo", ds)
        carrega_tabela("apoiobanco", "apoiobanco", "codigo", ds)
        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela("apoiorelacao", "apoiorelacao", "codigo", ds)
        carrega_tabela("respostas", "perfil_resposta", "chaveresposta", ds)
        carrega_tabela("perfilordem", "perfil_questpergunta", "ordem", ds)
        ' padroesimpressao is the only table loaded with an empty string as the third argument.
        carrega_tabela("padroesimpressao", "padroesimpressao", "", ds)
        ' The proposal group is loaded using codigogrupo from the proposal row.
        carrega_tabela_pint("gruposproposta", "gruposproposta", "codigogrupo", ds, "codigogrupo", ds.Tables("seg_proposta").Rows(0).Item("codigogrupo"))
        carrega_tabela("apoiobandeiracartao", "apoiobandeiracartao", "codigo", ds)
        '-------------------------------------------------
        wn_comissaototal = 0
        ' wn_comissaototal is reset above so that a NULL sum leaves it at zero instead of keeping
        ' a value from an earlier load.
        Dim drcomissao As OleDb.OleDbDataReader
        drcomissao = cmdcomissaototal.ExecuteReader
        If drcomissao.Read Then
            If Not IsDBNull(drcomissao.GetValue(0)) Then
                ' Example: unreceived installments of 100 and 150 give 250 here. If received
                ' amounts on non-extra installments total 200, the next reader adds them, giving
                ' 450.
                wn_comissaototal = drcomissao.GetValue(0)
            End If
        End If
        drcomissao.Close()

        Dim drrecebido As OleDb.OleDbDataReader
        ' The first reader is closed before this one runs, so the two readers are never open on cn
        ' at the same time.
        drrecebido = cmdcomissaototalrecebido.ExecuteReader
        If drrecebido.Read Then
            If Not IsDBNull(drrecebido.GetValue(0)) Then
                ' The received sum is added to the unreceived sum, so wn_comissaototal covers all
                ' non-extra installments whether or not they have been paid.
                wn_comissaototal = wn_comissaototal + drrecebido.GetValue(0)
            End If
        End If
        drrecebido.Close()
        '-------------------------------------------------
        cmdenderecos.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        ' Fill uses the already open cn and leaves it open, so the adapters below reuse the same
        ' connection without reopening it.
        Dim taenderecos As New OleDb.OleDbDataAdapter(cmdenderecos)
        ' Fill appends to the table created earlier, so each table holds exactly what these
        ' queries return for this proposal.
        taenderecos.Fill(ds.Tables("enderecos"))
        '-------------------------------------------------
        cmdfones.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        Dim tafones As New OleDb.OleDbDataAdapter(cmdfones)
        tafones.Fill(ds.Tables("fones"))
        '-------------------------------------------------
        cmdinternet.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        Dim tainternet As New OleDb.OleDbDataAdapter(cmdinternet)
        tainternet.Fill(ds.Tables("internet"))
        '-------------------------------------------------
        Dim tacamposcapa As New OleDb.OleDbDataAdapter(cmdcamposcapa)
        ' The proposal-keyed adapters need nothing from the loaded tables, because their
        ' parameters were set when the commands were built.
        tacamposcapa.Fill(ds.Tables("camposcapa"))
        '-------------------------------------------------
        Dim taitens As New OleDb.OleDbDataAdapter(cmditens)
        ' ds.Tables("itens") feeds the print-selection loop at the end, so its row order, by
        ' nitem, becomes the print row order.
        taitens.Fill(ds.Tables("itens"))
        '-------------------------------------------------
        Dim tacoberturas As New OleDb.OleDbDataAdapter(cmdcoberturas)
        ' Coverages and clauses depend on wc_tabelaitens and stRamo.codramo holding their values
        ' before this method runs.
        tacoberturas.Fill(ds.Tables("coberturas"))
        '-------------------------------------------------
        Dim taclausulas As New OleDb.OleDbDataAdapter(cmdclausulas)
        taclausulas.Fill(ds.Tables("clausulas"))
        '-------------------------------------------------
        Dim tacondutores As New OleDb.OleDbDataAdapter(cmdcondutores)
        tacondutores.Fill(ds.Tables("condutores"))
        '-------------------------------------------------
        Dim taperfil As New OleDb.OleDbDataAdapter(cmdperfil)
        taperfil.Fill(ds.Tables("perfil"))
        '-------------------------------------------------
        Dim taacessorios As New OleDb.OleDbDataAdapter(cmdacessorios)
        taacessorios.Fill(ds.Tables("acessorios"))
        '-------------------------------------------------
        Dim tacampositem As New OleDb.OleDbDataAdapter(cmdcampositem)
        tacampositem.Fill(ds.Tables("campositem"))
        '-------------------------------------------------
        Dim tasinistro As New OleDb.OleDbDataAdapter(cmdsinistro)
        ' The claims fill is the last step that needs cn. Everything after the Finally works on
        ' memory or on cnSuporte.
        tasinistro.Fill(ds.Tables("itens_sinistro"))
        Finally
        ' Closing here keeps cn from staying open when a row-0 lookup or a Fill throws.
        cn.Close()
        End Try
        '-------------------------------------------------
        Dim drperfil As DataRow
        ' wl_diferente marks whether the current profile row starts a new grid row (True) or
        ' continues the previous one (False).
        Dim wl_diferente As Boolean
        Dim I As Integer
        Dim II As Integer
        ' Example: rows (item 5, question 3, answer 10), (5, 3, 12), (5, 4, 0) produce two grid
        ' rows. The first holds the texts of answers 10 and 12 joined by a line break, and the
        ' second holds the free text of question 4.
        For I = 0 To ds.Tables("perfil").Rows.Count - 1
            drperfil = ds.Tables("perfil").Rows(I)
            'verifica se o item da pergunta deverá ser adicionada na grid ou não 
            wl_diferente = True
            ' Row 0 has no previous row, so it always starts a grid row.
            If I <> 0 Then
                ' A row is a continuation only when both question and item match the previous row.
                ' The same question on another item starts a new grid row.
                If ds.Tables("perfil").Rows(I).Item("chavepergunta") = ds.Tables("perfil").Rows(I - 1).Item("chavepergunta") And _
                        ds.Tables("perfil").Rows(I).Item("chaveitem") = ds.Tables("perfil").Rows(I - 1).Item("chaveitem") Then
                    wl_diferente = False
                End If
            End If
            ' New rows are always appended, so dbg.Rows.Count - 1 addresses the row just added and
            ' also the row any later continuation appends to.
            If wl_diferente = True Then
                dbg.Rows.Add()
                dbg.Item("pergunta", dbg.Rows.Count - 1).Value = drperfil.Item("pergunta")
                dbg.Item("chavepergunta", dbg.Rows.Count - 1).Value = drperfil.Item("chavepergunta")
                dbg.Item("chaveitem", dbg.Rows.Count - 1).Value = drperfil.Item("chaveitem")
                ' A chaveresposta of 0 means the answer is the row's own respostatexto. Any other
                ' key is looked up in the respostas table loaded from perfil_resposta.
                If drperfil.Item("chaveresposta") = 0 Then
                    dbg.Item("resposta", dbg.Rows.Count - 1).Value = ds.Tables("perfil").Rows(I).Item("respostatexto")
                Else
                    ' Linear search stopped at the first match. If no answer has that key, the new
                    ' grid row keeps an empty resposta.
                    For II = 0 To ds.Tables("respostas").Rows.Count - 1
                        If ds.Tables("respostas").Rows(II).Item("chaveresposta") = drperfil.Item("chaveresposta") Then
                            dbg.Item("resposta", dbg.Rows.Count - 1).Value = ds.Tables("respostas").Rows(II).Item("resposta")
                            Exit For
                        End If
                    Next
                End If
            Else
                'caso contrario soma a resposta existente na grid com a próxima na tabela
                If drperfil.Item("chaveresposta") = 0 Then
                    ' Continuation rows append their answer to the previous grid cell after
                    ' Chr(13) & Chr(10), a CR LF line break, so several answers to one question
                    ' show as lines of one cell.
                    dbg.Item("resposta", dbg.Rows.Count - 1).Value = dbg.Item("resposta", dbg.Rows.Count - 1).Value & Chr(13) & Chr(10) & ds.Tables("perfil").Rows(I).Item("respostatexto")
                Else
                    For II = 0 To ds.Tables("respostas").Rows.Count - 1
                        If ds.Tables("respostas").Rows(II).Item("chaveresposta") = drperfil.Item("chaveresposta") Then
                            dbg.Item("resposta", dbg.Rows.Count - 1).Value = dbg.Item("resposta", dbg.Rows.Count - 1).Value & Chr(13) & Chr(10) & ds.Tables("respostas").Rows(II).Item("resposta")
                            Exit For
                        End If
                    Next
                End If
            End If
            ' Clears the reference before the next row. The next iteration reassigns it anyway.
            drperfil = Nothing
        Next
        '---------------------------------------------------------
        'carrega a ordem como está listada na wizard e ordena a grid pela chaveitem e ordem
        '---------------------------------------------------------
        For I = 0 To dbg.Rows.Count - 1
            ' Each grid row is matched to the wizard order by question key only. If several
            ' perfilordem rows share that key, the last match wins, because this loop does not
            ' exit early.
            For II = 0 To ds.Tables("perfilordem").Rows.Count - 1
                ' The cell value is converted with CInt because dbg cells hold objects, while the
                ' dataset item is compared as is.
                If ds.Tables("perfilordem").Rows(II).Item("chavepergunta") = CInt(dbg.Item("CHAVEPERGUNTA", I).Value) Then
                    dbg.Item("ORDEM", I).Value = ds.Tables("perfilordem").Rows(II).Item("ordem")
                    ' The sort key puts the item key before the wizard order, each passed through
                    ' strzeron with width 7. The text sort then groups answers by item and orders
                    ' them within an item, as long as both parts have a fixed width.
                    dbg.Item("ordenar", I).Value = strzeron(CInt(dbg.Item("CHAVEITEM", I).Value), 7) & strzeron(ds.Tables("perfilordem").Rows(II).Item("ordem"), 7)
                End If
            Next
        Next
        ' Sorting on the text column ORDENAR means grid rows with no perfilordem match keep an
        ' empty key and sort ahead of matched ones.
        dbg.Sort(dbg.Columns("ORDENAR"), System.ComponentModel.ListSortDirection.Ascending)
        '----------------------------------------------------------
        cnSuporte.Open()
        ' Fuel types come from the support database, so they need their own connection, closed in
        ' Finally even when the load fails.
        Try
        ' carrega_tabela_cn takes the connection explicitly, unlike the other loaders, which work
        ' against cn.
        carrega_tabela_cn("combustivel", "combustivel", "codcomb", ds, cnSuporte)
        Finally
        cnSuporte.Close()
        End Try
        '----------------------------------------------------------
        'preenche dataset que determina quais itens imprimir
        '----------------------------------------------------------
        For I = 0 To ds.Tables("itens").Rows.Count - 1
            ' One print row is added per loaded vehicle item. Rows(I) refers to the row just added
            ' only when impressao_proposta starts the loop empty.
            DsetOutros.impressao_proposta.Rows.Add()
            ' Every item is selected for printing by default, with its description and plate
            ' trimmed of surrounding spaces.
            DsetOutros.impressao_proposta.Rows(I).Item("imprimir") = True
            DsetOutros.impressao_proposta.Rows(I).Item("descricao") = Trim(ds.Tables("itens").Rows(I).Item("descr"))
            DsetOutros.impressao_proposta.Rows(I).Item("placa") = Trim(ds.Tables("itens").Rows(I).Item("placa"))
        Next
        ' The function has no declared return type, so it returns an Object. True is returned only
        ' when every step completes, because any earlier exception leaves the method before this
        ' line.
        Return True
    End Function
End Class
