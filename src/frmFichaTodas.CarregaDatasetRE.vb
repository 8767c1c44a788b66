Partial Public Class frmFichaTodas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the proposal with its client, items, coverages, clauses, custom fields, instalments
    ''' and invoices into ds. It then fills the print-selection tables in DsetOutros and sums the
    ''' commission. It returns True whenever it finishes without an exception.
    ''' </summary>
    Public Function carrega_dataset_R()
        Dim cmenderecos As OleDb.OleDbCommand
        Dim cmfones As OleDb.OleDbCommand
        Dim cmcamposcapa As OleDb.OleDbCommand
        Dim cmitens As OleDb.OleDbCommand
        Dim cmsoma As OleDb.OleDbCommand
        Dim cmsomaRecebido As OleDb.OleDbCommand

        'criando select para os endereços
        cmenderecos = New OleDb.OleDbCommand
        cmenderecos.Connection = cn
        cmenderecos.CommandText = "select * from enderecoscliente inner join apoioendereco on enderecoscliente.codtipoendereco=apoioendereco.codigo where enderecoscliente.codcli=@pcodcli order by enderecoscliente.padrao desc,enderecoscliente.chave"
        cmenderecos.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        'criando select para os fones
        cmfones = New OleDb.OleDbCommand
        cmfones.Connection = cn
        cmfones.CommandText = "select * from fonescliente inner join apoiofone on fonescliente.codtipotelefone=apoiofone.codigo where fonescliente.codcli=@pcodcli order by fonescliente.chave"
        cmfones.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        'criando select para os endereços de email
        Dim cminternet As OleDb.OleDbCommand
        cminternet = New OleDb.OleDbCommand
        cminternet.Connection = cn
        cminternet.CommandText = "select * from internetcliente inner join apoiointernet on internetcliente.codtipointernet=apoiointernet.codigo where internetcliente.codcli=@pcodcli order by internetcliente.padrao desc,internetcliente.chave"
        cminternet.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        'define variaveis para calculo dos percentuais
        cmsoma = New OleDb.OleDbCommand
        cmsoma.Connection = cn
        ' Only unpaid instalments (vlrecebido=0) count here, and extra instalments are left out.
        cmsoma.CommandText = "select sum(valor) from com_parcelas where chaveproposta=@pchaveproposta and vlrecebido=0 and parcelaextra='N'"
        cmsoma.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmsoma.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        'define variaveis para calculo de valores que falta receber
        cmsomaRecebido = New OleDb.OleDbCommand
        cmsomaRecebido.Connection = cn
        ' This sums what was received over all non-extra instalments. Unpaid rows add 0, so no
        ' instalment is counted twice with cmsoma.
        cmsomaRecebido.CommandText = "select sum(vlrecebido) from com_parcelas where chaveproposta=@pchaveproposta and parcelaextra='N'"
        cmsomaRecebido.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmsomaRecebido.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        'criando select para os campos de personalizacao che capa
        cmcamposcapa = New OleDb.OleDbCommand
        cmcamposcapa.Connection = cn
        cmcamposcapa.CommandText = "select apoiocampossegurocapa.descricao as literal,apoiocampossegurocapa.tipodado,campossegurocapa.* from campossegurocapa inner join apoiocampossegurocapa on campossegurocapa.codcampo=apoiocampossegurocapa.chavecampo where campossegurocapa.codorigem=@pchaveproposta order by apoiocampossegurocapa.ordem"
        cmcamposcapa.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmcamposcapa.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        'criando select para os itens segurados da proposta selecionada
        cmitens = New OleDb.OleDbCommand
        cmitens.Connection = cn
        cmitens.CommandText = "select * from seg_itensre where seg_itensre.chaveproposta=@pchaveproposta order by nitem"
        cmitens.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmitens.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        'criando select para as coberturas quando resid
        Dim cmcoberturas As OleDb.OleDbCommand
        cmcoberturas = New OleDb.OleDbCommand
        cmcoberturas.Connection = cn
        ' The table name in wc_tabelaitens is joined into the SQL text because OleDb parameters
        ' bind only values, so it must name a table that has chaveitem and chaveproposta columns
        ' before this method runs.
        cmcoberturas.CommandText = "select seg_itenscobertura.chaveitem,coberturas.descr,seg_itenscobertura.valorsegurado,seg_itenscobertura.franquiapadrao from (seg_itenscobertura inner join " & wc_tabelaitens & " on seg_itenscobertura.chaveitem=" & wc_tabelaitens & ".chaveitem) inner join coberturas on seg_itenscobertura.chavecobertura=coberturas.chavecobertura where " & wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itenscobertura.codramo=@pcodramo order by coberturas.ordem"
        ' OleDb binds parameters by position, not by name, so they are added in the order the
        ' placeholders appear in the text: chaveproposta first, codramo second.
        cmcoberturas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmcoberturas.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmcoberturas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        ' Coverages, clauses and item fields are filtered by stRamo.codramo, not by the codramo of
        ' the folder loaded into ds.
        cmcoberturas.Parameters("pcodramo").Value = stRamo.codramo
        'criando select para as clausulas quando resid
        Dim cmclausulas As OleDb.OleDbCommand
        cmclausulas = New OleDb.OleDbCommand
        cmclausulas.Connection = cn
        cmclausulas.CommandText = "select seg_itensclausula.chaveitem,clausulas.descr from (seg_itensclausula inner join " & wc_tabelaitens & " on seg_itensclausula.chaveitem=" & wc_tabelaitens & ".chaveitem) inner join clausulas on seg_itensclausula.chaveclausula=clausulas.chaveclausula where " & wc_tabelaitens & ".chaveproposta=@pchaveproposta and seg_itensclausula.codramo=@pcodramo order by seg_itensclausula.chaveitem,clausulas.ordem"
        cmclausulas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmclausulas.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmclausulas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmclausulas.Parameters("pcodramo").Value = stRamo.codramo
        'obtendo os dados de personalização do item
        Dim cmcampositem As OleDb.OleDbCommand
        cmcampositem = New OleDb.OleDbCommand
        cmcampositem.Connection = cn
        ' Unlike cmcoberturas and cmclausulas, this query always joins seg_itensre, whatever wc_tabelaitens holds.
        cmcampositem.CommandText = "select apoiocamposseguroitem.descricao as literal,apoiocamposseguroitem.tipodado,camposseguroitem.*,seg_itensre.chaveitem from (camposseguroitem inner join apoiocamposseguroitem on camposseguroitem.codcampo=apoiocamposseguroitem.chavecampo) inner join seg_itensre on camposseguroitem.codorigem=seg_itensre.chaveitem where seg_itensre.chaveproposta=@pchaveproposta and camposseguroitem.codramo=@pcodramo order by apoiocamposseguroitem.ordem"
        cmcampositem.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmcampositem.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmcampositem.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        cmcampositem.Parameters("pcodramo").Value = stRamo.codramo
        'criando select para as faturas desta proposta
        Dim cmfaturas As OleDb.OleDbCommand
        cmfaturas = New OleDb.OleDbCommand
        cmfaturas.Connection = cn
        cmfaturas.CommandText = "select * from faturas where chaveproposta=@pchaveproposta order by dtlancamento desc"
        cmfaturas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmfaturas.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        'criando select para os itens segurados baixados por sinistro
        Dim cmsinistro As OleDb.OleDbCommand
        cmsinistro = New OleDb.OleDbCommand
        cmsinistro.Connection = cn
        ' An item with more than one claim process comes back once per process.
        cmsinistro.CommandText = "select chaveitem from sinistro_processo where chaveproposta=@pchaveproposta"
        cmsinistro.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmsinistro.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        ' One open connection serves every load below and is closed only after the last Fill.
        cn.Open()
        Try
        'carrega dados para impressao de proposta
        carrega_tabela_pint("seg_proposta", "seg_proposta", "chaveproposta", ds, "chaveproposta", wn_auxchaveproposta)
        'obtem chave da pasta
        carrega_tabela_pint("seg_pasta", "seg_pasta", "chavepasta", ds, "chavepasta", ds.Tables("seg_proposta").Rows(0).Item("chavepasta"))
        ' The client is found through the folder, so seg_pasta must be loaded before this line and
        ' before the address, phone and e-mail queries.
        carrega_tabela_pint("clientes", "clientes", "codcli", ds, "codcli", ds.Tables("seg_pasta").Rows(0).Item("codcli"))
        carrega_tabela_pint("seguradoras", "seguradoras", "codseg", ds, "codseg", ds.Tables("seg_proposta").Rows(0).Item("codseg"))
        carrega_tabela_pint("produtores", "produtores", "codprod", ds, "codprod", ds.Tables("seg_proposta").Rows(0).Item("codprod"))
        carrega_tabela_pint("apoiotipoproposta", "apoiotipoproposta", "codtipoproposta", ds, "codtipoproposta", ds.Tables("seg_proposta").Rows(0).Item("tipoproposta"))
        carrega_tabela_pint("apoiotipoendosso", "apoiotipoendosso", "codtipoendosso", ds, "codtipoendosso", ds.Tables("seg_proposta").Rows(0).Item("tipoendosso"))
        carrega_tabela_pint("ramos", "ramos", "codramo", ds, "codramo", ds.Tables("seg_pasta").Rows(0).Item("codramo"))
        carrega_tabela_pint("apoiotipodocumento", "apoiotipodocumento", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("tipodoc"))
        carrega_tabela_pint("apoioecivil", "apoioecivil", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("ecivil"))
        'obtem as parcelas da proposta
        carrega_tabela_pint("parcelas", "seg_parcelas", "nparcela", ds, "chaveproposta", wn_auxchaveproposta)
        'obtem as comissões da proposta
        carrega_tabela_pint("comissoes", "com_parcelas", "nparcela", ds, "chaveproposta", wn_auxchaveproposta)
        carrega_tabela_pint("apoioprofissao", "apoioprofissao", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("profissao"))
        carrega_tabela_pint("apoiorenda", "apoiorenda", "codigo", ds, "codigo", ds.Tables("clientes").Rows(0).Item("renda"))
        carrega_tabela("apoioformapag", "apoioformapag", "codigo", ds)
        carrega_tabela("apoiobanco", "apoiobanco", "codigo", ds)
        carrega_tabela("parametros", "parametros", "nome", ds)
        carrega_tabela("apoiorelacao", "apoiorelacao", "codigo", ds)
        carrega_tabela("padroesimpressao", "padroesimpressao", "", ds)
        carrega_tabela_pint("gruposproposta", "gruposproposta", "codigogrupo", ds, "codigogrupo", ds.Tables("seg_proposta").Rows(0).Item("codigogrupo"))
        carrega_tabela("apoiobandeiracartao", "apoiobandeiracartao", "codigo", ds)
        Dim rxtot As OleDb.OleDbDataReader
        'define a comissão como sendo a soma dos percentuais que o corretor teria recebido
        '20.01- busca o valor total da comissão não resgatado
        wn_comissaototal = 0
        rxtot = cmsoma.ExecuteReader
        If rxtot.Read Then
            If IsDBNull(rxtot.GetValue(0)) = False Then
                wn_comissaototal = rxtot.GetValue(0)
            End If
        End If
        rxtot.Close()
        '20. read soma do valor recebido
        rxtot = cmsomaRecebido.ExecuteReader
        If rxtot.Read Then
            If IsDBNull(rxtot.GetValue(0)) = False Then
                wn_comissaototal = wn_comissaototal + rxtot.GetValue(0)
            End If
        End If
        rxtot.Close()
        ' define a comissão = valor não resgatado + valor resgatado - inicializado com zero 

        'carrega enderecos do segurado
        cmenderecos.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        Dim adat As OleDb.OleDbDataAdapter
        adat = New OleDb.OleDbDataAdapter(cmenderecos)
        ' Fill writes into tables that must already exist in ds under these names, such as
        ' enderecos, fones and itens.
        adat.Fill(ds.Tables("enderecos"))
        'carrega fones do segurado
        cmfones.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        adat = New OleDb.OleDbDataAdapter(cmfones)
        adat.Fill(ds.Tables("fones"))
        'carrega emails do segurado
        cminternet.Parameters("pcodcli").Value = ds.Tables("seg_pasta").Rows(0).Item("codcli")
        adat = New OleDb.OleDbDataAdapter(cminternet)
        adat.Fill(ds.Tables("internet"))
        'carrega dataset de personalizacao da capa da proposta
        adat = New OleDb.OleDbDataAdapter(cmcamposcapa)
        adat.Fill(ds.Tables("camposcapa"))
        'carrega itens segurados desta proposta
        adat = New OleDb.OleDbDataAdapter(cmitens)
        adat.Fill(ds.Tables("itens"))
        'carrega coberturas dos itens segurados
        adat = New OleDb.OleDbDataAdapter(cmcoberturas)
        adat.Fill(ds.Tables("coberturas"))
        'carrega clausulas quando resid
        adat = New OleDb.OleDbDataAdapter(cmclausulas)
        adat.Fill(ds.Tables("clausulas"))
        'carrega campos de personalizacao dos itens da proposta
        adat = New OleDb.OleDbDataAdapter(cmcampositem)
        adat.Fill(ds.Tables("campositem"))
        'carrefa faturas relativas a proposta
        adat = New OleDb.OleDbDataAdapter(cmfaturas)
        adat.Fill(ds.Tables("faturas"))
        'carrega itens baixados por sinistro
        adat = New OleDb.OleDbDataAdapter(cmsinistro)
        adat.Fill(ds.Tables("itens_sinistro"))
        Finally
        cn.Close()
        End Try

        'carrega configuração de impressao da proposta para que os reports tenham informação de qual página deve imprimir habilitada
        Dim irp As Integer

        'carrega impressao_proposta com os itens relativos a proposta
        For irp = 0 To ds.Tables("itens").Rows.Count - 1
            'carrega configuracao de impressao de proposta de seguros
            DsetOutros.impressao_proposta.Rows.Add()
            'deixa todas as configurações de impressao default como true
            DsetOutros.impressao_proposta.Rows(irp).Item("imprimir") = True
            ' The outer Trim removes the trailing space left when complemento is blank, e.g.
            ' "Rua", "A", "10", "" gives "Rua A 10".
            DsetOutros.impressao_proposta.Rows(irp).Item("descricao") = Trim(Trim(ds.Tables("itens").Rows(irp).Item("tipologradouro")) & " " & Trim(ds.Tables("itens").Rows(irp).Item("logradouro")) & " " & Trim(ds.Tables("itens").Rows(irp).Item("numero").ToString()) & " " & Trim(ds.Tables("itens").Rows(irp).Item("complemento").ToString()))
        Next

        'carrega impressao_proposta_fatura com as faturas relativas a proposta
        For irp = 0 To ds.Tables("faturas").Rows.Count - 1
            'carrega configuracao de impressao de proposta de seguros
            DsetOutros.impressao_proposta_fatura.Rows.Add()
            'deixa a primeira fatura sempre como marcada para impressão
            If irp = 0 Then
                DsetOutros.impressao_proposta_fatura.Rows(irp).Item("IMPRIMIR") = True
            Else
                DsetOutros.impressao_proposta_fatura.Rows(irp).Item("IMPRIMIR") = False
            End If
            DsetOutros.impressao_proposta_fatura.Rows(irp).Item("DATA") = (ds.Tables("faturas").Rows(irp).Item("DTLANCAMENTO"))
        Next
        Return True
    End Function

End Class
