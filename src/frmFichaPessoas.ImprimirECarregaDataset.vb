' Loads everything needed to print one proposal sheet into the shared DataSet ds, and prints that
' sheet on request. carrega_dataset first creates each table. It then loads the proposal by
' wn_auxchaveproposta and follows its first row to the folder, client, insurer, producer and
' lookup rows. Next it fills the contact and per-item tables through prepared OleDb commands, and
' finally seeds the selection grids in DsetOutros with one row per item and one per invoice.
' cmdImprimir_Click reads the invoice grid to choose at most one invoice into wn_chavefatura,
' calls imprime_ficha, and can store the current print choices in padroesimpressao; the grid rows
' match ds faturas rows by index, so carrega_dataset must run first.
Partial Public Class frmFichaPessoas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An invoice choice is required only when installments or commissions are ticked. Otherwise
    ''' wn_chavefatura is reset to 0 before imprime_ficha runs.
    ''' </summary>
    Private Sub cmdImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdImprimir.Click
        Dim nRec As Integer
        Dim wn_regatual As Integer = 0
        Dim wn_total As Integer = 0
        If chkParcelas.Checked = True Or chkComissoes.Checked = True Then
            ' Counts the ticked invoice rows and keeps the index of the last one. Example: three
            ' rows with only row 2 ticked gives wn_total 1 and wn_regatual 2. Rows 0 and 2 both
            ' ticked gives wn_total 2, and printing is refused below.
            For nRec = 0 To DsetOutros.impressao_proposta_fatura.Rows.Count - 1
                If DsetOutros.impressao_proposta_fatura.Rows(nRec).Item("IMPRIMIR") = True Then
                    wn_total += 1
                    wn_regatual = nRec
                End If
            Next
            ' With no invoice ticked, the click ends without printing or saving anything.
            If wn_total = 0 Then
                mensagem("Marque a fatura que você deseja exibir os dados de parcelas e/ou comissões.")
                Exit Sub
            End If
            ' More than one ticked invoice also stops the click before printing. Exactly one
            ' ticked invoice sets wn_chavefatura.
            If wn_total > 1 Then
                mensagem("Você deve selecionar apenas uma fatura para impressão.")
                Exit Sub
            Else
                ' The grid index is reused on ds faturas because carrega_dataset adds grid row n
                ' for faturas row n, in the same order. Reordering or adding grid rows elsewhere
                ' would pick the wrong chavefatura.
                wn_chavefatura = ds.Tables("faturas").Rows(wn_regatual).Item("chavefatura")
            End If
        Else
            wn_chavefatura = 0
        End If
        ' Printing runs before the save, so a failed save cannot prevent the printout.
        imprime_ficha()
        If chkSalvar.Checked = True Then
            Dim wcmd As OleDb.OleDbCommand
            wcmd = New OleDb.OleDbCommand
            wcmd.Connection = cn
            ' The UPDATE has no WHERE clause, so every row of padroesimpressao receives these
            ' values.
            wcmd.CommandText = "update padroesimpressao set P_COR=@pP_COR,P_CLIENTEPF=@pP_CLIENTEPF,P_CLIENTEPJ=@pP_CLIENTEPJ,P_ENDERECO=@pP_ENDERECO,P_TELEFONES=@pP_TELEFONES,P_INTERNET=@pP_INTERNET,P_PARCELAS=@pP_PARCELAS,P_COMISSOES=@pP_COMISSOES,P_EXTRAPROPOSTA=@pP_EXTRAPROPOSTA,P_OBSPROPOSTA=@pP_OBSPROPOSTA,P_COBERTURAS=@pP_COBERTURAS,P_CLAUSULAS=@pP_CLAUSULAS,P_DEPENDENTES=@pP_DEPENDENTES,P_ALTERACOES=@pP_ALTERACOES,P_BENEFICIARIOS=@pP_BENEFICIARIOS,P_OBSITEM=@pP_OBSITEM,P_EXTRAITEM=@pP_EXTRAITEM,P_TITULO=@pP_TITULO,P_ASSINA=@pP_ASSINA,P_SINISTRO=@pP_SINISTRO"
            ' OleDb binds parameters by position, not by name, so these Add calls must stay in the
            ' same order as the placeholders in the SQL text. A new column needs its parameter
            ' inserted at the matching position.
            wcmd.Parameters.Add("pP_COR", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_CLIENTEPF", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_CLIENTEPJ", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_ENDERECO", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_TELEFONES", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_INTERNET", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_PARCELAS", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_COMISSOES", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_EXTRAPROPOSTA", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_OBSPROPOSTA", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_COBERTURAS", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_CLAUSULAS", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_DEPENDENTES", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_ALTERACOES", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_BENEFICIARIOS", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_OBSITEM", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_EXTRAITEM", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_TITULO", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_ASSINA", OleDb.OleDbType.VarChar)
            wcmd.Parameters.Add("pP_SINISTRO", OleDb.OleDbType.VarChar)
            ' Each checkbox is stored as the flag S when ticked or N when not.
            wcmd.Parameters("pP_COR").Value = IIf(chkCor.Checked = True, "S", "N")
            wcmd.Parameters("pP_CLIENTEPF").Value = IIf(chkClientePF.Checked = True, "S", "N")
            wcmd.Parameters("pP_CLIENTEPJ").Value = IIf(chkClientePJ.Checked = True, "S", "N")
            ' Select Case True assigns the code of the first checked option button in the group:
            ' P, T or N. If none of the three is checked, no value is assigned to the parameter.
            Select Case True
                Case optEnderecoPadrao.Checked
                    wcmd.Parameters("pP_ENDERECO").Value = "P"
                Case optEnderecoTodos.Checked
                    wcmd.Parameters("pP_ENDERECO").Value = "T"
                Case optEnderecoNao.Checked
                    wcmd.Parameters("pP_ENDERECO").Value = "N"
            End Select
            wcmd.Parameters("pP_TELEFONES").Value = IIf(chkTelefones.Checked = True, "S", "N")
            Select Case True
                Case optInternetPadrao.Checked
                    wcmd.Parameters("pP_INTERNET").Value = "P"
                Case optInternetTodos.Checked
                    wcmd.Parameters("pP_INTERNET").Value = "T"
                Case optInternetNao.Checked
                    wcmd.Parameters("pP_INTERNET").Value = "N"
            End Select
            wcmd.Parameters("pP_PARCELAS").Value = IIf(chkParcelas.Checked = True, "S", "N")
            wcmd.Parameters("pP_COMISSOES").Value = IIf(chkComissoes.Checked = True, "S", "N")
            wcmd.Parameters("pP_EXTRAPROPOSTA").Value = IIf(chkExtraProposta.Checked = True, "S", "N")
            wcmd.Parameters("pP_OBSPROPOSTA").Value = IIf(chkObsProposta.Checked = True, "S", "N")
            wcmd.Parameters("pP_COBERTURAS").Value = IIf(chkCoberturas.Checked = True, "S", "N")
            wcmd.Parameters("pP_CLAUSULAS").Value = IIf(chkClausulas.Checked = True, "S", "N")
            wcmd.Parameters("pP_DEPENDENTES").Value = IIf(chkDependentes.Checked = True, "S", "N")
            wcmd.Parameters("pP_ALTERACOES").Value = IIf(chkAlteracoes.Checked = True, "S", "N")
            wcmd.Parameters("pP_BENEFICIARIOS").Value = IIf(chkBeneficiarios.Checked = True, "S", "N")
            wcmd.Parameters("pP_OBSITEM").Value = IIf(chkObsItem.Checked = True, "S", "N")
            wcmd.Parameters("pP_EXTRAITEM").Value = IIf(chkExtraItem.Checked = True, "S", "N")
            ' Unlike the other columns, which hold single-letter flags, the title is saved as
            ' trimmed free text.
            wcmd.Parameters("pP_TITULO").Value = Trim(txtTitulo.Text)
            wcmd.Parameters("pP_ASSINA").Value = IIf(chkAssina.Checked = True, "S", "N")
            wcmd.Parameters("pP_SINISTRO").Value = IIf(chkSinistro.Checked = True, "S", "N")
            ' Any error during the save is swallowed once the connection is closed, so no message
            ' appears when the choices are not stored.
            Try
                abrir_cn()
                wcmd.ExecuteNonQuery()
                cn.Close()
            Catch ex As Exception
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns True once every table is loaded. It catches no errors, so a failing query reaches
    ''' the caller after the Finally block closes the connection. All results land in ds and
    ''' DsetOutros, not in the return value.
    ''' </summary>
    Public Function carrega_dataset()
        ' Each target table is created in ds before any query fills it. The later carrega_tabela
        ' calls and Fill calls write into these tables by name.
        criar_tabela("seg_proposta", ds)
        criar_tabela("seg_pasta", ds)
        criar_tabela("clientes", ds)
        criar_tabela("seguradoras", ds)
        criar_tabela("produtores", ds)
        criar_tabela("apoiotipoproposta", ds)
        criar_tabela("apoiotipoendosso", ds)
        criar_tabela("ramos", ds)
        criar_tabela("apoiotipodocumento", ds)
        criar_tabela("enderecos", ds)
        criar_tabela("fones", ds)
        criar_tabela("internet", ds)
        criar_tabela("parcelas", ds)
        criar_tabela("comissoes", ds)
        criar_tabela("apoioformapag", ds)
        criar_tabela("camposcapa", ds)
        criar_tabela("campositem", ds)
        criar_tabela("parametros", ds)
        criar_tabela("itens", ds)
        criar_tabela("coberturas", ds)
        criar_tabela("clausulas", ds)
        criar_tabela("dependentes", ds)
        criar_tabela("alteracoes", ds)
        criar_tabela("beneficiarios", ds)
        criar_tabela("padroesimpressao", ds)
        criar_tabela("faturas", ds)
        criar_tabela("apoioecivil", ds)
        criar_tabela("gruposproposta", ds)
        criar_tabela("itens_sinistro", ds)
        criar_tabela("apoioprofissao", ds)
        criar_tabela("apoiorenda", ds)
        Dim cmdenderecos As OleDb.OleDbCommand
        cmdenderecos = New OleDb.OleDbCommand
        cmdenderecos.Connection = cn
        ' Default addresses sort first (padrao desc), then by chave, so row 0 of enderecos is the
        ' default address when there is one. The client code is assigned later, once seg_pasta is
        ' loaded.
        cmdenderecos.CommandText = "select * from enderecoscliente inner join apoioendereco on enderecoscliente.codtipoendereco=apoioendereco.codigo where enderecoscliente.codcli=@pcodcli order by enderecoscliente.padrao desc,enderecoscliente.chave"
        cmdenderecos.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdfones As OleDb.OleDbCommand
        cmdfones = New OleDb.OleDbCommand
        cmdfones.Connection = cn
        ' Phones carry no default ordering and are sorted only by chave.
        cmdfones.CommandText = "select * from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where fonescliente.codcli=@pcodcli order by fonescliente.chave"
        cmdfones.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdinternet As OleDb.OleDbCommand
        cmdinternet = New OleDb.OleDbCommand
        cmdinternet.Connection = cn
        ' Like addresses, the default internet contact sorts first.
        cmdinternet.CommandText = "select * from internetcliente inner join apoiointernet on internetcliente.codtipointernet=apoiointernet.codigo where internetcliente.codcli=@pcodcli order by internetcliente.padrao desc,internetcliente.chave"
        cmdinternet.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        Dim cmdclausulas As OleDb.OleDbCommand
        Dim cmddependentes As OleDb.OleDbCommand
        Dim cmdalteracoes As OleDb.OleDbCommand
        Dim cmdbeneficiarios As OleDb.OleDbCommand
        Dim cmdcamposcapa As OleDb.OleDbCommand
        Dim cmditens As OleDb.OleDbCommand
        Dim cmdcoberturas As OleDb.OleDbCommand
        Dim cmdcampositem As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter
        Dim nref As Integer
        Dim drx As DataRow
        cmdcamposcapa = New OleDb.OleDbCommand
        cmdcamposcapa.Connection = cn
        ' Loads the proposal's custom header fields in the order set by the lookup table. The
        ' label and data type come from the lookup, and the values come from campossegurocapa.
        cmdcamposcapa.CommandText = "select apoiocampossegurocapa.descricao as literal,apoiocampossegurocapa.tipodado,campossegurocapa.* from campossegurocapa inner join apoiocampossegurocapa on campossegurocapa.codcampo=apoiocampossegurocapa.chavecampo where campossegurocapa.codorigem=@pchaveproposta order by apoiocampossegurocapa.ordem"
        cmdcamposcapa.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdcamposcapa.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmditens = New OleDb.OleDbCommand
        cmditens.Connection = cn
        ' Only items with status A are loaded, ordered by titular. The item grid built at the end
        ' follows this order.
        cmditens.CommandText = "select apoioecivil.descricao as descrecivil,seg_itenspessoas.* from seg_itenspessoas inner join apoioecivil on seg_itenspessoas.ecivil=apoioecivil.codigo where seg_itenspessoas.status='A' and seg_itenspessoas.chaveproposta=@pchaveproposta order by seg_itenspessoas.titular"
        cmditens.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmditens.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdcoberturas = New OleDb.OleDbCommand
        cmdcoberturas.Connection = cn
        ' The table name in wc_tabelaitens is spliced into the SQL text because a table name
        ' cannot be passed as a parameter. That table must have chaveitem and chaveproposta
        ' columns. Parameters are added in placeholder order: proposal key first, then
        ' stRamo.codramo.
        cmdcoberturas.CommandText = "select seg_itenscobertura.chaveitem,coberturas.descr,seg_itenscobertura.valorsegurado,seg_itenscobertura.contribuicao from (seg_itenscobertura inner join " & Me.wc_tabelaitens & " on seg_itenscobertura.chaveitem=" & Me.wc_tabelaitens & ".chaveitem) inner join coberturas on seg_itenscobertura.chavecobertura=coberturas.chavecobertura where " & Me.wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itenscobertura.codramo=@pcodramo order by coberturas.ordem"
        cmdcoberturas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdcoberturas.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmdcoberturas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdcoberturas.Parameters("pcodramo").Value = stRamo.codramo
        cmdclausulas = New OleDb.OleDbCommand
        cmdclausulas.Connection = cn
        cmdclausulas.CommandText = "select seg_itensclausula.chaveitem,clausulas.descr from (seg_itensclausula inner join " & Me.wc_tabelaitens & " on seg_itensclausula.chaveitem=" & Me.wc_tabelaitens & ".chaveitem) inner join clausulas on seg_itensclausula.chaveclausula=clausulas.chaveclausula where " & Me.wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itensclausula.codramo=@pcodramo order by seg_itensclausula.chaveitem,clausulas.ordem"
        cmdclausulas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdclausulas.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmdclausulas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdclausulas.Parameters("pcodramo").Value = stRamo.codramo
        cmddependentes = New OleDb.OleDbCommand
        cmddependentes.Connection = cn
        ' Dependents are filtered by their own status A, but their joined item is not filtered by
        ' status.
        cmddependentes.CommandText = "select apoioecivil.descricao as descrecivil,apoiorelacao.descricao as descrrelacao,seg_dependentes.* from ((seg_dependentes inner join seg_itenspessoas on seg_dependentes.chaveitem=seg_itenspessoas.chaveitem) inner join apoioecivil on seg_dependentes.ecivil=apoioecivil.codigo) inner join apoiorelacao on seg_dependentes.relacao=apoiorelacao.codigo where seg_dependentes.status='A' and seg_itenspessoas.chaveproposta=@pchaveproposta order by seg_dependentes.ordem"
        cmddependentes.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmddependentes.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdalteracoes = New OleDb.OleDbCommand
        cmdalteracoes.Connection = cn
        ' Movements, beneficiaries and custom item fields join seg_itenspessoas without a status
        ' filter. They therefore cover every item of the proposal, not only the status A items
        ' loaded into itens.
        cmdalteracoes.CommandText = "select seg_movimento.* from seg_movimento inner join seg_itenspessoas on seg_movimento.chaveitem=seg_itenspessoas.chaveitem where seg_itenspessoas.chaveproposta=@pchaveproposta order by seg_movimento.datamovimento"
        cmdalteracoes.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdalteracoes.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdbeneficiarios = New OleDb.OleDbCommand
        cmdbeneficiarios.Connection = cn
        cmdbeneficiarios.CommandText = "select apoiorelacao.descricao as descrrelacao,seg_beneficiarios.* from (seg_beneficiarios inner join seg_itenspessoas on seg_beneficiarios.chaveitem=seg_itenspessoas.chaveitem) inner join apoiorelacao on seg_beneficiarios.relacao=apoiorelacao.codigo where seg_itenspessoas.chaveproposta=@pchaveproposta order by seg_beneficiarios.ordem"
        cmdbeneficiarios.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdbeneficiarios.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdcampositem = New OleDb.OleDbCommand
        cmdcampositem.Connection = cn
        cmdcampositem.CommandText = "select apoiocamposseguroitem.descricao as literal,apoiocamposseguroitem.tipodado,camposseguroitem.*,seg_itenspessoas.chaveitem from (camposseguroitem inner join apoiocamposseguroitem on camposseguroitem.codcampo=apoiocamposseguroitem.chavecampo) inner join seg_itenspessoas on camposseguroitem.codorigem=seg_itenspessoas.chaveitem where seg_itenspessoas.chaveproposta=@pchaveproposta and camposseguroitem.codramo=@pcodramo order by apoiocamposseguroitem.ordem"
        cmdcampositem.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdcampositem.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmdcampositem.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmdcampositem.Parameters("pcodramo").Value = stRamo.codramo
        Dim cmdfaturas As OleDb.OleDbCommand
        cmdfaturas = New OleDb.OleDbCommand
        cmdfaturas.Connection = cn
        ' The newest invoice comes first. The grid built at the end relies on this order to
        ' preselect the most recent invoice.
        cmdfaturas.CommandText = "select * from faturas where chaveproposta=@pchaveproposta order by dtlancamento desc"
        cmdfaturas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdfaturas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        Dim cmdsinistro As OleDb.OleDbCommand
        cmdsinistro = New OleDb.OleDbCommand
        cmdsinistro.Connection = cn
        cmdsinistro.CommandText = "select chaveitem from sinistro_processo where chaveproposta=@pchaveproposta"
        cmdsinistro.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdsinistro.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        ' The connection is opened once here and shared by every load below. Finally closes it
        ' even when a query fails.
        cn.Open()
        Try
        ' The order matters. seg_proposta row 0 supplies the keys for seg_pasta, seguradoras,
        ' produtores and the proposal lookups. seg_pasta row 0 then supplies codcli and codramo,
        ' and clientes row 0 supplies the document, profession, income and civil-status lookups.
        ' If the proposal key finds no row, Rows(0) throws here.
        carrega_tabela_pint("seg_proposta", "seg_proposta", "chaveproposta", ds, "chaveproposta", wn_auxchaveproposta)
        carrega_tabela_pint("seg_pasta", "seg_pasta", "chavepasta", ds, "chavepasta", ds.Tables("seg_proposta").Rows(0).Item("chavepasta"))
        carrega_tabela_pint("clientes", "clientes", "codcli", ds, "codcli", ds.Tables("seg_pasta").Rows(0).Item("codcli"))
        carrega_tabela_pint("seguradoras", "seguradoras", "codseg", ds, "codseg", ds.Tables("seg_proposta").Rows(0).Item("codseg"))
        carrega_tabela_pint("produtores", "produtores", "codprod", ds, "codprod", ds.Tables("seg_proposta").Rows(0).Item("codprod"))
        carrega_tabela_pint("apoiotipoproposta", "apoiotipoproposta", "codtipoproposta", ds, "codtipoproposta", ds.Tables("seg_proposta").Rows(0).Item("tipoproposta"))
        carrega_tabela_pint("apoiotipoendosso", "apoiotipoendosso", "codtipoendosso", ds, "codtipoendosso", ds.Tables("seg_proposta").Rows(0).Item("tipoendosso"))
        carrega_tabela_pint("ramos", "ramos", "codramo", ds, "codramo", ds.Tables("seg_pasta").Rows(0).Item("codramo"))
        carrega_tabela_pint("apoiotipodocumento", "apoiotipodocumento", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("tipodoc"))
        ' Installments and commissions are selected by chaveproposta, so each can hold several
        ' rows, unlike the single-code lookups around them.
        carrega_tabela_pint("parcelas", "seg_parcelas", "nparcela", ds, "chaveproposta", wn_auxchaveproposta)
        carrega_tabela_pint("comissoes", "com_parcelas", "nparcela", ds, "chaveproposta", wn_auxchaveproposta)
        carrega_tabela_pint("apoioprofissao", "apoioprofissao", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("profissao"))
        carrega_tabela_pint("apoiorenda", "apoiorenda", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("renda"))
        ' These three tables are loaded with no key value passed.
        carrega_tabela("apoioformapag", "apoioformapag", "codigo", ds)
        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela("padroesimpressao", "padroesimpressao", "", ds)
        carrega_tabela_pint("apoioecivil", "apoioecivil", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("ecivil"))
        carrega_tabela_pint("gruposproposta", "gruposproposta", "codigogrupo", ds, "codigogrupo", ds.Tables("seg_proposta").Rows(0).Item("codigogrupo"))

        ' The client code comes from seg_pasta, which exists only after the loads above. That is
        ' why these parameters are set here instead of with the others before the Try.
        cmdenderecos.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        da = New OleDb.OleDbDataAdapter(cmdenderecos)
        da.Fill(ds.Tables("enderecos"))
        cmdfones.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        da = New OleDb.OleDbDataAdapter(cmdfones)
        da.Fill(ds.Tables("fones"))
        cmdinternet.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        da = New OleDb.OleDbDataAdapter(cmdinternet)
        da.Fill(ds.Tables("internet"))
        da = New OleDb.OleDbDataAdapter(cmdcamposcapa)
        da.Fill(ds.Tables("camposcapa"))
        da = New OleDb.OleDbDataAdapter(cmditens)
        da.Fill(ds.Tables("itens"))
        da = New OleDb.OleDbDataAdapter(cmdcoberturas)
        da.Fill(ds.Tables("coberturas"))
        da = New OleDb.OleDbDataAdapter(cmdclausulas)
        da.Fill(ds.Tables("clausulas"))
        da = New OleDb.OleDbDataAdapter(cmddependentes)
        da.Fill(ds.Tables("dependentes"))
        da = New OleDb.OleDbDataAdapter(cmdalteracoes)
        da.Fill(ds.Tables("alteracoes"))
        da = New OleDb.OleDbDataAdapter(cmdbeneficiarios)
        da.Fill(ds.Tables("beneficiarios"))
        da = New OleDb.OleDbDataAdapter(cmdcampositem)
        da.Fill(ds.Tables("campositem"))
        da = New OleDb.OleDbDataAdapter(cmdfaturas)
        da.Fill(ds.Tables("faturas"))
        da = New OleDb.OleDbDataAdapter(cmdsinistro)
        da.Fill(ds.Tables("itens_sinistro"))
        Finally
        cn.Close()
        End Try

        ' Builds the item selection grid with one row per loaded item, each ticked by default and
        ' labelled with the trimmed titular. Indexing Rows(nref) assumes impressao_proposta starts
        ' empty; any earlier rows would be edited instead of the newly added ones.
        For nref = 0 To ds.Tables("itens").Rows.Count - 1
            drx = ds.Tables("itens").Rows(nref)
            DsetOutros.impressao_proposta.Rows.Add()
            DsetOutros.impressao_proposta.Rows(nref).Item("imprimir") = True
            DsetOutros.impressao_proposta.Rows(nref).Item("descricao") = Trim(ds.Tables("itens").Rows(nref).Item("titular"))
            drx = Nothing
        Next
        ' Builds the invoice grid in the same order as ds faturas and ticks only row 0, the newest
        ' invoice. This way the single-invoice rule in cmdImprimir_Click is already met by
        ' default.
        For nref = 0 To ds.Tables("faturas").Rows.Count - 1
            drx = ds.Tables("faturas").Rows(nref)
            DsetOutros.impressao_proposta_fatura.Rows.Add()
            If nref = 0 Then
                DsetOutros.impressao_proposta_fatura.Rows(nref).Item("IMPRIMIR") = True
            Else
                DsetOutros.impressao_proposta_fatura.Rows(nref).Item("IMPRIMIR") = False
            End If
            ' Only the launch date is shown in the grid. The invoice key stays in ds faturas and
            ' is found by matching index at print time.
            DsetOutros.impressao_proposta_fatura.Rows(nref).Item("DATA") = drx.Item("DTLANCAMENTO")
            drx = Nothing
        Next
        Return True

    End Function
End Class
