' Gathers every record needed to show one proposal into the form's dataset `ds`, its profile grid
' `dbg` and the print list in `DsetOutros`. The method first builds parameterized OleDb commands.
' It then opens the shared connection `cn` once and, inside Try/Finally, loads the proposal and
' the rows chained from it, sums the instalments and fills the detail tables through data
' adapters. After closing the connection it merges the profile answers into grid rows, orders
' them, loads fuel codes from `cnSuporte` and adds one print row per item. The steps must run in
' this order because later lookups read keys from rows loaded earlier.
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Math
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmFichaTodas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without a return type, so it returns Object; the only value returned is True, and
    ''' any failure surfaces as an exception. Reads form-level state: `wn_auxchaveproposta`,
    ''' `wc_tabelaitens`, `stRamo.codramo`, `cn`, `cnSuporte` and `ds`. Fill(ds.Tables(name)) throws
    ''' if `ds` has no table of that name, so every target table must already exist.
    ''' </summary>
    Public Function carrega_dataset_A()
        ' The three client commands get their parameter value later, at the Fill calls below,
        ' because the client code is only known once `seg_pasta` has been loaded.
        Dim cmdEnderecos As New OleDb.OleDbCommand
        With cmdEnderecos
            .Connection = cn
            .CommandText = "select * from enderecoscliente inner join apoioendereco on enderecoscliente.codtipoendereco=apoioendereco.codigo where enderecoscliente.codcli=@pcodcli order by enderecoscliente.padrao desc,enderecoscliente.chave"
            .Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        End With

        Dim cmdFones As New OleDb.OleDbCommand
        With cmdFones
            .Connection = cn
            .CommandText = "select * from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where fonescliente.codcli=@pcodcli order by fonescliente.chave"
            .Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        End With

        Dim cmdInternet As New OleDb.OleDbCommand
        With cmdInternet
            .Connection = cn
            .CommandText = "select * from internetcliente inner join apoiointernet on internetcliente.codtipointernet=apoiointernet.codigo where internetcliente.codcli=@pcodcli order by internetcliente.padrao desc,internetcliente.chave"
            .Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        End With

        ' Unlike the client commands, the proposal-based commands are bound at once, because the
        ' proposal key is already known on entry.
        Dim cmdParcelasAVencer As New OleDb.OleDbCommand
        With cmdParcelasAVencer
            .Connection = cn
            ' Sums the face value of regular instalments (`parcelaextra='N'`) that have nothing
            ' received. With no matching rows, SUM yields a single NULL row, which the reader code
            ' checks for.
            .CommandText = "select sum(valor) from com_parcelas where chaveproposta=@pchaveproposta and vlrecebido=0 and parcelaextra='N'"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim cmdParcelasRecebidas As New OleDb.OleDbCommand
        With cmdParcelasRecebidas
            .Connection = cn
            ' Sums the received amounts of regular instalments. The two sums are added together
            ' later: for example, unpaid instalments of 200 and 300 plus 250 already received give
            ' a total of 750.
            .CommandText = "select sum(vlrecebido) from com_parcelas where chaveproposta=@pchaveproposta and parcelaextra='N'"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim CmdCamposCapa As New OleDb.OleDbCommand
        With CmdCamposCapa
            .Connection = cn
            .CommandText = "select apoiocampossegurocapa.descricao as literal,apoiocampossegurocapa.tipodado,campossegurocapa.* from campossegurocapa inner join apoiocampossegurocapa on campossegurocapa.codcampo=apoiocampossegurocapa.chavecampo where campossegurocapa.codorigem=@pchaveproposta order by apoiocampossegurocapa.ordem"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim CmdItem As New OleDb.OleDbCommand
        With CmdItem
            .Connection = cn
            .CommandText = "select apoiokitgas.descrkit,apoiorastreador.descricao as descrrastreador,cores.nomecor,usoveiculo.descruso,apoiotipofranquia.descrfranquia,seg_itensauto.* from ((((seg_itensauto inner join apoiokitgas on seg_itensauto.kitgas=apoiokitgas.codkit) inner join apoiorastreador on seg_itensauto.rastreador=apoiorastreador.codigo) inner join cores on seg_itensauto.cor=cores.codcor) inner join usoveiculo on seg_itensauto.uso=usoveiculo.coduso) inner join apoiotipofranquia on seg_itensauto.tipofranquia=apoiotipofranquia.codfranquia where seg_itensauto.chaveproposta=@pchaveproposta order by nitem"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim CmdCoberturas As New OleDb.OleDbCommand
        With CmdCoberturas
            .Connection = cn
            ' The item table name comes from `wc_tabelaitens` at run time, so that table must have
            ' `chaveitem` and `chaveproposta` columns. OleDb binds parameters by position, so they
            ' are added in the order the placeholders appear: proposal first, then line.
            .CommandText = "select seg_itenscobertura.chaveitem,coberturas.descr,seg_itenscobertura.valorsegurado from (seg_itenscobertura inner join " + wc_tabelaitens + " on seg_itenscobertura.chaveitem=" + wc_tabelaitens + ".chaveitem) inner join coberturas on seg_itenscobertura.chavecobertura=coberturas.chavecobertura where " + wc_tabelaitens + ".chaveproposta=@pchaveproposta and seg_itenscobertura.codramo=@pcodramo order by coberturas.ordem"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo
        End With

        Dim CmdClausulas As New OleDb.OleDbCommand
        With CmdClausulas
            .Connection = cn
            ' Ordered by item and then clause order, so each item's clauses come out together.
            .CommandText = "select seg_itensclausula.chaveitem,clausulas.descr from (seg_itensclausula inner join " + wc_tabelaitens + " on seg_itensclausula.chaveitem=" + wc_tabelaitens + ".chaveitem) inner join clausulas on seg_itensclausula.chaveclausula=clausulas.chaveclausula where " + wc_tabelaitens + ".chaveproposta=@pchaveproposta and seg_itensclausula.codramo=@pcodramo order by seg_itensclausula.chaveitem,clausulas.ordem"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo
        End With

        Dim CmdCondutores As New OleDb.OleDbCommand
        With CmdCondutores
            .Connection = cn
            ' Conductors, profile answers and accessories join the fixed `seg_itensauto` table
            ' rather than `wc_tabelaitens`.
            .CommandText = "select apoioecivil.descricao as descrecivil,seg_itenscondutor.* from (seg_itenscondutor inner join seg_itensauto on seg_itenscondutor.chaveitem=seg_itensauto.chaveitem) inner join apoioecivil on seg_itenscondutor.ecivil=apoioecivil.codigo where seg_itensauto.chaveproposta=@pchaveproposta order by seg_itenscondutor.ordem"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim CmdPerfil As New OleDb.OleDbCommand
        With CmdPerfil
            .Connection = cn
            ' Sorting by item, question and answer puts every answer to the same question of the
            ' same item on adjacent rows. The merge loop after the connection closes depends on
            ' that.
            .CommandText = "select perfil_pergunta.pergunta,seg_itensperfil.* from (seg_itensperfil inner join seg_itensauto on seg_itensperfil.chaveitem=seg_itensauto.chaveitem) inner join perfil_pergunta on seg_itensperfil.chavepergunta=perfil_pergunta.chavepergunta where seg_itensauto.chaveproposta=@pchaveproposta order by seg_itensperfil.chaveitem,seg_itensperfil.chavepergunta,seg_itensperfil.chaveresposta"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim CmdAcessorios As New OleDb.OleDbCommand
        With CmdAcessorios
            .Connection = cn
            .CommandText = "select apoiogrupoacessorio.descr as descrgrupo,acessorios.descr as descracessorio,seg_itensacessorio.chaveitem,seg_itensacessorio.valorsegurado from ((seg_itensacessorio inner join seg_itensauto on seg_itensacessorio.chaveitem=seg_itensauto.chaveitem) inner join acessorios on seg_itensacessorio.chaveacessorio=acessorios.chaveacessorio) inner join apoiogrupoacessorio on acessorios.codgrupoacessorio=apoiogrupoacessorio.codgrupoacessorio where seg_itensauto.chaveproposta=@pchaveproposta order by seg_itensacessorio.ordem"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim CmdCamposItem As New OleDb.OleDbCommand
        With CmdCamposItem
            .Connection = cn
            ' Only fields whose `codramo` matches the current line are returned; they are ordered
            ' by the field order in the lookup table.
            .CommandText = "select apoiocamposseguroitem.descricao as literal,apoiocamposseguroitem.tipodado,camposseguroitem.*,seg_itensauto.chaveitem from (camposseguroitem inner join apoiocamposseguroitem on camposseguroitem.codcampo=apoiocamposseguroitem.chavecampo) inner join seg_itensauto on camposseguroitem.codorigem=seg_itensauto.chaveitem where seg_itensauto.chaveproposta=@pchaveproposta and camposseguroitem.codramo=@pcodramo order by apoiocamposseguroitem.ordem"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo
        End With

        Dim commandSINISTROS As New OleDb.OleDbCommand
        With commandSINISTROS
            .Connection = cn
            ' Returns the item keys that have a row in `sinistro_processo` for this proposal.
            .CommandText = "select chaveitem from sinistro_processo where chaveproposta=@pchaveproposta"
            .Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        ' One open connection serves every reader and adapter below. Fill leaves an already-open
        ' connection open, and the Finally block closes it even when a load throws.
        cn.Open()
        Try

        ' `seg_proposta` must be loaded first, since most of the following calls take their filter
        ' value from its row 0. If the proposal is not found, Rows(0) throws and nothing further
        ' loads.
        Call carrega_tabela_pint("seg_proposta", "seg_proposta", "chaveproposta", ds, "chaveproposta", wn_auxchaveproposta)
        ' Folder and client form a chain: the proposal gives `chavepasta`, and that folder row
        ' gives `codcli` and `codramo`.
        Call carrega_tabela_pint("seg_pasta", "seg_pasta", "chavepasta", ds, "chavepasta", ds.Tables("seg_proposta").Rows(0).Item("chavepasta"))
        Call carrega_tabela_pint("clientes", "clientes", "codcli", ds, "codcli", ds.Tables("seg_pasta").Rows(0).Item("codcli"))
        Call carrega_tabela_pint("seguradoras", "seguradoras", "codseg", ds, "codseg", ds.Tables("seg_proposta").Rows(0).Item("codseg"))
        Call carrega_tabela_pint("produtores", "produtores", "codprod", ds, "codprod", ds.Tables("seg_proposta").Rows(0).Item("codprod"))
        Call carrega_tabela_pint("apoiotipoproposta", "apoiotipoproposta", "codtipoproposta", ds, "codtipoproposta", ds.Tables("seg_proposta").Rows(0).Item("tipoproposta"))
        Call carrega_tabela_pint("apoiotipoendosso", "apoiotipoendosso", "codtipoendosso", ds, "codtipoendosso", ds.Tables("seg_proposta").Rows(0).Item("tipoendosso"))

        Call carrega_tabela_pint("ramos", "ramos", "codramo", ds, "codramo", ds.Tables("seg_pasta").Rows(0).Item("codramo"))
        ' These client lookups take their codes from the client row loaded just above.
        Call carrega_tabela_pint("apoiotipodocumento", "apoiotipodocumento", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("tipodoc"))
        Call carrega_tabela_pint("apoioecivil", "apoioecivil", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("ecivil"))
        ' Instalments are filtered by the proposal key, not by the `nparcela` key column.
        Call carrega_tabela_pint("parcelas", "seg_parcelas", "nparcela", ds, "chaveproposta", wn_auxchaveproposta)
        Call carrega_tabela_pint("apoioprofissao", "apoioprofissao", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("profissao"))
        Call carrega_tabela_pint("apoiorenda", "apoiorenda", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("renda"))
        ' `carrega_tabela` is called without a filter value. `respostas` and `perfilordem` supply
        ' the answer texts and question order used by the grid loops.
        Call carrega_tabela("apoioformapag", "apoioformapag", "codigo", ds)
        Call carrega_tabela("apoiobanco", "apoiobanco", "codigo", ds)
        Call carrega_tabela("parametros", "parametros", "nome", ds)
        Call carrega_tabela("apoiorelacao", "apoiorelacao", "codigo", ds)
        Call carrega_tabela("respostas", "perfil_resposta", "chaveresposta", ds)
        Call carrega_tabela("perfilordem", "perfil_questpergunta", "ordem", ds)
        Call carrega_tabela("padroesimpressao", "padroesimpressao", "", ds)
        Call carrega_tabela_pint("gruposproposta", "gruposproposta", "codigogrupo", ds, "codigogrupo", ds.Tables("seg_proposta").Rows(0).Item("codigogrupo"))
        Call carrega_tabela("apoiobandeiracartao", "apoiobandeiracartao", "codigo", ds)

        'carrega a comissao de todas as parcelas
        wn_comissaototal = 0

        ' The reader returns one row whose value is DBNull when no instalment matched, so the
        ' total stays 0 in that case.
        Dim rdParcelasAVencer As OleDb.OleDbDataReader = cmdParcelasAVencer.ExecuteReader
        If rdParcelasAVencer.Read Then
            If Not IsDBNull(rdParcelasAVencer.GetValue(0)) Then
                wn_comissaototal = rdParcelasAVencer.GetValue(0)
            End If
        End If

        ' Adds the received sum to the unpaid sum; a null result leaves the total unchanged.
        Dim rdParcelasRecebidas As OleDb.OleDbDataReader = cmdParcelasRecebidas.ExecuteReader
        If rdParcelasRecebidas.Read Then
            If Not IsDBNull(rdParcelasRecebidas.GetValue(0)) Then
                wn_comissaototal += rdParcelasRecebidas.GetValue(0)
            End If
        End If

        ' The client code is read from the folder row, the same value used to load `clientes`.
        cmdEnderecos.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        Dim daEnderecos As New OleDb.OleDbDataAdapter(cmdEnderecos)
        ' Fill appends the query rows to the existing typed table; the column names returned by
        ' the query must match that table's columns.
        daEnderecos.Fill(ds.Tables("enderecos"))

        cmdFones.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        Dim daFones As New OleDb.OleDbDataAdapter(cmdFones)
        daFones.Fill(ds.Tables("fones"))

        cmdInternet.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        Dim daInternet As New OleDb.OleDbDataAdapter(cmdInternet)
        daInternet.Fill(ds.Tables("internet"))

        Dim daCamposCapa As New OleDb.OleDbDataAdapter(CmdCamposCapa)
        daCamposCapa.Fill(ds.Tables("camposcapa"))

        Dim daItens As New OleDb.OleDbDataAdapter(CmdItem)
        daItens.Fill(ds.Tables("itens"))

        Dim daCoberturas As New OleDb.OleDbDataAdapter(CmdCoberturas)
        daCoberturas.Fill(ds.Tables("coberturas"))

        Dim daClausulas As New OleDb.OleDbDataAdapter(CmdClausulas)
        daClausulas.Fill(ds.Tables("clausulas"))

        Dim daCondutores As New OleDb.OleDbDataAdapter(CmdCondutores)
        daCondutores.Fill(ds.Tables("condutores"))

        Dim daPerfil As New OleDb.OleDbDataAdapter(CmdPerfil)
        daPerfil.Fill(ds.Tables("perfil"))

        Dim daAcessorios As New OleDb.OleDbDataAdapter(CmdAcessorios)
        daAcessorios.Fill(ds.Tables("acessorios"))

        Dim daCamposItem As New OleDb.OleDbDataAdapter(CmdCamposItem)
        daCamposItem.Fill(ds.Tables("campositem"))

        Dim daSinistros As New OleDb.OleDbDataAdapter(commandSINISTROS)
        daSinistros.Fill(ds.Tables("itens_sinistro"))

        Finally
            ' Only `cn` is closed here; the readers above are not closed explicitly.
            cn.Close()
        End Try

        'joga as perguntas na grade
        Dim wl_diferente As Boolean
        Dim wdrPer As DataRow
        ' Merges consecutive profile rows with the same item and question into one grid row. For
        ' example, the rows (item 5, question 3, answer 10), (5, 3, answer 11) and (5, 4, answer
        ' 0) produce two grid rows. The first holds the texts of answers 10 and 11 on separate
        ' lines; the second holds the free text of its row.
        For X As Integer = 0 To ds.Tables("perfil").Rows.Count - 1
            wdrPer = ds.Tables("perfil").Rows(X)
            wl_diferente = True
            If X <> 0 Then
                ' Uses And, not AndAlso, so both comparisons always run; a DBNull key would make
                ' the comparison fail.
                If ds.Tables("perfil").Rows(X).Item("chavepergunta") = ds.Tables("perfil").Rows(X - 1).Item("chavepergunta") And _
                    ds.Tables("perfil").Rows(X).Item("chaveitem") = ds.Tables("perfil").Rows(X - 1).Item("chaveitem") Then
                    wl_diferente = False
                End If
            End If

            If wl_diferente Then
                dbg.Rows.Add()
                dbg.Item("pergunta", dbg.Rows.Count - 1).Value = wdrPer.Item("pergunta")
                dbg.Item("chavepergunta", dbg.Rows.Count - 1).Value = wdrPer.Item("chavepergunta")
                dbg.Item("chaveitem", dbg.Rows.Count - 1).Value = wdrPer.Item("chaveitem")
                ' An answer key of 0 marks a free-text answer taken from `respostatexto`. Any
                ' other key is found by a linear search of `respostas`; if none matches, the cell
                ' is left empty.
                If wdrPer.Item("chaveresposta") = 0 Then
                    dbg.Item("resposta", dbg.Rows.Count - 1).Value = ds.Tables("perfil").Rows(X).Item("respostatexto")
                Else
                    For a As Integer = 0 To ds.Tables("respostas").Rows.Count - 1
                        If ds.Tables("respostas").Rows(a).Item("chaveresposta") = wdrPer.Item("chaveresposta") Then
                            dbg.Item("resposta", dbg.Rows.Count - 1).Value = ds.Tables("respostas").Rows(a).Item("resposta")
                            Exit For
                        End If
                    Next
                End If
            Else
                If wdrPer.Item("chaveresposta") = 0 Then
                    ' A continuation row appends its answer to the last grid row, separated by a
                    ' line break.
                    dbg.Item("resposta", dbg.Rows.Count - 1).Value = dbg.Item("resposta", dbg.Rows.Count - 1).Value & vbCrLf & ds.Tables("perfil").Rows(X).Item("respostatexto")
                Else
                    For a As Integer = 0 To ds.Tables("respostas").Rows.Count - 1
                        If ds.Tables("respostas").Rows(a).Item("chaveresposta") = wdrPer.Item("chaveresposta") Then
                            dbg.Item("resposta", dbg.Rows.Count - 1).Value = dbg.Item("resposta", dbg.Rows.Count - 1).Value & vbCrLf & ds.Tables("respostas").Rows(a).Item("resposta")
                            Exit For
                        End If
                    Next
                End If
            End If
            ' Set to Nothing because the next pass assigns it again.
            wdrPer = Nothing
        Next

        ' Gives each grid row the position of its question from `perfilordem`. The sort key is the
        ' `strzeron` text of the item key followed by that of the position, so rows group by item
        ' before position. The inner loop does not exit early, so the last matching row wins; rows
        ' with no match keep empty ORDEM and ordenar cells.
        For X As Integer = 0 To dbg.Rows.Count - 1
            For a As Integer = 0 To ds.Tables("perfilordem").Rows.Count - 1
                If ds.Tables("perfilordem").Rows(a).Item("chavepergunta") = CInt(dbg.Item("CHAVEPERGUNTA", X).Value) Then
                    dbg.Item("ORDEM", X).Value = ds.Tables("perfilordem").Rows(a).Item("ordem")
                    dbg.Item("ordenar", X).Value = strzeron(dbg.Item("CHAVEITEM", X).Value, 7) & strzeron(ds.Tables("perfilordem").Rows(a).Item("ordem"), 7)
                End If
            Next
        Next
        ' A text sort on the combined key column sets the order in which the answers are shown.
        dbg.Sort(dbg.Columns("ORDENAR"), System.ComponentModel.ListSortDirection.Ascending)

        ' Fuel codes come from the separate `cnSuporte` connection, opened and closed around this
        ' single call and outside the Try block.
        cnSuporte.Open()
        Call carrega_tabela_cn("combustivel", "combustivel", "codcomb", ds, cnSuporte)
        cnSuporte.Close()

        ' Adds one print row per loaded item, ticked for printing by default. New rows are
        ' addressed by X, so `impressao_proposta` must be empty beforehand or the values land on
        ' earlier rows.
        For X As Integer = 0 To ds.Tables("itens").Rows.Count - 1
            DsetOutros.impressao_proposta.Rows.Add()
            DsetOutros.impressao_proposta.Rows(X).Item("imprimir") = True
            DsetOutros.impressao_proposta.Rows(X).Item("descricao") = Trim(ds.Tables("itens").Rows(X).Item("descr"))
            DsetOutros.impressao_proposta.Rows(X).Item("placa") = Trim(ds.Tables("itens").Rows(X).Item("placa"))
        Next

        ' Reached only when every step succeeded; a failure throws instead of returning False.
        Return True
    End Function
End Class
