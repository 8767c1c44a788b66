Imports System.Data.OleDb
Partial Public Class frmAtualizacao
    Inherits Form

    '------------------------
    Public Function atualiza_versao_311_312(ByVal wc_versaotroca As String) As Boolean

        ' Upgrades the schema from 311 to 312. Returns True only after a successful commit.
        ' Returns False if the connection cannot be opened, in which case nothing has started, or
        ' if any statement fails, in which case the whole transaction is rolled back. A column or
        ' table that already exists makes its ALTER or CREATE fail, so the step cannot simply be
        ' run twice.
        Dim cn_comandobanco As New OleDbCommand
        cn_comandobanco.Connection = cn
        ' The version number is written first but inside the transaction, so it only persists if
        ' every later statement succeeds; on rollback the stored version stays at the old value.
        cn_comandobanco.CommandText = "update parametros set versao=@pversao"
        cn_comandobanco.Parameters.Add("pversao", OleDbType.VarChar)
        cn_comandobanco.Parameters("pversao").Value = wc_versaotroca

        ' Its text is set inside the Try, after the transaction is assigned.
        Dim cn_comandobanco8 As New OleDbCommand
        cn_comandobanco8.Connection = cn


        Dim cn_comandobanco2 As New OleDbCommand
        cn_comandobanco2.Connection = cn
        Dim cn_comandobanco5 As New OleDbCommand
        cn_comandobanco5.Connection = cn
        Dim cn_comandobanco7 As New OleDbCommand
        cn_comandobanco7.Connection = cn
        Dim cn_comandobanco4 As New OleDbCommand
        cn_comandobanco4.Connection = cn
        Dim wt_transacao As OleDbTransaction

        ' If the connection cannot be opened, no transaction exists yet, so there is nothing to
        ' roll back; the connection is only closed if it was left open.
        Try
            Call abrir_cn()
        Catch Except As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try


        ' Every command shares this one transaction. ADO.NET refuses to run a command on a
        ' connection with a pending transaction unless the command is enlisted in it, so each
        ' command gets Transaction set before anything executes.
        wt_transacao = cn.BeginTransaction
        cn_comandobanco.Transaction = wt_transacao
        cn_comandobanco8.Transaction = wt_transacao
        cn_comandobanco2.Transaction = wt_transacao
        cn_comandobanco5.Transaction = wt_transacao
        cn_comandobanco7.Transaction = wt_transacao
        cn_comandobanco4.Transaction = wt_transacao

        ' All statements run in this block; any exception skips the rest and rolls back.
        Try
            'antes
            cn_comandobanco.ExecuteNonQuery()

            'opção de acesso - impostos
            cn_comandobanco8.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (20,215,'PRODUÇÃO PARCELAS CLIENTE'," & _
                "'IMPOSTOS (LANÇAMENTO/CONSULTA/RELATÓRIO)')"
            cn_comandobanco8.ExecuteNonQuery()

            'estrutura normal
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirBenef','0163','Manutenção de Beneficiários')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImpostos','0164','Impostos')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImpostosManutencao','0165','Manutenção de Impostos')"
            cn_comandobanco2.ExecuteNonQuery()



            ' Each ALTER is followed by an UPDATE on its own command, so every new column gets a
            ' value on all existing rows before the step moves on.
            cn_comandobanco5.CommandText = "alter table apoiocampossegurocapa add ordem int"
            cn_comandobanco5.ExecuteNonQuery()
            ' Existing fields are ordered by their key, so a row with chavecampo 7 gets ordem 7
            ' and the display order stays as it was.
            cn_comandobanco7.CommandText = "update apoiocampossegurocapa set ordem=chavecampo"
            cn_comandobanco7.ExecuteNonQuery()

            cn_comandobanco5.CommandText = "alter table apoiocamposseguroitem add ordem int"
            cn_comandobanco5.ExecuteNonQuery()
            cn_comandobanco7.CommandText = "update apoiocamposseguroitem set ordem=chavecampo"
            cn_comandobanco7.ExecuteNonQuery()

            ' History rows written before this column existed are marked with 0 in cadastradopor.
            cn_comandobanco5.CommandText = "alter table pen_historico add cadastradopor int"
            cn_comandobanco5.ExecuteNonQuery()
            cn_comandobanco7.CommandText = "update pen_historico set cadastradopor=0"
            cn_comandobanco7.ExecuteNonQuery()

            cn_comandobanco5.CommandText = "alter table seguradorasfluxo add ca_primeira char(01)"
            cn_comandobanco5.ExecuteNonQuery()
            ' Existing rows of both flow tables start with 'N'.
            cn_comandobanco7.CommandText = "update seguradorasfluxo set ca_primeira='N'"
            cn_comandobanco7.ExecuteNonQuery()

            cn_comandobanco5.CommandText = "alter table seguradorasramosfluxo add ca_primeira char(01)"
            cn_comandobanco5.ExecuteNonQuery()
            cn_comandobanco7.CommandText = "update seguradorasramosfluxo set ca_primeira='N'"
            cn_comandobanco7.ExecuteNonQuery()


            cn_comandobanco5.CommandText = "alter table com_extrato add status char(01)"
            cn_comandobanco5.ExecuteNonQuery()
            ' Every statement already stored gets status 'A'.
            cn_comandobanco7.CommandText = "update com_extrato set status='A'"
            cn_comandobanco7.ExecuteNonQuery()

            'crição de tabelas e campos
            cn_comandobanco4.CommandText = "create table seg_beneficiarios (chaveitem int,beneficiario varchar(60),nascimento smalldatetime,relacao int,percentual single,ordem int identity(1,1))"
            cn_comandobanco4.ExecuteNonQuery()
            cn_comandobanco4.CommandText = "create table impostos (chave int identity(1,1) primary key,data smalldatetime,codseg int,bruto single,ir single,iss single,inss single)"
            cn_comandobanco4.ExecuteNonQuery()



            ' The connection is opened and closed inside each step, so the next step opens its
            ' own.
            wt_transacao.Commit()
            cn.Close()
            Return True
        Catch Except As Exception
            ' Rollback undoes every statement that ran on wt_transacao in this step, including the
            ' version update.
            wt_transacao.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try


    End Function

    '-----------------------
    Public Function atualiza_versao_312_313(ByVal wc_versaotroca As String) As Boolean

        ' Upgrades the schema from 312 to 313. It depends on 311 to 312 having run, because it
        ' adds columns to impostos, which that step creates. It returns True or False under the
        ' same rules as the previous step.
        Dim cn_comandobanco As New OleDbCommand
        cn_comandobanco.Connection = cn
        ' The version is stamped first inside the transaction and only sticks if every statement
        ' below commits.
        cn_comandobanco.CommandText = "update parametros set versao=@pversao"
        cn_comandobanco.Parameters.Add("pversao", OleDbType.VarChar)
        cn_comandobanco.Parameters("pversao").Value = wc_versaotroca

        Dim cn_comandobanco10 As New OleDbCommand
        cn_comandobanco10.Connection = cn
        Dim cn_comandobanco11 As New OleDbCommand
        cn_comandobanco11.Connection = cn
        Dim cn_comandobanco9 As New OleDbCommand
        cn_comandobanco9.Connection = cn
        Dim cn_comandobanco6 As New OleDbCommand
        cn_comandobanco6.Connection = cn
        Dim cn_comandobanco3 As New OleDbCommand
        cn_comandobanco3.Connection = cn
        Dim cn_comandobanco4 As New OleDbCommand
        cn_comandobanco4.Connection = cn
        Dim cn_comandobanco5 As New OleDbCommand
        cn_comandobanco5.Connection = cn
        ' Its parameters are added inside the Try, just before the letter-type inserts.
        Dim cn_comandobanco8 As New OleDbCommand
        cn_comandobanco8.Connection = cn
        Dim cn_comandobanco2 As New OleDbCommand
        cn_comandobanco2.Connection = cn
        Dim cn_comandobanco7 As New OleDbCommand
        cn_comandobanco7.Connection = cn
        Dim cn_comandobanco12 As New OleDbCommand
        cn_comandobanco12.Connection = cn

        Dim wt_transacao As OleDbTransaction

        Dim ws_sql As String = ""

        ' As in the previous step, a failure to open returns False before any change is made.
        Try
            Call abrir_cn()
        Catch Except As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try


        wt_transacao = cn.BeginTransaction
        cn_comandobanco.Transaction = wt_transacao
        cn_comandobanco10.Transaction = wt_transacao
        cn_comandobanco11.Transaction = wt_transacao
        cn_comandobanco9.Transaction = wt_transacao
        cn_comandobanco6.Transaction = wt_transacao
        cn_comandobanco3.Transaction = wt_transacao
        cn_comandobanco4.Transaction = wt_transacao
        cn_comandobanco5.Transaction = wt_transacao
        cn_comandobanco8.Transaction = wt_transacao
        cn_comandobanco2.Transaction = wt_transacao
        cn_comandobanco7.Transaction = wt_transacao
        cn_comandobanco12.Transaction = wt_transacao


        ' The first statement that throws skips everything after it and goes straight to the
        ' rollback.
        Try
            'antes
            cn_comandobanco.ExecuteNonQuery()
            ' The insured value column is widened before the new columns further below are added
            ' to the same table.
            cn_comandobanco10.CommandText = "alter table seg_itenscobertura alter column valorsegurado double"
            cn_comandobanco10.ExecuteNonQuery()

            ' An empty subguia is used for options that sit directly under the tab with no
            ' sub-group.
            cn_comandobanco11.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (10,92,''," & _
                "'CADASTRO DE OFICINAS')"
            cn_comandobanco11.ExecuteNonQuery()

            cn_comandobanco11.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (1000,95,'PROPOSTAS DE SEGUROS'," & _
                "'IMPRIMIR RECIBO DE APÓLICE')"
            cn_comandobanco11.ExecuteNonQuery()

            cn_comandobanco11.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,108,''," & _
                "'ETIQUETA REMETENTE')"
            cn_comandobanco11.ExecuteNonQuery()

            cn_comandobanco11.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (40,102,'CADASTROS GERAIS'," & _
                "'GRUPOS DE ACESSÓRIOS')"
            cn_comandobanco11.ExecuteNonQuery()

            cn_comandobanco11.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,34,''," & _
                "'EMAIL - VENCIMENTO CNH')"
            cn_comandobanco11.ExecuteNonQuery()

            cn_comandobanco11.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,36,''," & _
                "'EMAIL - VENCIMENTO PARCELA CLIENTE')"
            cn_comandobanco11.ExecuteNonQuery()

            cn_comandobanco11.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,84,''," & _
                "'IMPRESSO - VENCIMENTO CNH')"
            cn_comandobanco11.ExecuteNonQuery()


            cn_comandobanco11.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,86,''," & _
                "'IMPRESSO - VENCIMENTO PARCELA CLIENTE')"
            cn_comandobanco11.ExecuteNonQuery()

            'campos clientes
            cn_comandobanco9.CommandText = "alter table clientes add numerocnh varchar(20)"
            cn_comandobanco9.ExecuteNonQuery()
            ' Empty string rather than NULL for clients that have no licence on record.
            cn_comandobanco6.CommandText = "update clientes set numerocnh=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table clientes add validadecnh smalldatetime"
            cn_comandobanco9.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table clientes add categoriacnh varchar(05)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update clientes set categoriacnh=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table clientes add primeiracnh smalldatetime"
            cn_comandobanco9.ExecuteNonQuery()

            '----------------------------
            'campos - tabela sinistro_processo
            '----------------------------
            'campos gerais
            'dtaviso, horasinistro,numerobo,localbo, 
            cn_comandobanco9.CommandText = "alter table sinistro_processo add dtaviso smalldatetime"
            cn_comandobanco9.ExecuteNonQuery()
            ' Older claims have no separate notice date, so they take the claim date. For example,
            ' a claim with dtsinistro 10/03 gets dtaviso 10/03.
            cn_comandobanco6.CommandText = "update sinistro_processo set dtaviso=dtsinistro"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add horasinistro varchar(05)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set horasinistro=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add numerobo varchar(20)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set numerobo=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add localbo varchar(30)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set localbo=''"
            cn_comandobanco6.ExecuteNonQuery()

            'culpado,guincho,localsinistro,descrsinistro, 
            cn_comandobanco9.CommandText = "alter table sinistro_processo add optculpado char(01)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set optculpado='I'"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add optguincho char(01)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set optguincho='N'"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add localsinistro varchar(200)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set localsinistro=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add descrsinistro text"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set descrsinistro=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add danossinistro text"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set danossinistro=''"
            cn_comandobanco6.ExecuteNonQuery()

            'campos do condutor do veiluclo
            'co_codrelacao,co_nome,co_cnh,co_ecivil,co_sexo,co_fones,codoficina,contatooficina
            'co_codrelacao, co_nome, codoficina, contatooficina, co_ecivil 
            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_codrelacao int"
            cn_comandobanco9.ExecuteNonQuery()
            ' Integer link columns use 0 on old claims, meaning no link is set.
            cn_comandobanco6.CommandText = "update sinistro_processo set co_codrelacao=0"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_nome varchar(60)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set co_nome=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_cnh varchar(20)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set co_cnh=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_validade smalldatetime"
            cn_comandobanco9.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_categoria varchar(05)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set co_categoria=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_nascimento smalldatetime"
            cn_comandobanco9.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_ecivil int"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set co_ecivil=0"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_sexo char(01)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set co_sexo='M'"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add co_fones varchar(100)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set co_fones=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add codoficina int"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set codoficina=0"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table sinistro_processo add contatooficina varchar(40)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update sinistro_processo set contatooficina=''"
            cn_comandobanco6.ExecuteNonQuery()


            ' campos de impostos
            'debito,credito
            cn_comandobanco9.CommandText = "alter table impostos add debito single"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update impostos set debito=0"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table impostos add credito single"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update impostos set credito=0"
            cn_comandobanco6.ExecuteNonQuery()

            'campos na tabela seg_itensauto - renavam,ci
            cn_comandobanco9.CommandText = "alter table seg_itensauto add renavam varchar(20)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update seg_itensauto set renavam=''"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table seg_itensauto add ci varchar(20)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update seg_itensauto set ci=''"
            cn_comandobanco6.ExecuteNonQuery()

            'campo ci na tabela itensre
            cn_comandobanco9.CommandText = "alter table seg_itensre add ci varchar(20)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update seg_itensre set ci=''"
            cn_comandobanco6.ExecuteNonQuery()

            'campo ci na tabela itenspessoas
            cn_comandobanco9.CommandText = "alter table seg_itenspessoas add ci varchar(20)"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update seg_itenspessoas set ci=''"
            cn_comandobanco6.ExecuteNonQuery()

            'campos de ocorrencia em itenscobertura
            cn_comandobanco9.CommandText = "alter table seg_itenscobertura add sinistro tinyint"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update seg_itenscobertura set sinistro=0"
            cn_comandobanco6.ExecuteNonQuery()

            ' The default only covers rows inserted later; the update right after gives rows
            ' already present a 0 without relying on the engine to apply the default to them.
            cn_comandobanco9.CommandText = "alter table seg_itenscobertura add franquia single default 0"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update seg_itenscobertura set franquia=0"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table seg_itenscobertura add prejuizo double default 0"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update seg_itenscobertura set prejuizo=0"
            cn_comandobanco6.ExecuteNonQuery()

            cn_comandobanco9.CommandText = "alter table seg_itenscobertura add contribuicao single default 0"
            cn_comandobanco9.ExecuteNonQuery()
            cn_comandobanco6.CommandText = "update seg_itenscobertura set contribuicao=0"
            cn_comandobanco6.ExecuteNonQuery()

            'campo tipocarta na tabela apoiotipocarta
            cn_comandobanco9.CommandText = "alter table apoiotipocarta add tipocarta tinyint"
            cn_comandobanco9.ExecuteNonQuery()

            'criação de campos e atualização dos 
            'tipos de cartas
            'tipocarta
            '0-avisos gerais
            '1-Renovações
            '2-ANiversários
            '3-Vencimento licenciamento
            '4-Vencimento CNH
            '5-Vencimento rastreador
            '6-vencimento parcela
            'criação nova da tabela de oficinas
            cn_comandobanco3.CommandText = "create table oficinas (chaveoficina int identity(1,1) primary key," & _
                "nomeoficina varchar(60),cep varchar(09),tipologradouro varchar(10),logradouro varchar(60)," & _
                "numero varchar(10),complemento varchar(20),bairro varchar(40),cidade varchar(40),estado char(02)," & _
                "fones varchar(100),email varchar(100),contato varchar(30),obs text)"
            cn_comandobanco3.ExecuteNonQuery()

            ' Third parties belong to a claim through chavesinistro; each gets its own identity
            ' key.
            cn_comandobanco3.CommandText = "create table sinistro_terceiros (chaveterceiro int identity(1,1) primary key," & _
                "chavesinistro int," & _
                "nome varchar(50),veiculo varchar(50),fones varchar(50)," & _
                "codcor int,placa varchar(08),codseg int)"
            cn_comandobanco3.ExecuteNonQuery()

            ' One command is reused for both extensions; only the parameter values change between
            ' the two executes. Keys 18 and 19 are given explicitly, not generated.
            cn_comandobanco4.CommandText = "insert into digital_extensao " & _
                              "(chaveextensao,extensao,programa,programapadrao,tipodoc) " & _
                              "values (@pchaveextensao,@pextensao,@pprograma,@pprogramapadrao,@ptipodoc)"
            ' OleDbCommand binds parameters by the order they are added, not by name, so this Add
            ' order must match the order of the placeholders in the VALUES list above.
            cn_comandobanco4.Parameters.Add("pchaveextensao", OleDbType.Integer)
            cn_comandobanco4.Parameters.Add("pextensao", OleDbType.VarChar)
            cn_comandobanco4.Parameters.Add("pprograma", OleDbType.VarChar)
            cn_comandobanco4.Parameters.Add("pprogramapadrao", OleDbType.VarChar)
            cn_comandobanco4.Parameters.Add("ptipodoc", OleDbType.Integer)
            cn_comandobanco4.Parameters("pchaveextensao").Value = 18
            cn_comandobanco4.Parameters("pextensao").Value = "HTM"
            cn_comandobanco4.Parameters("pprograma").Value = "PÁGINA INTERNET"
            cn_comandobanco4.Parameters("pprogramapadrao").Value = "INTERNET EXPLORER"
            cn_comandobanco4.Parameters("ptipodoc").Value = 1
            cn_comandobanco4.ExecuteNonQuery()
            cn_comandobanco4.Parameters("pchaveextensao").Value = 19
            cn_comandobanco4.Parameters("pextensao").Value = "HTML"
            cn_comandobanco4.Parameters("pprograma").Value = "PÁGINA INTERNET"
            cn_comandobanco4.Parameters("pprogramapadrao").Value = "INTERNET EXPLORER"
            cn_comandobanco4.Parameters("ptipodoc").Value = 1
            cn_comandobanco4.ExecuteNonQuery()

            ' The letter-type table is rebuilt from scratch, so whatever rows it held before are
            ' replaced by exactly the seven types inserted next.
            cn_comandobanco5.CommandText = "delete from apoiotipocarta"
            cn_comandobanco5.ExecuteNonQuery()

            cn_comandobanco8.CommandText = "insert into apoiotipocarta (descrtipocarta,tipocarta) " & _
                "values (@pdescrtipocarta,@ptipocarta)"
            ' Bound by position like every OleDb parameter: description first, then type, the same
            ' order as in the INSERT text.
            cn_comandobanco8.Parameters.Add("pdescrtipocarta", OleDbType.VarChar)
            cn_comandobanco8.Parameters.Add("ptipocarta", OleDbType.Integer)

            ' Types 0 to 6 match the tipocarta list in the comment above the creation of oficinas;
            ' cartas.tipocarta refers to these numbers.
            cn_comandobanco8.Parameters("pdescrtipocarta").Value = "Avisos Diversos"
            cn_comandobanco8.Parameters("ptipocarta").Value = 0
            cn_comandobanco8.ExecuteNonQuery()

            cn_comandobanco8.Parameters("pdescrtipocarta").Value = "Renovação"
            cn_comandobanco8.Parameters("ptipocarta").Value = 1
            cn_comandobanco8.ExecuteNonQuery()

            cn_comandobanco8.Parameters("pdescrtipocarta").Value = "Aniversário"
            cn_comandobanco8.Parameters("ptipocarta").Value = 2
            cn_comandobanco8.ExecuteNonQuery()

            cn_comandobanco8.Parameters("pdescrtipocarta").Value = "Licenciamento"
            cn_comandobanco8.Parameters("ptipocarta").Value = 3
            cn_comandobanco8.ExecuteNonQuery()

            cn_comandobanco8.Parameters("pdescrtipocarta").Value = "Vencimento CNH"
            cn_comandobanco8.Parameters("ptipocarta").Value = 4
            cn_comandobanco8.ExecuteNonQuery()

            cn_comandobanco8.Parameters("pdescrtipocarta").Value = "Rastreador"
            cn_comandobanco8.Parameters("ptipocarta").Value = 5
            cn_comandobanco8.ExecuteNonQuery()

            cn_comandobanco8.Parameters("pdescrtipocarta").Value = "Vencimento Parcela"
            cn_comandobanco8.Parameters("ptipocarta").Value = 6
            cn_comandobanco8.ExecuteNonQuery()

            'novas ajudas
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPossiveisCondutores','0166','Sinistro - Possíveis Condutores')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmOficina','0167','Oficinas')"
            cn_comandobanco2.ExecuteNonQuery()
            ' frmOficina and frmOficinaManutencao share help page 0167, just as the two
            ' accessory-group forms below share 0175.
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmOficinaManutencao','0167','Oficinas - Manutenção')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTerceiros','0168','Terceiros')"
            cn_comandobanco2.ExecuteNonQuery()

            ' This form reuses the existing help page 0067 instead of getting a new number.
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirResposta','0067','Perfil')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmReciboApolice','0169','Impressão Recibo de Apólice')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEtiquetaRemetente','0170','Etiquetas de remetente')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadrao_cnh','0171','Email - Vencimento CNH')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadraoI_cnh','0172','Impressão - Vencimento CNH')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadrao_parcela','0173','Email - Vencimento de Parcela')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadraoI_parcela','0174','Impressão - Vencimento de Parcela')"
            cn_comandobanco2.ExecuteNonQuery()


            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupoAcessorios','0175','Grupos de Acessórios')"
            cn_comandobanco2.ExecuteNonQuery()
            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupoAcessoriosManutencao','0175','Grupos Acessórios - Manutenção')"
            cn_comandobanco2.ExecuteNonQuery()

            cn_comandobanco2.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCopiarEmail','0176','Lista de email')"
            cn_comandobanco2.ExecuteNonQuery()

            ' Letters whose tipocarta is above 5 are moved to 0 (Avisos Diversos) so that type 6
            ' is free for the parcel-due template inserted below. This has to run before those
            ' inserts, or the new type-6 letter would be reset too; letters of types 0 to 5 keep
            ' their type.
            cn_comandobanco7.CommandText = "update cartas set tipocarta=0 where tipocarta>5"
            cn_comandobanco7.ExecuteNonQuery()

            cn_comandobanco12.CommandText = "insert into cartas (tipocarta,titulo,descricao,alinhamento,letra) " & _
                "values (@ptipocarta,@ptitulo,@pdescricao,@palinhamento,@pletra)"
            ' Positional binding again: the five Add calls follow tipocarta, titulo, descricao,
            ' alinhamento, letra in that order.
            cn_comandobanco12.Parameters.Add("ptipocarta", OleDbType.Integer)
            cn_comandobanco12.Parameters.Add("ptitulo", OleDbType.VarChar)
            cn_comandobanco12.Parameters.Add("pdescricao", OleDbType.VarChar)
            cn_comandobanco12.Parameters.Add("palinhamento", OleDbType.VarChar)
            cn_comandobanco12.Parameters.Add("pletra", OleDbType.Integer)

            ' Despite its name, ws_sql holds the letter body, not SQL. Paragraphs are separated by
            ' a blank line (two vbCrLf), and the last paragraph has no trailing break.
            ws_sql = ""
            ws_sql = ws_sql & "Prezado Cliente," & vbCrLf & vbCrLf
            ws_sql = ws_sql & "O vencimento do exame médico de sua Carteria Nacional de Habilitação (CNH) está próximo, estamos avisando com antecedência para que não corra o risco de esquecer." & vbCrLf & vbCrLf
            ws_sql = ws_sql & "A partir de 28 de junho de 2005, os motoristas que possuem Carteira Nacional de Habilitação (CNH) anterior a 19 de novembro de 1999, que precisarem renovar suas carteiras terão que fazer os cursos de Primeiros Socorros e Direção Defensiva. " & vbCrLf & vbCrLf
            ws_sql = ws_sql & "Essa medida faz parte da resolução 168/04, aprovada pelo Contran (Conselho Nacional de Trânsito), em dezembro de 2004, prevista no Código de Trânsito Brasileiro e alterada pela Portaria 54, publicada em 17 de setembro de 2007. " & vbCrLf & vbCrLf
            ws_sql = ws_sql & "Lembramos que a realização do exame médico é o primeiro procedimento a ser obedecido." & vbCrLf & vbCrLf
            ws_sql = ws_sql & "Evite problemas, renove sua CNH."
            ' Type 4 is the CNH expiry letter type inserted into apoiotipocarta above.
            cn_comandobanco12.Parameters("ptipocarta").Value = 4
            cn_comandobanco12.Parameters("ptitulo").Value = "AVISO DE VENCIMENTO CNH"
            cn_comandobanco12.Parameters("pdescricao").Value = ws_sql
            cn_comandobanco12.Parameters("palinhamento").Value = "J"
            ' Both new templates use the same alignment and letra values.
            cn_comandobanco12.Parameters("pletra").Value = 9
            cn_comandobanco12.ExecuteNonQuery()

            ws_sql = ""
            ws_sql = ws_sql & "Prezado Cliente," & vbCrLf & vbCrLf
            ws_sql = ws_sql & "O vencimento da parcela de seu seguro está próximo, estamos avisando com antecedência para que não corra o risco de esquecer." & vbCrLf & vbCrLf
            ws_sql = ws_sql & "Caso tenha alguma dúvida entre em contato."
            ' Type 6 is the parcel-due type freed by the update on cartas above.
            cn_comandobanco12.Parameters("ptipocarta").Value = 6
            cn_comandobanco12.Parameters("ptitulo").Value = "AVISO DE VENCIMENTO DE PARCELA"
            cn_comandobanco12.Parameters("pdescricao").Value = ws_sql
            cn_comandobanco12.Parameters("palinhamento").Value = "J"
            cn_comandobanco12.Parameters("pletra").Value = 9
            cn_comandobanco12.ExecuteNonQuery()

            wt_transacao.Commit()
            cn.Close()
            Return True
        Catch Except As Exception
            ' The rollback covers every statement above, because all twelve commands share
            ' wt_transacao.
            wt_transacao.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try


    End Function

    '-----------------------
    Public Function atualiza_versao_313_314(ByVal wc_versaotroca As String) As Boolean

        ' This step makes no schema change of its own; it only hands the target version to
        ' troca_versao and returns its result.
        Return troca_versao(wc_versaotroca)

    End Function

End Class
