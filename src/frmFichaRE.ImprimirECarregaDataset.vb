' Loads one insurance proposal and its related rows into the shared DataSet ds, and prints it as a
' form, optionally saving the chosen layout options. carrega_dataset fills ds through one open
' connection, adds up the commission total into wn_comissaototal, and then builds the DsetOutros
' item and invoice rows that the screen lists. cmdImprimir_Click works on that state: it checks
' which invoice is marked, sets wn_chavefatura, calls imprime_ficha, and can write the checkbox
' and option choices back to padroesimpressao. carrega_dataset must run before a click, because
' the click maps a marked row in the invoice grid table to the row with the same index in ds
' "faturas".
Imports System.Data.OleDb

Partial Public Class frmFichaRE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the invoice selection, which is needed only when parcels or commissions are
    ''' printed, then prints. The layout is saved only after imprime_ficha returns, and only if
    ''' chkSalvar is checked.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles cmdImprimir.Click

        ' ************************************************
        ' *** tratamento para verificar a fatura marcada
        ' ***********************************************
        If DsetOutros.impressao_proposta_fatura.Rows.Count <> 0 And _
        (chkParcelas.Checked = True Or chkComissoes.Checked = True) Then
            ' ************************************
            ' ***a ficha deve ser por fatura
            ' ***capturamos qual foi a fatura marcada no grid
            ' ************************************
            Dim li_cont As Integer = 0
            ' li_qmarcado counts the marked invoices. li_linha keeps the index of the last marked
            ' one, which is the one used when exactly one is marked.
            Dim li_qmarcado As Integer = 0
            Dim li_linha As Integer = 0
            For li_cont = 0 To DsetOutros.impressao_proposta_fatura.Rows.Count - 1
                If DsetOutros.impressao_proposta_fatura.Rows(li_cont)("IMPRIMIR") = True Then
                    li_qmarcado = li_qmarcado + 1
                    li_linha = li_cont
                End If
            Next
            ' Three outcomes. With no invoice marked, the user is asked to mark one. With two or
            ' more marked (for example rows 0 and 2, giving li_qmarcado = 2), the user is told to
            ' pick a single invoice. In both cases the handler leaves without printing.
            If li_qmarcado = 0 Then
                Rotinas.mensagem("Marque a fatura que você deseja exibir os dados de parcelas e/ou comissões.")
                Exit Sub
            ElseIf Not li_qmarcado < 2 Then
                Rotinas.mensagem("Você deve selecionar apenas uma fatura para impressão.")
                Exit Sub
            Else
                ' The index is valid in ds "faturas" because carrega_dataset adds one grid row per
                ' invoice row, in the same order, so grid row N describes faturas row N.
                wn_chavefatura = ds.Tables("faturas").Rows(li_linha)("chavefatura")
            End If
        Else
            ' The shared key is reset to 0 whenever no invoice-specific section is requested or
            ' there are no invoices, so a key from an earlier click doesn't carry over.
            wn_chavefatura = 0
        End If

        '***********************************
        '* chamamos a procedure que imprime
        '***********************************
        imprime_ficha()


        ' *********************************
        ' *** salvamos nosso layout
        ' *********************************
        If chkSalvar.Checked Then
            ' The UPDATE has no WHERE clause, so every row in padroesimpressao receives the
            ' current choices.
            Dim cm As New OleDbCommand
            cm.Connection = cn
            cm.CommandText = "update padroesimpressao set " & _
            "R_COR=@pR_COR," & _
            "R_CLIENTEPF=@pR_CLIENTEPF," & _
            "R_CLIENTEPJ=@pR_CLIENTEPJ," & _
            "R_ENDERECO=@pR_ENDERECO," & _
            "R_TELEFONES=@pR_TELEFONES," & _
            "R_INTERNET=@pR_INTERNET," & _
            "R_PARCELAS=@pR_PARCELAS," & _
            "R_PREMIOS=@pR_PREMIOS," & _
            "R_COMISSOES=@pR_COMISSOES," & _
            "R_EXTRAPROPOSTA=@pR_EXTRAPROPOSTA," & _
            "R_OBSPROPOSTA=@pR_OBSPROPOSTA," & _
            "R_COBERTURAS=@pR_COBERTURAS," & _
            "R_CLAUSULAS=@pR_CLAUSULAS," & _
            "R_OBSITEM=@pR_OBSITEM," & _
            "R_EXTRAITEM=@pR_EXTRAITEM," & _
            "R_TITULO=@pR_TITULO," & _
            "R_ASSINA=@pR_ASSINA," & _
            "R_SINISTRO=@pR_SINISTRO"

            'colocamos os parametros dentro do comando
            cm.Parameters.Add("pR_COR", OleDbType.VarChar)
            ' OleDb binds parameters by position rather than by name, so these Add calls must stay
            ' in the same order as the placeholders in the SQL text.
            cm.Parameters.Add("pR_CLIENTEPF", OleDbType.VarChar)
            cm.Parameters.Add("pR_CLIENTEPJ", OleDbType.VarChar)
            cm.Parameters.Add("pR_ENDERECO", OleDbType.VarChar)
            cm.Parameters.Add("pR_TELEFONES", OleDbType.VarChar)
            cm.Parameters.Add("pR_INTERNET", OleDbType.VarChar)
            cm.Parameters.Add("pR_PARCELAS", OleDbType.VarChar)
            cm.Parameters.Add("pR_PREMIOS", OleDbType.VarChar)
            cm.Parameters.Add("pR_COMISSOES", OleDbType.VarChar)
            cm.Parameters.Add("pR_EXTRAPROPOSTA", OleDbType.VarChar)
            cm.Parameters.Add("pR_OBSPROPOSTA", OleDbType.VarChar)
            cm.Parameters.Add("pR_COBERTURAS", OleDbType.VarChar)
            cm.Parameters.Add("pR_CLAUSULAS", OleDbType.VarChar)
            cm.Parameters.Add("pR_OBSITEM", OleDbType.VarChar)
            cm.Parameters.Add("pR_EXTRAITEM", OleDbType.VarChar)
            cm.Parameters.Add("pR_TITULO", OleDbType.VarChar)
            cm.Parameters.Add("pR_ASSINA", OleDbType.VarChar)
            cm.Parameters.Add("pR_SINISTRO", OleDbType.VarChar)

            ' Each checkbox is stored as "S" when checked and "N" otherwise.
            cm.Parameters("pR_COR").Value = IIf(chkCor.Checked = True, "S", "N")
            cm.Parameters("pR_CLIENTEPF").Value = IIf(chkClientePF.Checked = True, _
            "S", "N")
            cm.Parameters("pR_CLIENTEPJ").Value = IIf(chkClientePJ.Checked = True, _
            "S", "N")

            ' Select Case True takes the first option button that is checked and maps it to "P",
            ' "T" or "N". If none of the three is checked, the parameter gets no value.
            Select Case True
                Case optEnderecoPadrao.Checked
                    cm.Parameters("pR_ENDERECO").Value = "P"
                Case optEnderecoTodos.Checked
                    cm.Parameters("pR_ENDERECO").Value = "T"
                Case optEnderecoNao.Checked
                    cm.Parameters("pR_ENDERECO").Value = "N"
            End Select

            ' The telephone section has only an on/off choice, while address and internet each
            ' have three states.
            cm.Parameters("pR_TELEFONES").Value = IIf(chkTelefones.Checked = True, _
            "S", "N")

            ' Same three-way mapping as for the address options, applied to the internet option
            ' buttons.
            Select Case True
                Case optInternetPadrao.Checked
                    cm.Parameters("pR_INTERNET").Value = "P"
                Case optInternetTodos.Checked
                    cm.Parameters("pR_INTERNET").Value = "T"
                Case optInternetNao.Checked
                    cm.Parameters("pR_INTERNET").Value = "N"
            End Select

            cm.Parameters("pR_PARCELAS").Value = IIf(chkParcelas.Checked = True, _
            "S", "N")
            cm.Parameters("pR_PREMIOS").Value = IIf(chkPremios.Checked = True, _
            "S", "N")
            cm.Parameters("pR_COMISSOES").Value = IIf(chkComissoes.Checked = True, _
            "S", "N")
            cm.Parameters("pR_EXTRAPROPOSTA").Value = IIf(chkExtraProposta.Checked = True, _
            "S", "N")
            cm.Parameters("pR_OBSPROPOSTA").Value = IIf(chkObsProposta.Checked = True, _
            "S", "N")
            cm.Parameters("pR_COBERTURAS").Value = IIf(chkCoberturas.Checked = True, _
            "S", "N")
            cm.Parameters("pR_CLAUSULAS").Value = IIf(chkClausulas.Checked = True, _
            "S", "N")
            cm.Parameters("pR_OBSITEM").Value = IIf(chkObsItem.Checked = True, _
            "S", "N")
            cm.Parameters("pR_EXTRAITEM").Value = IIf(chkExtraItem.Checked = True, _
            "S", "N")
            ' The title is the only free-text value saved. It is trimmed of surrounding spaces.
            cm.Parameters("pR_TITULO").Value = Trim(txtTitulo.Text)
            cm.Parameters("pR_ASSINA").Value = IIf(chkAssina.Checked = True, _
            "S", "N")
            cm.Parameters("pR_SINISTRO").Value = IIf(chkSinistro.Checked = True, _
            "S", "N")

            ' Any failure while saving is caught and only closes the connection. The print has
            ' already been issued and the user sees no message.
            Try
                abrir_cn()
                cm.ExecuteNonQuery()
                cn.Close()
            Catch ex As Exception
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Builds every table that printing needs. It returns True on success, and exceptions from the
    ''' loads propagate to the caller once the connection is closed. It reads wn_auxchaveproposta,
    ''' stRamo.codramo and wc_tabelaitens, which must be set beforehand.
    ''' </summary>
    Function carrega_dataset()

        ' ****************************
        ' ***Criamos as tabelas no dataset
        ' ****************************
        criar_tabela("seg_proposta", ds)
        criar_tabela("seg_pasta", ds)
        criar_tabela("clientes", ds)
        criar_tabela("seguradoras", ds)
        criar_tabela("produtores", ds)
        criar_tabela("apoiotipoproposta", ds)
        criar_tabela("apoiotipoendosso", ds)
        criar_tabela("ramos", ds)
        criar_tabela("apoiotipodocumento", ds)
        criar_tabela("apoioecivil", ds)
        criar_tabela("enderecos", ds)
        criar_tabela("fones", ds)
        criar_tabela("internet", ds)
        criar_tabela("parcelas", ds)
        criar_tabela("apoioformapag", ds)
        criar_tabela("apoiobanco", ds)
        criar_tabela("camposcapa", ds)
        criar_tabela("campositem", ds)
        criar_tabela("parametros", ds)
        criar_tabela("itens", ds)
        criar_tabela("coberturas", ds)
        criar_tabela("clausulas", ds)
        criar_tabela("condutores", ds)
        criar_tabela("apoiorelacao", ds)
        criar_tabela("padroesimpressao", ds)
        criar_tabela("faturas", ds)
        criar_tabela("comissoes", ds)
        criar_tabela("gruposproposta", ds)
        criar_tabela("itens_sinistro", ds)
        criar_tabela("apoioprofissao", ds)
        criar_tabela("apoiorenda", ds)
        criar_tabela("apoiobandeiracartao", ds)

        '******************************************************
        '***Definimos todos os objetos command para carregar
        '***seus respectivos datasets
        '******************************************************

        '***Enderecos
        Dim cmenderecos As New OleDbCommand
        ' The commands are prepared before the connection opens. The pcodcli value for the
        ' address, phone and internet commands is filled in later, because the client code only
        ' exists after seg_pasta has been loaded.
        With cmenderecos
            .Connection = cn
            .CommandText = "select * from enderecoscliente " & _
            "inner join apoioendereco on enderecoscliente.codtipoendereco=apoioendereco.codigo " & _
            "where enderecoscliente.codcli=@pcodcli order by enderecoscliente.padrao desc,enderecoscliente.chave"
            .Parameters.Add("pcodcli", OleDbType.Integer)

        End With

        '***fones
        Dim cmfones As New OleDbCommand
        With cmfones
            .Connection = cn
            .CommandText = "select * from fonescliente " & _
            "inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo " & _
            "where fonescliente.codcli=@pcodcli order by fonescliente.chave"
            .Parameters.Add("pcodcli", OleDbType.Integer)
        End With

        '***internet
        Dim cminternet As New OleDbCommand
        With cminternet
            .Connection = cn
            .CommandText = "select * from internetcliente " & _
            "inner join apoiointernet on internetcliente.codtipointernet=apoiointernet.codigo " & _
            "where internetcliente.codcli=@pcodcli order by internetcliente.padrao desc,internetcliente.chave"
            .Parameters.Add("pcodcli", OleDbType.Integer)
        End With

        ' Adds up the value of non-extra parcels with nothing received yet. Below, this is
        ' combined with the next query to give wn_comissaototal.
        Dim cmvlrareceber As New OleDbCommand
        With cmvlrareceber
            .Connection = cn
            .CommandText = "select sum(valor) from com_parcelas " & _
            "where chaveproposta=@pchaveproposta and vlrecebido=0 and parcelaextra='N'"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        ' Adds up the amounts already received on non-extra parcels, including partly paid ones.
        Dim cmvlrrecebido As New OleDbCommand
        With cmvlrrecebido
            .Connection = cn
            .CommandText = "select sum(vlrecebido) from com_parcelas " & _
            "where chaveproposta=@pchaveproposta and parcelaextra='N'"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        '***camposcapa
        Dim cmcamposcapa As New OleDbCommand
        With cmcamposcapa
            .Connection = cn
            ' The support table's description is aliased to literal, and its data type column
            ' comes with it, so each capa field arrives with its label and type in one row.
            .CommandText = "select apoiocampossegurocapa.descricao as literal," & _
            "apoiocampossegurocapa.tipodado,campossegurocapa.* " & _
            "from campossegurocapa " & _
            "inner join apoiocampossegurocapa on campossegurocapa.codcampo=apoiocampossegurocapa.chavecampo " & _
            "where campossegurocapa.codorigem=@pchaveproposta order by apoiocampossegurocapa.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        '***itens
        Dim cmitens As New OleDbCommand
        With cmitens
            .Connection = cn
            .CommandText = "select * from seg_itensre where " & _
            "seg_itensre.chaveproposta=@pchaveproposta order by nitem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        '***coberturas
        Dim cmcoberturas As New OleDbCommand
        With cmcoberturas
            .Connection = cn
            ' A table name cannot be passed as a parameter, so the item table from wc_tabelaitens
            ' is concatenated into the SQL. Coverages are limited to the proposal's items and to
            ' the current ramo.
            .CommandText = "select seg_itenscobertura.chaveitem,coberturas.descr," & _
            "seg_itenscobertura.valorsegurado," & _
            "seg_itenscobertura.franquiapadrao from " & _
            "(seg_itenscobertura inner join " & wc_tabelaitens & " on " & _
            "seg_itenscobertura.chaveitem=" & wc_tabelaitens & ".chaveitem) inner join coberturas " & _
            "on seg_itenscobertura.chavecobertura=coberturas.chavecobertura where " & _
            wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itenscobertura.codramo=@pcodramo " & _
            "order by coberturas.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters.Add("pcodramo", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo
        End With

        '***clausulas
        Dim cmclausulas As New OleDbCommand
        With cmclausulas
            .Connection = cn
            ' Built the same way as the coverages query. Rows are ordered by item first, so each
            ' item's clauses come out together in clausula order.
            .CommandText = "select seg_itensclausula.chaveitem,clausulas.descr from " & _
            "(seg_itensclausula inner join " & wc_tabelaitens & " on " & _
            "seg_itensclausula.chaveitem=" & wc_tabelaitens & ".chaveitem) inner join clausulas " & _
            "on seg_itensclausula.chaveclausula=clausulas.chaveclausula where " & _
            wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itensclausula.codramo=@pcodramo " & _
            "order by seg_itensclausula.chaveitem,clausulas.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters.Add("pcodramo", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo
        End With

        '***campositem
        Dim cmcampositem As New OleDbCommand
        With cmcampositem
            .Connection = cn
            ' Unlike coverages and clauses, this query joins seg_itensre directly rather than
            ' wc_tabelaitens. It returns chaveitem so each field can be matched to its item.
            .CommandText = "select apoiocamposseguroitem.descricao as literal," & _
            "apoiocamposseguroitem.tipodado,camposseguroitem.*,seg_itensre.chaveitem " & _
            "from (camposseguroitem inner join " & _
            "apoiocamposseguroitem on camposseguroitem.codcampo=apoiocamposseguroitem.chavecampo) " & _
            "inner join seg_itensre on camposseguroitem.codorigem=seg_itensre.chaveitem " & _
            "where seg_itensre.chaveproposta=@pchaveproposta and " & _
            "camposseguroitem.codramo=@pcodramo order by apoiocamposseguroitem.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters.Add("pcodramo", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo

        End With

        '***faturas
        Dim cmfaturas As New OleDbCommand
        With cmfaturas
            .Connection = cn
            ' Invoices are sorted newest first, so row 0 is the latest invoice, which is the one
            ' pre-marked for printing further down.
            .CommandText = "select * from faturas where chaveproposta=@pchaveproposta " & _
            "order by dtlancamento desc"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        '***itens_sinistro
        Dim cmsinistro As New OleDbCommand
        With cmsinistro
            .Connection = cn
            ' Only chaveitem is read, which is enough to tell which items have a claim process on
            ' this proposal.
            .CommandText = "select chaveitem from sinistro_processo where " & _
            "chaveproposta=@pchaveproposta"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        '*****************************
        '***Abrimos a conexão
        '*****************************
        cn.Open()
        ' The connection opened just above is shared by every load below, and the Finally closes
        ' it even when one of them throws.
        Try

        '****************************************
        '***Preenchemos as tabelas mas principais
        '****************************************
        carrega_tabela_pint("seg_proposta", "seg_proposta", _
        "chaveproposta", ds, "chaveproposta", wn_auxchaveproposta)

        ' These loads form a chain: seg_pasta is keyed by the proposal's chavepasta, and clientes
        ' by the folder's codcli. The order must stay as it is. If no proposal matches
        ' wn_auxchaveproposta, Rows(0) throws.
        carrega_tabela_pint("seg_pasta", "seg_pasta", _
        "chavepasta", ds, "chavepasta", ds.Tables("seg_proposta").Rows(0) _
        ("chavepasta"))

        carrega_tabela_pint("clientes", "clientes", _
        "codcli", ds, "codcli", ds.Tables("seg_pasta").Rows(0) _
        ("codcli"))

        ' Insurer and producer both come from the proposal row.
        carrega_tabela_pint("seguradoras", "seguradoras", _
        "codseg", ds, "codseg", ds.Tables("seg_proposta").Rows(0) _
        ("codseg"))

        carrega_tabela_pint("produtores", "produtores", _
        "codprod", ds, "codprod", ds.Tables("seg_proposta").Rows(0) _
        ("codprod"))

        ' The proposal's column is named tipoproposta while the lookup key is codtipoproposta, so
        ' the two names differ on purpose.
        carrega_tabela_pint("apoiotipoproposta", "apoiotipoproposta", _
        "codtipoproposta", ds, "codtipoproposta", ds.Tables("seg_proposta").Rows(0) _
        ("tipoproposta"))

        carrega_tabela_pint("apoiotipoendosso", "apoiotipoendosso", _
        "codtipoendosso", ds, "codtipoendosso", ds.Tables("seg_proposta").Rows(0) _
        ("tipoendosso"))

        ' The ramo comes from the folder, not from the proposal.
        carrega_tabela_pint("ramos", "ramos", _
        "codramo", ds, "codramo", ds.Tables("seg_pasta").Rows(0) _
        ("codramo"))

        ' Document type, marital status, profession and income are looked up from the client row
        ' loaded just above.
        carrega_tabela_pint("apoiotipodocumento", "apoiotipodocumento", _
        "codigo", ds, "codigo", ds.Tables("clientes").Rows(0) _
        ("tipodoc"))

        carrega_tabela_pint("apoioecivil", "apoioecivil", _
        "codigo", ds, "codigo", ds.Tables("clientes").Rows(0) _
        ("ecivil"))

        ' The ds table "parcelas" is filled from seg_parcelas, filtered by the proposal key.
        carrega_tabela_pint("parcelas", "seg_parcelas", _
        "nparcela", ds, "chaveproposta", wn_auxchaveproposta)

        ' "comissoes" comes from com_parcelas, the same table that the two commission sums read.
        carrega_tabela_pint("comissoes", "com_parcelas", _
        "nparcela", ds, "chaveproposta", wn_auxchaveproposta)

        carrega_tabela_pint("apoioprofissao", "apoioprofissao", _
       "codigo", ds, "codigo", ds.Tables("clientes").Rows(0) _
       ("profissao"))

        carrega_tabela_pint("apoiorenda", "apoiorenda", _
       "codigo", ds, "codigo", ds.Tables("clientes").Rows(0) _
       ("renda"))


        '*******************************
        '*** Preenchemos tabelas 
        '*** independentes da proposta
        '*** para ganharmos performance
        '********************************
        carrega_tabela("apoioformapag", "apoioformapag", _
        "codigo", ds)

        carrega_tabela("apoiobanco", "apoiobanco", _
        "codigo", ds)

        carrega_tabela("parametros", "parametros", _
        "nome", ds)

        carrega_tabela("apoiorelacao", "apoiorelacao", _
        "codigo", ds)

        carrega_tabela("padroesimpressao", "padroesimpressao", _
        "", ds)

        ' Even though it sits among the shared lookups, this one is keyed by the proposal's
        ' codigogrupo.
        carrega_tabela_pint("gruposproposta", "gruposproposta", _
       "codigogrupo", ds, "codigogrupo", ds.Tables("seg_proposta").Rows(0) _
       ("codigogrupo"))

        carrega_tabela("apoiobandeiracartao", "apoiobandeiracartao", _
       "codigo", ds)

        '****************************************************
        '*** command que recupera o valor total de comissão
        '*** para a proposta
        '******************************************************
        wn_comissaototal = 0
        ' The two readers run one after the other. Each is closed before the next command or
        ' adapter uses the same connection.
        Dim dmvlrareceber, dmvlrrecebido As OleDbDataReader
        dmvlrareceber = cmvlrareceber.ExecuteReader
        If dmvlrareceber.Read() Then
            ' SUM over zero matching rows yields NULL, so wn_comissaototal stays 0 in that case
            ' instead of failing the conversion.
            If Not IsDBNull(dmvlrareceber.GetValue(0)) Then
                wn_comissaototal = dmvlrareceber.GetValue(0)
            End If
        End If
        dmvlrareceber.Close()
        dmvlrrecebido = cmvlrrecebido.ExecuteReader
        If dmvlrrecebido.Read() Then
            If Not IsDBNull(dmvlrrecebido.GetValue(0)) Then
                ' Example: parcel A has valor 100 and vlrecebido 0, and parcel B has valor 80 and
                ' vlrecebido 75. The first sum gives 100, the second gives 75, so wn_comissaototal
                ' is 175.
                wn_comissaototal = wn_comissaototal + dmvlrrecebido.GetValue(0)
            End If
        End If
        dmvlrrecebido.Close()

        '*************************************************
        '***Preenchemos as tabelas que exigem tratamento
        ' dos commands um a um
        '*************************************************

        '***enderecos
        cmenderecos.Parameters("pcodcli").Value = _
        ds.Tables("seg_pasta").Rows(0)("codcli")
        ' The adapter finds the connection already open and leaves it open, so the later fills
        ' reuse it until the Finally.
        Dim daenderecos As New OleDbDataAdapter(cmenderecos)
        daenderecos.Fill(ds.Tables("enderecos"))

        '*** fones
        cmfones.Parameters("pcodcli").Value = _
        ds.Tables("seg_pasta").Rows(0)("codcli")
        Dim dafones As New OleDbDataAdapter(cmfones)
        dafones.Fill(ds.Tables("fones"))

        '*** internet
        cminternet.Parameters("pcodcli").Value = _
        ds.Tables("seg_pasta").Rows(0)("codcli")
        Dim dainternet As New OleDbDataAdapter(cminternet)
        dainternet.Fill(ds.Tables("internet"))

        '***camposcapa
        Dim dacamposcapa As New OleDbDataAdapter(cmcamposcapa)
        ' The capa, item, coverage, clause and field commands already had their parameters set
        ' when they were built, so they are filled directly.
        dacamposcapa.Fill(ds.Tables("camposcapa"))

        '***itens
        Dim daitens As New OleDbDataAdapter(cmitens)
        daitens.Fill(ds.Tables("itens"))

        '***coberturas
        Dim dacoberturas As New OleDbDataAdapter(cmcoberturas)
        dacoberturas.Fill(ds.Tables("coberturas"))

        '***clausulas
        Dim daclausulas As New OleDbDataAdapter(cmclausulas)
        daclausulas.Fill(ds.Tables("clausulas"))

        '***campositem
        Dim dacampositem As New OleDbDataAdapter(cmcampositem)
        dacampositem.Fill(ds.Tables("campositem"))

        '***faturas
        Dim dafaturas As New OleDbDataAdapter(cmfaturas)
        ' Invoices keep the newest-first order of the query. The grid rows built below depend on
        ' that order.
        dafaturas.Fill(ds.Tables("faturas"))

        '***itens_sinistro
        Dim dasinistro As New OleDbDataAdapter(cmsinistro)
        ' The claim table is filled last, while the connection is still open.
        dasinistro.Fill(ds.Tables("itens_sinistro"))

        Finally
            ' Everything after this line works only in memory.
            cn.Close()
        End Try

        '********************************************
        '*** complementamos a estrutura da impressao
        '*** com os dados apropriados para o usuário
        '*********************************************

        '*** criamos os registros para a tabela de itens
        Dim li_item As Integer
        ' Adds one screen row per item, each marked for printing by default. Writing through
        ' Rows(li_item) requires impressao_proposta to be empty on entry, so that the new row
        ' lands at index li_item.
        For li_item = 0 To ds.Tables("itens").Rows.Count - 1
            With ds.Tables("itens").Rows(li_item)
                DsetOutros.impressao_proposta.Rows.Add()
                DsetOutros.impressao_proposta.Rows(li_item)("imprimir") = True
                ' Convert.ToString turns DBNull into an empty string. For example, "Rua", "A",
                ' "10" and a null complemento give "Rua A 10" once the outer Trim removes the
                ' trailing space. An empty middle part leaves a double space inside.
                DsetOutros.impressao_proposta.Rows(li_item)("descricao") = _
                Trim(Trim(Convert.ToString(ds.Tables("itens").Rows(li_item)("tipologradouro"))) & _
                " " & Trim(Convert.ToString(ds.Tables("itens").Rows(li_item)("logradouro"))) & _
                " " & Trim(Convert.ToString(ds.Tables("itens").Rows(li_item)("numero"))) & _
                " " & Trim(Convert.ToString(ds.Tables("itens").Rows(li_item)("complemento"))))
            End With
        Next


        '* criamos os registros para a tabela de faturas
        Dim li_fatura As Integer
        ' Adds one grid row per invoice, in the same order as ds "faturas". cmdImprimir_Click
        ' relies on that order to map a marked grid row back to chavefatura.
        For li_fatura = 0 To ds.Tables("faturas").Rows.Count - 1
            With ds.Tables("faturas").Rows(li_fatura)
                DsetOutros.impressao_proposta_fatura.Rows.Add()
                ' Only the first row, which is the newest invoice, starts marked, so a click with
                ' the defaults passes the single-invoice check.
                If li_fatura = 0 Then
                    DsetOutros.impressao_proposta_fatura. _
                    Rows(li_fatura)("IMPRIMIR") = True
                Else
                    DsetOutros.impressao_proposta_fatura. _
                    Rows(li_fatura)("IMPRIMIR") = False
                End If

                ' Only the launch date is copied, and that is what identifies each invoice in the
                ' grid.
                DsetOutros.impressao_proposta_fatura. _
                Rows(li_fatura)("DATA") = _
                ds.Tables("faturas").Rows(li_fatura)("DTLANCAMENTO")

            End With
        Next

        ' The function's return value. It is reached only when every load above has succeeded.
        carrega_dataset = True

    End Function

End Class
