' Gathers everything needed to print one insurance proposal into the form's shared DataSet ds,
' then seeds the print-selection tables in DsetOutros and presets the print-option controls.
' carrega_dataset_P must run before any padroes_impressao_ routine, because those read the single
' padroesimpressao row it loads and count the invoice selection rows it creates. All queries key
' off the form-level wn_auxchaveproposta, the item table named in wc_tabelaitens and
' stRamo.codramo, and share the connection cn. The three padroes_impressao_ routines copy the
' stored defaults whose columns start with a_, r_ or p_ into the same controls, each adjusting
' which options can be changed.
Imports System.Data.OleDb

Partial Public Class frmFichaTodas
    Inherits System.Windows.Forms.Form

#Region "Subs"

    ''' <summary>
    ''' Builds every parameterized command first, then opens cn once, loads lookups in dependency
    ''' order, fills the detail tables, closes cn and creates one print-selection row per active
    ''' person and per invoice; the result is always True.
    ''' </summary>
    Public Function carrega_dataset_P()
        Dim comendereco As New System.Data.OleDb.OleDbCommand
        With comendereco
            .Connection = cn
            ' Addresses are sorted with padrao descending so the default address comes before the
            ' others, then by chave. The customer code is not known yet, so pcodcli gets its value
            ' only after seg_pasta has been loaded.
            .CommandText = "select * from enderecoscliente inner join apoioendereco on enderecoscliente.codtipoendereco=apoioendereco.codigo where enderecoscliente.codcli=@pcodcli order by enderecoscliente.padrao desc,enderecoscliente.chave"
            ' OleDb binds parameters by position, not by name, so the @pcodcli placeholder simply
            ' takes the first parameter added.
            .Parameters.Add("pcodcli", OleDbType.Integer)
        End With
        Dim comfones As New System.Data.OleDb.OleDbCommand
        With comfones
            .Connection = cn
            .CommandText = "select * from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where fonescliente.codcli=@pcodcli order by fonescliente.chave"
            .Parameters.Add("pcodcli", OleDbType.Integer)
        End With
        Dim cominternet As New System.Data.OleDb.OleDbCommand
        With cominternet
            .Connection = cn
            .CommandText = "select * from internetcliente inner join apoiointernet on internetcliente.codtipointernet=apoiointernet.codigo where internetcliente.codcli=@pcodcli order by internetcliente.padrao desc,internetcliente.chave"
            .Parameters.Add("pcodcli", OleDbType.Integer)
        End With

        Dim comcamposcapa As New System.Data.OleDb.OleDbCommand
        With comcamposcapa
            .Connection = cn
            ' Cover-level fields belong to the proposal through codorigem and come back in the
            ' display order of their descriptions, with the description exposed as literal.
            .CommandText = "select apoiocampossegurocapa.descricao as literal,apoiocampossegurocapa.tipodado,campossegurocapa.* from campossegurocapa inner join apoiocampossegurocapa on campossegurocapa.codcampo=apoiocampossegurocapa.chavecampo where campossegurocapa.codorigem=@pchaveproposta order by apoiocampossegurocapa.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim comitens As New System.Data.OleDb.OleDbCommand
        With comitens
            .Connection = cn
            ' Only people with status 'A' are read, ordered by titular; the loop after loading
            ' copies them into impressao_proposta in exactly this order.
            .CommandText = "select apoioecivil.descricao as descrecivil,seg_itenspessoas.* from seg_itenspessoas inner join apoioecivil on seg_itenspessoas.ecivil=apoioecivil.codigo where seg_itenspessoas.status='A' and seg_itenspessoas.chaveproposta=@pchaveproposta order by seg_itenspessoas.titular"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim comcoberturas As New System.Data.OleDb.OleDbCommand
        With comcoberturas
            .Connection = cn
            ' The item table name comes from wc_tabelaitens and is concatenated into the SQL in
            ' three places, because a parameter cannot stand for a table name. Coverages reach the
            ' proposal through that table and are further limited to the current ramo.
            .CommandText = "select seg_itenscobertura.chaveitem,coberturas.descr,seg_itenscobertura.valorsegurado,seg_itenscobertura.contribuicao from (seg_itenscobertura inner join " & wc_tabelaitens & " on seg_itenscobertura.chaveitem=" & wc_tabelaitens & ".chaveitem) inner join coberturas on seg_itenscobertura.chavecobertura=coberturas.chavecobertura where " & wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itenscobertura.codramo=@pcodramo order by coberturas.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            ' Parameters are added in the same order as their placeholders in the SQL
            ' (chaveproposta, then codramo), which positional binding requires; swapping these Add
            ' calls would swap the values.
            .Parameters.Add("pcodramo", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo
        End With

        Dim comclausulas As New System.Data.OleDb.OleDbCommand
        With comclausulas
            .Connection = cn
            ' Clauses are grouped by item and then sorted by the clause's own ordem, so every
            ' item's clauses stay together.
            .CommandText = "select seg_itensclausula.chaveitem,clausulas.descr from (seg_itensclausula inner join " & wc_tabelaitens & " on seg_itensclausula.chaveitem=" & wc_tabelaitens & ".chaveitem) inner join clausulas on seg_itensclausula.chaveclausula=clausulas.chaveclausula where " & wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itensclausula.codramo=@pcodramo order by seg_itensclausula.chaveitem,clausulas.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters.Add("pcodramo", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo
        End With

        Dim comdependentes As New System.Data.OleDb.OleDbCommand
        With comdependentes
            .Connection = cn
            ' Dependents reach the proposal through seg_itenspessoas; only the dependent's status
            ' is filtered, and civil status and relationship descriptions are renamed so they
            ' don't clash with columns of seg_dependentes.*.
            .CommandText = "select apoioecivil.descricao as descrecivil,apoiorelacao.descricao as descrrelacao,seg_dependentes.* from ((seg_dependentes inner join seg_itenspessoas on seg_dependentes.chaveitem=seg_itenspessoas.chaveitem) inner join apoioecivil on seg_dependentes.ecivil=apoioecivil.codigo) inner join apoiorelacao on seg_dependentes.relacao=apoiorelacao.codigo where seg_dependentes.status='A' and seg_itenspessoas.chaveproposta=@pchaveproposta order by seg_dependentes.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim comalteracao As New System.Data.OleDb.OleDbCommand
        With comalteracao
            .Connection = cn
            ' Movements for every item of the proposal are returned oldest first by datamovimento,
            ' with no status filter on the person.
            .CommandText = "select seg_movimento.* from seg_movimento inner join seg_itenspessoas on seg_movimento.chaveitem=seg_itenspessoas.chaveitem where seg_itenspessoas.chaveproposta=@pchaveproposta order by seg_movimento.datamovimento"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim combeneficiarios As New System.Data.OleDb.OleDbCommand
        With combeneficiarios
            .Connection = cn
            ' Beneficiaries are joined only to their relationship description and come back in
            ' their stored ordem.
            .CommandText = "select apoiorelacao.descricao as descrrelacao,seg_beneficiarios.* from (seg_beneficiarios inner join seg_itenspessoas on seg_beneficiarios.chaveitem=seg_itenspessoas.chaveitem) inner join apoiorelacao on seg_beneficiarios.relacao=apoiorelacao.codigo where seg_itenspessoas.chaveproposta=@pchaveproposta order by seg_beneficiarios.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim comcampositem As New System.Data.OleDb.OleDbCommand
        With comcampositem
            .Connection = cn
            ' Item-level fields are filtered both by proposal and by ramo; chaveitem is selected
            ' so each field can be matched back to its person.
            .CommandText = "select apoiocamposseguroitem.descricao as literal,apoiocamposseguroitem.tipodado,camposseguroitem.*,seg_itenspessoas.chaveitem from (camposseguroitem inner join apoiocamposseguroitem on camposseguroitem.codcampo=apoiocamposseguroitem.chavecampo) inner join seg_itenspessoas on camposseguroitem.codorigem=seg_itenspessoas.chaveitem where seg_itenspessoas.chaveproposta=@pchaveproposta and camposseguroitem.codramo=@pcodramo order by apoiocamposseguroitem.ordem"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters.Add("pcodramo", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
            .Parameters("pcodramo").Value = stRamo.codramo
        End With

        Dim comfaturas As New System.Data.OleDb.OleDbCommand
        With comfaturas
            .Connection = cn
            ' Invoices come back newest first; the selection loop below relies on this, because it
            ' preselects only row 0.
            .CommandText = "select * from faturas where chaveproposta=@pchaveproposta order by dtlancamento desc"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim comitenssinistro As New System.Data.OleDb.OleDbCommand
        With comitenssinistro
            .Connection = cn
            ' Only the item keys that have a claim process are read, giving a list that can be
            ' checked per item.
            .CommandText = "select chaveitem from sinistro_processo where chaveproposta=@pchaveproposta"
            .Parameters.Add("pchaveproposta", OleDbType.Integer)
            .Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End With

        Dim x, y As Integer
        ' The connection is opened once for every load below and is not closed between steps.
        cn.Open()
        ' seg_proposta must be loaded first: every following lookup reads Rows(0) of this table or
        ' of one loaded from it (proposal, then seg_pasta, then clientes), so the order of these
        ' calls cannot change, and a key with no matching proposal fails at the first Rows(0).
        carrega_tabela_pint("seg_proposta", "seg_proposta", "chaveproposta", ds, "chaveproposta", wn_auxchaveproposta)
        carrega_tabela_pint("seg_pasta", "seg_pasta", "chavepasta", ds, "chavepasta", ds.Tables("seg_proposta").Rows(0).Item("chavepasta"))
        carrega_tabela_pint("clientes", "clientes", "codcli", ds, "codcli", ds.Tables("seg_pasta").Rows(0).Item("codcli"))
        carrega_tabela_pint("seguradoras", "seguradoras", "codseg", ds, "codseg", ds.Tables("seg_proposta").Rows(0).Item("codseg"))
        carrega_tabela_pint("produtores", "produtores", "codprod", ds, "codprod", ds.Tables("seg_proposta").Rows(0).Item("codprod"))
        carrega_tabela_pint("apoiotipoproposta", "apoiotipoproposta", "codtipoproposta", ds, "codtipoproposta", ds.Tables("seg_proposta").Rows(0).Item("tipoproposta"))
        carrega_tabela_pint("apoiotipoendosso", "apoiotipoendosso", "codtipoendosso", ds, "codtipoendosso", ds.Tables("seg_proposta").Rows(0).Item("tipoendosso"))
        carrega_tabela_pint("ramos", "ramos", "codramo", ds, "codramo", ds.Tables("seg_pasta").Rows(0).Item("codramo"))
        carrega_tabela_pint("apoiotipodocumento", "apoiotipodocumento", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("tipodoc"))
        ' Unlike the lookups above, installments and commissions filter on chaveproposta with the
        ' proposal key rather than on the column given as third argument, so they may load several
        ' rows.
        carrega_tabela_pint("parcelas", "seg_parcelas", "nparcela", ds, "chaveproposta", wn_auxchaveproposta)
        carrega_tabela_pint("comissoes", "com_parcelas", "nparcela", ds, "chaveproposta", wn_auxchaveproposta)
        carrega_tabela_pint("apoioprofissao", "apoioprofissao", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("profissao"))
        carrega_tabela_pint("apoiorenda", "apoiorenda", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("renda"))
        ' These loads pass no filter value; padroesimpressao, loaded two lines below, is the table
        ' whose Rows(0) all three padroes_impressao_ routines read.
        carrega_tabela("apoioformapag", "apoioformapag", "codigo", ds)
        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela("padroesimpressao", "padroesimpressao", "", ds)
        carrega_tabela_pint("apoioecivil", "apoioecivil", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("ecivil"))
        carrega_tabela_pint("gruposproposta", "gruposproposta", "codigogrupo", ds, "codigogrupo", ds.Tables("seg_proposta").Rows(0).Item("codigogrupo"))
        ' The customer code comes from seg_pasta, the same source used to load clientes, so the
        ' contact lists match the customer record.
        comendereco.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        ' Fill adds rows to a table that must already exist in ds under this name; Fill cannot
        ' load into a table name that ds does not contain.
        DirectCast(New OleDbDataAdapter(comendereco), OleDbDataAdapter).Fill(ds.Tables("enderecos"))
        comfones.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        DirectCast(New OleDbDataAdapter(comfones), OleDbDataAdapter).Fill(ds.Tables("fones"))
        cominternet.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        DirectCast(New OleDbDataAdapter(cominternet), OleDbDataAdapter).Fill(ds.Tables("internet"))
        ' These commands already got their parameter values when they were built, so they are
        ' filled directly.
        DirectCast(New OleDbDataAdapter(comcamposcapa), OleDbDataAdapter).Fill(ds.Tables("camposcapa"))
        DirectCast(New OleDbDataAdapter(comitens), OleDbDataAdapter).Fill(ds.Tables("itens"))
        DirectCast(New OleDbDataAdapter(comcoberturas), OleDbDataAdapter).Fill(ds.Tables("coberturas"))
        DirectCast(New OleDbDataAdapter(comclausulas), OleDbDataAdapter).Fill(ds.Tables("clausulas"))
        DirectCast(New OleDbDataAdapter(comdependentes), OleDbDataAdapter).Fill(ds.Tables("dependentes"))
        DirectCast(New OleDbDataAdapter(comalteracao), OleDbDataAdapter).Fill(ds.Tables("alteracoes"))
        DirectCast(New OleDbDataAdapter(combeneficiarios), OleDbDataAdapter).Fill(ds.Tables("beneficiarios"))
        DirectCast(New OleDbDataAdapter(comcampositem), OleDbDataAdapter).Fill(ds.Tables("campositem"))
        DirectCast(New OleDbDataAdapter(comfaturas), OleDbDataAdapter).Fill(ds.Tables("faturas"))
        DirectCast(New OleDbDataAdapter(comitenssinistro), OleDbDataAdapter).Fill(ds.Tables("itens_sinistro"))
        ' The connection is closed before the loops because from here on only in-memory tables are
        ' touched.
        cn.Close()
        ' One print row per active person. Rows(x) points at the row just added only if
        ' impressao_proposta was empty beforehand; with two leftover rows, the first pass would
        ' write into old row 0 and not into new row 2.
        For x = 0 To ds.Tables("itens").Rows.Count - 1
            With ds.Tables("itens").Rows(x)
                DsetOutros.impressao_proposta.Rows.Add()
                ' Every person starts marked for printing, described by the trimmed titular value.
                DsetOutros.impressao_proposta.Rows(x).Item("imprimir") = True
                DsetOutros.impressao_proposta.Rows(x).Item("descricao") = Trim(ds.Tables("itens").Rows(x).Item("titular"))
            End With
        Next
        ' Because invoices are sorted newest first, only the most recent starts marked: three
        ' invoices give IMPRIMIR True, False, False. As above, the index matches the new row only
        ' if impressao_proposta_fatura started empty.
        For y = 0 To ds.Tables("faturas").Rows.Count - 1
            With ds.Tables("faturas").Rows(y)
                DsetOutros.impressao_proposta_fatura.Rows.Add()
                If y = 0 Then
                    DsetOutros.impressao_proposta_fatura.Rows(y).Item("IMPRIMIR") = True
                Else
                    DsetOutros.impressao_proposta_fatura.Rows(y).Item("IMPRIMIR") = False
                End If
                ' The inner With targets the invoice row, so .Item reads that invoice's launch
                ' date into the selection row.
                DsetOutros.impressao_proposta_fatura.Rows(y).Item("DATA") = .Item("DTLANCAMENTO")
            End With
        Next
        ' The function has no declared return type, so True is returned as Object; no caller can
        ' tell success from anything else by this value.
        Return True
    End Function

#End Region



#Region "Padroes"

    ''' <summary>
    ''' Copies the a_ defaults from the single padroesimpressao row into the controls, with
    ''' marcarcheck turning each stored flag into a Checked value. This is the only variant that
    ''' also sets drivers, profile and accessories, and it leaves every Enabled state as it finds
    ''' it.
    ''' </summary>
    Public Function padroes_impressao_A()
        With ds.Tables("padroesimpressao").Rows(0)
            txtTitulo.Text = Trim(.Item("a_titulo"))
            chkCor.Checked = marcarcheck(.Item("a_cor"))
            chkClientePF.Checked = marcarcheck(.Item("a_clientepf"))
            chkClientePJ.Checked = marcarcheck(.Item("a_clientepj"))
            chkTelefones.Checked = marcarcheck(.Item("a_telefones"))
            ' Address and internet modes are stored as the letters P, T or N, each checking one
            ' radio button; any other value leaves the radio group as it was.
            Select Case .Item("a_endereco")
                Case "P"
                    optEnderecoPadrao.Checked = True
                Case "T"
                    optEnderecoTodos.Checked = True
                Case "N"
                    optEnderecoNao.Checked = True
            End Select
            Select Case .Item("a_internet")
                Case "P"
                    optInternetPadrao.Checked = True
                Case "T"
                    optInternetTodos.Checked = True
                Case "N"
                    optInternetNao.Checked = True
            End Select
            chkParcelas.Checked = marcarcheck(.Item("a_parcelas"))
            chkPremios.Checked = marcarcheck(.Item("a_premios"))
            chkComissoes.Checked = marcarcheck(.Item("a_comissoes"))
            chkObsProposta.Checked = marcarcheck(.Item("a_obsproposta"))
            chkExtraProposta.Checked = marcarcheck(.Item("a_extraproposta"))
            chkCoberturas.Checked = marcarcheck(.Item("a_coberturas"))
            chkClausulas.Checked = marcarcheck(.Item("a_clausulas"))
            chkCondutores.Checked = marcarcheck(.Item("a_condutores"))
            chkPerfil.Checked = marcarcheck(.Item("a_perfil"))
            chkAcessorios.Checked = marcarcheck(.Item("a_acessorios"))
            chkObsItem.Checked = marcarcheck(.Item("a_obsitem"))
            chkExtraItem.Checked = marcarcheck(.Item("a_extraitem"))
            chkAssina.Checked = marcarcheck(.Item("a_assina"))
            chkSinistro.Checked = marcarcheck(.Item("a_sinistro"))
            ' Whatever the stored defaults hold, the signer option always starts on the insured
            ' person.
            optAssinaSegurado.Checked = True
        End With
        Return True
    End Function

    ''' <summary>
    ''' Applies the r_ defaults to the same controls but skips drivers, profile and accessories; it
    ''' then locks or unlocks the premium option depending on the invoice rows created by
    ''' carrega_dataset_P.
    ''' </summary>
    Public Function padroes_impressao_R()
        With ds.Tables("padroesimpressao").Rows(0)
            txtTitulo.Text = Trim(.Item("r_titulo"))
            chkCor.Checked = marcarcheck(.Item("r_cor"))
            chkClientePF.Checked = marcarcheck(.Item("r_clientepf"))
            chkClientePJ.Checked = marcarcheck(.Item("r_clientepj"))
            chkTelefones.Checked = marcarcheck(.Item("r_telefones"))
            Select Case .Item("r_endereco")
                Case "P"
                    optEnderecoPadrao.Checked = True
                Case "T"
                    optEnderecoTodos.Checked = True
                Case "N"
                    optEnderecoNao.Checked = True
            End Select
            Select Case .Item("r_internet")
                Case "P"
                    optInternetPadrao.Checked = True
                Case "T"
                    optInternetTodos.Checked = True
                Case "N"
                    optInternetNao.Checked = True
            End Select
            chkParcelas.Checked = marcarcheck(.Item("r_parcelas"))
            chkPremios.Checked = marcarcheck(.Item("r_premios"))
            chkComissoes.Checked = marcarcheck(.Item("r_comissoes"))
            chkObsProposta.Checked = marcarcheck(.Item("r_obsproposta"))
            chkExtraProposta.Checked = marcarcheck(.Item("r_extraproposta"))
            chkCoberturas.Checked = marcarcheck(.Item("r_coberturas"))
            chkClausulas.Checked = marcarcheck(.Item("r_clausulas"))
            chkObsItem.Checked = marcarcheck(.Item("r_obsitem"))
            chkExtraItem.Checked = marcarcheck(.Item("r_extraitem"))
            chkAssina.Checked = marcarcheck(.Item("r_assina"))
            ' The claim option is loaded from the a_sinistro column.
            chkSinistro.Checked = marcarcheck(.Item("a_sinistro"))
            optAssinaSegurado.Checked = True
        End With

        ' Premiums can only be toggled when no invoices were loaded: with zero invoice rows
        ' chkPremios is enabled, while with one or more it stays locked at the r_premios value set
        ' above.
        If DsetOutros.impressao_proposta_fatura.Rows.Count = 0 Then
            chkPremios.Enabled = True
        Else
            chkPremios.Enabled = False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Applies the p_ defaults, adding dependents, changes and beneficiaries while leaving premiums
    ''' untouched, then lets the invoice count override installments and commissions.
    ''' </summary>
    Public Function padroes_impressao_P()

        With ds.Tables("padroesimpressao").Rows(0)
            txtTitulo.Text = Trim(.Item("p_titulo"))
            chkCor.Checked = marcarcheck(.Item("p_cor"))
            chkClientePF.Checked = marcarcheck(.Item("p_clientepf"))
            chkClientePJ.Checked = marcarcheck(.Item("p_clientepj"))
            chkTelefones.Checked = marcarcheck(.Item("p_telefones"))
            Select Case .Item("p_endereco")
                Case "P"
                    optEnderecoPadrao.Checked = True
                Case "T"
                    optEnderecoTodos.Checked = True
                Case "N"
                    optEnderecoNao.Checked = True
            End Select
            Select Case .Item("p_internet")
                Case "P"
                    optInternetPadrao.Checked = True
                Case "T"
                    optInternetTodos.Checked = True
                Case "N"
                    optInternetNao.Checked = True
            End Select
            chkParcelas.Checked = marcarcheck(.Item("p_parcelas"))
            chkComissoes.Checked = marcarcheck(.Item("p_comissoes"))
            chkObsProposta.Checked = marcarcheck(.Item("p_obsproposta"))
            chkExtraProposta.Checked = marcarcheck(.Item("p_extraproposta"))
            chkCoberturas.Checked = marcarcheck(.Item("p_coberturas"))
            chkClausulas.Checked = marcarcheck(.Item("p_clausulas"))
            ' Dependents, changes and beneficiaries match the tables that carrega_dataset_P loads
            ' for this variant.
            chkDependentes.Checked = marcarcheck(.Item("p_dependentes"))
            chkAlteracoes.Checked = marcarcheck(.Item("p_alteracoes"))
            chkBeneficiarios.Checked = marcarcheck(.Item("p_beneficiarios"))
            chkObsItem.Checked = marcarcheck(.Item("p_obsitem"))
            chkExtraItem.Checked = marcarcheck(.Item("p_extraitem"))
            chkAssina.Checked = marcarcheck(.Item("p_assina"))
            chkSinistro.Checked = marcarcheck(.Item("p_sinistro"))
            optAssinaSegurado.Checked = True
        End With
        ' This check must follow the With block: with zero invoice rows, installments and
        ' commissions are forced off and disabled, overriding the p_ values just applied. With at
        ' least one invoice, both are enabled and keep their stored defaults.
        If DsetOutros.impressao_proposta_fatura.Rows.Count = 0 Then
            chkParcelas.Checked = False
            chkComissoes.Checked = False
            chkParcelas.Enabled = False
            chkComissoes.Enabled = False
        Else
            chkParcelas.Enabled = True
            chkComissoes.Enabled = True
        End If

        Return True
    End Function

#End Region

End Class
