' Each method upgrades the database by one version step, from the version in its name to the next,
' and returns True only when that step committed. Most methods share one pattern: open cn through
' Rotinas.abrir_cn, start a transaction, enlist every command in it, run schema and data changes,
' write wc_versaotroca into parametros.versao, commit, close cn and return True. If opening fails
' they return False before any transaction exists; if any later statement throws, they roll back,
' close cn if it is still open and return False. Steps with no changes of their own hand the
' version string to troca_versao instead. Because the version update sits inside the same
' transaction, a failed step leaves the stored version unchanged.
Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds an id_importacao column to coberturas and apoioformapag and fills it, adds
    ''' pasta_digital to usuarios, and registers two access options and four help pages. The version
    ''' string is written last, so it is committed only together with these changes.
    ''' </summary>
    Public Function atualiza_versao_410_411(ByVal wc_versaotroca As String) As Boolean
        Dim comando_versao As New System.Data.OleDb.OleDbCommand
        comando_versao.Connection = cn

        'ATUALIZAR VERSAO NO PARAMETROS
        comando_versao.CommandText = "update parametros set versao=@pversao"
        ' OleDb binds parameters by their order, not their name, so this single parameter fills
        ' the one placeholder in the statement even though its name lacks the @.
        comando_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        comando_versao.Parameters("pversao").Value = wc_versaotroca

        Dim comando_atualiza As New System.Data.OleDb.OleDbCommand
        comando_atualiza.Connection = cn

        Dim comando_altera As New System.Data.OleDb.OleDbCommand
        comando_altera.Connection = cn

        Dim comando_acesso As New System.Data.OleDb.OleDbCommand
        comando_acesso.Connection = cn

        Dim comando_help As New System.Data.OleDb.OleDbCommand
        comando_help.Connection = cn

        Try

            ' If opening fails, no transaction has started yet, so there is nothing to roll back;
            ' the handler only closes cn if the failed attempt left it open, then reports failure.
            Rotinas.abrir_cn()

        Catch EXCECAO As Exception
            'ERRO NA ABERTURA DA CONEXAO
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        'ABRIR TRANSACAO
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction
        ' Every command that runs on cn while the transaction is pending must have its Transaction
        ' set; ADO.NET throws on ExecuteNonQuery otherwise, and that exception would land in the
        ' rollback path.
        comando_versao.Transaction = transacao
        comando_atualiza.Transaction = transacao
        comando_altera.Transaction = transacao
        comando_acesso.Transaction = transacao
        comando_altera.Transaction = transacao
        comando_help.Transaction = transacao

        Try

            '**ALTERACOES**VERSAO* 4.10 - 4.11

            comando_altera.CommandText = "alter table coberturas add id_importacao int default 0"
            ' The column is declared with default 0, and the next statement still sets every
            ' existing row to 0 explicitly, so rows that existed before the column was added get a
            ' known value instead of depending on how the default is applied to them.
            comando_altera.ExecuteNonQuery()

            comando_atualiza.CommandText = "update coberturas set id_importacao=0"
            comando_atualiza.ExecuteNonQuery()

            ' Keys 1 through 10 get an id_importacao equal to their own key; for example the row
            ' with chavecobertura=7 ends with id_importacao=7. A key in that range that has no row
            ' updates nothing and raises no error, and any row outside 1–10 keeps the 0 set above.
            comando_atualiza.CommandText = "update coberturas set id_importacao=1 where chavecobertura=1"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=2 where chavecobertura=2"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=3 where chavecobertura=3"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=4 where chavecobertura=4"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=5 where chavecobertura=5"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=6 where chavecobertura=6"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=7 where chavecobertura=7"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=8 where chavecobertura=8"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=9 where chavecobertura=9"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update coberturas set id_importacao=10 where chavecobertura=10"
            comando_atualiza.ExecuteNonQuery()


            ' Same pattern as coberturas: add the column, zero all rows, then copy codigo into
            ' id_importacao for codigo 1 through 6; a row with codigo=9, for instance, stays at 0.
            comando_altera.CommandText = "alter table apoioformapag add id_importacao int default 0"
            comando_altera.ExecuteNonQuery()

            comando_atualiza.CommandText = "update apoioformapag set id_importacao=0"
            comando_atualiza.ExecuteNonQuery()

            comando_atualiza.CommandText = "update apoioformapag set id_importacao=1 where codigo=1"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update apoioformapag set id_importacao=2 where codigo=2"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update apoioformapag set id_importacao=3 where codigo=3"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update apoioformapag set id_importacao=4 where codigo=4"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update apoioformapag set id_importacao=5 where codigo=5"
            comando_atualiza.ExecuteNonQuery()
            comando_atualiza.CommandText = "update apoioformapag set id_importacao=6 where codigo=6"
            comando_atualiza.ExecuteNonQuery()

            ' No default is given, so existing users get NULL in pasta_digital.
            comando_altera.CommandText = "alter table usuarios add pasta_digital varchar(255)"
            comando_altera.ExecuteNonQuery()

            ' Two options are added under chaveguia 40 with chaveopcao 710 and 720. If either
            ' insert throws, the catch rolls back the whole step and the stored version stays
            ' unchanged.
            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,710,'CONFIGURAR IMPORTAÇÃO','RELACIONAR COBERTURAS')"
            comando_acesso.ExecuteNonQuery()

            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,720,'CONFIGURAR IMPORTAÇÃO','RELACIONAR FORMAS DE PAGAMENTO')"
            comando_acesso.ExecuteNonQuery()

            ' Moves the existing option (40, 91) to a different subguia instead of inserting a new
            ' one; if no such row exists, the update affects nothing and the step still succeeds.
            comando_acesso.CommandText = "update acesso_opcoes set subguia='CADASTROS GERAIS' where chaveguia=40 and chaveopcao=91"
            comando_acesso.ExecuteNonQuery()

            ' Each help row ties a form name to a help page code; the four codes here are
            ' consecutive and distinct.
            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImportacaoProposta','0296','Importação da Proposta')"
            comando_help.ExecuteNonQuery()

            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPastaDigital','0297','Seleção Pasta Padrão')"
            comando_help.ExecuteNonQuery()

            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelacionarCoberturas','0298','Relacionar Coberturas Importação')"
            comando_help.ExecuteNonQuery()

            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelacionarPagto','0299','Relacionar Pagamento Importação')"
            comando_help.ExecuteNonQuery()

            '**VERSAO**
            comando_versao.ExecuteNonQuery()

            'COMMIT NA TRANSACAO
            transacao.Commit()
            ' cn is closed on success here and on failure in the handler below, so this method
            ' leaves it closed however it returns.
            cn.Close()
            Return True
        Catch EXCECAO As Exception
            'ERRO NA ALTERACAO DA TABELA
            transacao.Rollback()
            ' The rollback runs first, while cn is still open; cn is closed afterwards only if it
            ' is still open.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Adds id_importacao to apoiotipofranquia, copies codfranquia into it for keys 1 through 8,
    ''' then inserts three new franchise types that continue the numbering at 9, 10 and 11.
    ''' </summary>
    Public Function atualiza_versao_411_412(ByVal wc_versaotroca As String) As Boolean
        Dim comando_versao As New System.Data.OleDb.OleDbCommand
        comando_versao.Connection = cn

        'ATUALIZAR VERSAO NO PARAMETROS
        comando_versao.CommandText = "update parametros set versao=@pversao"
        comando_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        comando_versao.Parameters("pversao").Value = wc_versaotroca

        Dim comando_dados As New System.Data.OleDb.OleDbCommand
        comando_dados.Connection = cn

        Dim comando_altera As New System.Data.OleDb.OleDbCommand
        comando_altera.Connection = cn

        Try

            Rotinas.abrir_cn()

        Catch EXCECAO As Exception
            'ERRO NA ABERTURA DA CONEXAO
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        'ABRIR TRANSACAO
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction
        comando_versao.Transaction = transacao
        comando_dados.Transaction = transacao
        comando_altera.Transaction = transacao
        comando_altera.Transaction = transacao

        Try

            '**ALTERACOES**VERSAO* 4.11 - 4.12

            comando_altera.CommandText = "alter table apoiotipofranquia add id_importacao int default 0"
            comando_altera.ExecuteNonQuery()

            ' Sets every existing row to 0 first, so any codfranquia outside 1–8 ends with 0
            ' instead of being left unset.
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=0"
            comando_dados.ExecuteNonQuery()


            ' Trace: the row with codfranquia=5 ends with id_importacao=5; a row with
            ' codfranquia=12 stays at 0.
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=1 where codfranquia=1"
            comando_dados.ExecuteNonQuery()
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=2 where codfranquia=2"
            comando_dados.ExecuteNonQuery()
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=3 where codfranquia=3"
            comando_dados.ExecuteNonQuery()
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=4 where codfranquia=4"
            comando_dados.ExecuteNonQuery()
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=5 where codfranquia=5"
            comando_dados.ExecuteNonQuery()
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=6 where codfranquia=6"
            comando_dados.ExecuteNonQuery()
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=7 where codfranquia=7"
            comando_dados.ExecuteNonQuery()
            comando_dados.CommandText = "update apoiotipofranquia set id_importacao=8 where codfranquia=8"
            comando_dados.ExecuteNonQuery()

            ' These inserts supply only descrfranquia and id_importacao; codfranquia is left for
            ' the table to fill, so the new rows are reached through id_importacao 9–11 rather
            ' than through a known codfranquia.
            comando_dados.CommandText = "insert into apoiotipofranquia (descrfranquia,id_importacao) values ('FACULTATIVA I',9)"
            comando_dados.ExecuteNonQuery()

            comando_dados.CommandText = "insert into apoiotipofranquia (descrfranquia,id_importacao) values ('FACULTATIVA II',10)"
            comando_dados.ExecuteNonQuery()

            comando_dados.CommandText = "insert into apoiotipofranquia (descrfranquia,id_importacao) values ('REDUZIDA',11)"
            comando_dados.ExecuteNonQuery()
            '**VERSAO**
            comando_versao.ExecuteNonQuery()

            'COMMIT NA TRANSACAO
            transacao.Commit()
            cn.Close()
            Return True
        Catch EXCECAO As Exception
            'ERRO NA ALTERACAO DA TABELA
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' This step makes no schema or data change; its whole result is whatever troca_versao returns
    ''' for the new version string, and connection handling is left to that call.
    ''' </summary>
    Public Function atualiza_versao_412_413(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    Public Function atualiza_versao_413_414(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    ''' <summary>
    ''' Adds one access option, (40, 730), next to the options 710 and 720 added in 4.10–4.11, plus
    ''' its help page, then stamps the version.
    ''' </summary>
    Public Function atualiza_versao_414_415(ByVal wc_versaotroca As String) As Boolean


        Dim comando_versao As New System.Data.OleDb.OleDbCommand
        comando_versao.Connection = cn


        'ATUALIZAR VERSAO NO PARAMETROS
        comando_versao.CommandText = "update parametros set versao=@pversao"
        comando_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        comando_versao.Parameters("pversao").Value = wc_versaotroca

        Dim comando_acesso As New System.Data.OleDb.OleDbCommand
        comando_acesso.Connection = cn

        Dim comando_help As New System.Data.OleDb.OleDbCommand
        comando_help.Connection = cn

        Try

            Rotinas.abrir_cn()

        Catch EXCECAO As Exception
            'ERRO NA ABERTURA DA CONEXAO
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        'ABRIR TRANSACAO
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction
        comando_versao.Transaction = transacao
        comando_acesso.Transaction = transacao
        comando_help.Transaction = transacao

        Try

            '**ALTERACOES**VERSAO* 4.14 - 4.15

            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,730,'CONFIGURAR IMPORTAÇÃO','RELACIONAR SEGURADORAS')"
            comando_acesso.ExecuteNonQuery()

            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelacionarSeguradoras','0300','Relacionar Seguradoras')"
            comando_help.ExecuteNonQuery()

            '**VERSAO**
            comando_versao.ExecuteNonQuery()

            'COMMIT NA TRANSACAO
            transacao.Commit()
            cn.Close()
            Return True
        Catch EXCECAO As Exception
            'ERRO NA ALTERACAO DA TABELA
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    Public Function atualiza_versao_415_416(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    Public Function atualiza_versao_416_417(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    ''' <summary>
    ''' Finds apoioformapag rows whose id_importacao is NULL and sets them to 0, leaving rows that
    ''' already have a value untouched, then stamps the version.
    ''' </summary>
    Public Function atualiza_versao_417_418(ByVal wc_versaotroca As String) As Boolean
        Dim comando_versao As New System.Data.OleDb.OleDbCommand
        Dim comando_formas As New System.Data.OleDb.OleDbCommand
        Dim comando_atualiza As New System.Data.OleDb.OleDbCommand
        'BUSCAR FORMAS DE PAGAMS.

        Dim formas_pagamento As New System.Data.DataSet
        ' Called before the connection is opened. The Fill below targets
        ' formas_pagamento.Tables("apoioformapag"), so this call must leave a table with exactly
        ' that name in the DataSet; if it does not, the lookup returns Nothing, Fill throws, and
        ' the step rolls back and returns False.
        criar_tabela("apoioformapag", formas_pagamento)

        'ATUALIZAR VERSAO NO PARAMETROS
        comando_versao.Connection = cn
        comando_versao.CommandText = "update parametros set versao=@pversao"
        comando_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        comando_versao.Parameters("pversao").Value = wc_versaotroca

        comando_atualiza.Connection = cn
        ' The statement is prepared once with a typed Integer parameter, and only the parameter
        ' value changes on each pass of the loop below.
        comando_atualiza.CommandText = "update apoioformapag set id_importacao=0 where codigo=@pcodigo"
        comando_atualiza.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)

        comando_formas.Connection = cn
        comando_formas.CommandText = "select codigo,id_importacao from apoioformapag"

        Try

            Rotinas.abrir_cn()

        Catch EXCECAO As Exception
            'ERRO NA ABERTURA DA CONEXAO
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        'ABRIR TRANSACAO
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction
        comando_versao.Transaction = transacao
        comando_atualiza.Transaction = transacao
        comando_formas.Transaction = transacao

        Try
            Dim adaptador As New OleDb.OleDbDataAdapter
            adaptador = New System.Data.OleDb.OleDbDataAdapter(comando_formas)
            ' The select runs through comando_formas, which carries the transaction. The rows read here
            ' are the ones the updates below act on.
            adaptador.Fill(formas_pagamento.Tables("apoioformapag"))
            Dim cont As Integer

            ' An empty table makes zero passes, so the step then only writes the version.
            For cont = 0 To formas_pagamento.Tables("apoioformapag").Rows.Count - 1
                With formas_pagamento.Tables("apoioformapag").Rows(cont)
                    ' Trace: a row with codigo=4 and a NULL id_importacao runs the update with
                    ' pcodigo=4 and ends at 0; a row with codigo=2 and id_importacao=2 is skipped.
                    ' Because the update filters on codigo, every row sharing that codigo is set
                    ' to 0.
                    If IsDBNull(.Item("id_importacao")) Then
                        comando_atualiza.Parameters("pcodigo").Value = .Item("codigo")
                        comando_atualiza.ExecuteNonQuery()
                    End If
                End With
            Next

            ' The version update and the commit run after the loop, so a failure on any row rolls
            ' back the rows already fixed as well.
            comando_versao.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            Return True
        Catch excecao As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Registers five access options and ten help entries, creates five nfe_ tables and seeds two
    ''' of them. The version is written first here, but since it is part of the same transaction, a
    ''' later failure still rolls it back.
    ''' </summary>
    Public Function atualiza_versao_418_419(ByVal wc_versaotroca As String) As Boolean
        Dim comando_versao As New System.Data.OleDb.OleDbCommand
        comando_versao.Connection = cn

        'ATUALIZAR VERSAO NO PARAMETROS
        comando_versao.CommandText = "update parametros set versao=@pversao"
        comando_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        comando_versao.Parameters("pversao").Value = wc_versaotroca

        Dim comando_acesso As New System.Data.OleDb.OleDbCommand
        comando_acesso.Connection = cn
        Dim comando_help As New System.Data.OleDb.OleDbCommand
        comando_help.Connection = cn

        Dim comando_cria As New System.Data.OleDb.OleDbCommand
        comando_cria.Connection = cn

        Dim comando_dados As New System.Data.OleDb.OleDbCommand
        comando_dados.Connection = cn

        Try

            Rotinas.abrir_cn()

        Catch EXCECAO As Exception
            'ERRO NA ABERTURA DA CONEXAO
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        'ABRIR TRANSACAO
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction
        comando_versao.Transaction = transacao
        comando_acesso.Transaction = transacao
        comando_cria.Transaction = transacao
        comando_help.Transaction = transacao
        comando_dados.Transaction = transacao

        Try

            'ATUALIZAR VERSAO NO PARAMETROS

            comando_versao.ExecuteNonQuery()


            ' Five options under chaveguia 20, numbered 500 to 540 in steps of 10.
            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,500,'RPS / NOTA FISCAL','CADASTRO DE PRESTADORES')"
            comando_acesso.ExecuteNonQuery()

            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,510,'RPS / NOTA FISCAL','CADASTRO DE TOMADORES')"
            comando_acesso.ExecuteNonQuery()

            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,520,'RPS / NOTA FISCAL','CADASTRO DE SERVIÇOS')"
            comando_acesso.ExecuteNonQuery()

            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,530,'RPS / NOTA FISCAL','PREFERÊNCIAS')"
            comando_acesso.ExecuteNonQuery()

            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,540,'RPS / NOTA FISCAL','RPS')"
            comando_acesso.ExecuteNonQuery()

            ' Each listing form and its maintenance form share one help page code, so 0301 is
            ' stored for both prestadores forms, and likewise for 0302, 0303 and 0305.
            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastroPrestadores','0301','Cadastro de Prestadores')"
            comando_help.ExecuteNonQuery()


            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastroPrestadoresManutencao','0301','Cadastro de Prestadores Manutenção')"
            comando_help.ExecuteNonQuery()


            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastroServicos','0302','Cadastro de Serviços')"
            comando_help.ExecuteNonQuery()


            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastroServicosManutencao','0302','Cadastro de Serviços Manutenção')"
            comando_help.ExecuteNonQuery()


            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastroTomadores','0303','Cadastro de Tomadores')"
            comando_help.ExecuteNonQuery()

            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastroTomadoresManutencao','0303','Cadastro de Tomadores Manutenção')"
            comando_help.ExecuteNonQuery()


            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPreferenciasNFE','0304','Preferências NFE')"
            comando_help.ExecuteNonQuery()


            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRPS','0305','RPS')"
            comando_help.ExecuteNonQuery()

            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRPSManutencao','0305','RPS Manutenção')"
            comando_help.ExecuteNonQuery()


            ' nfe_prestadores has the same address columns as nfe_tomadores, plus cidade_emissao,
            ' ultimo_recibo and serie.
            comando_cria.CommandText = "create table nfe_prestadores (chave int identity(1,1) primary key,cnpj varchar(18),razao varchar(60),tipologradouro varchar(10),logradouro varchar(60),numero varchar(10),complemento varchar(20),bairro varchar(40),cidade varchar(40),estado varchar(02),cep varchar(09),cidade_emissao varchar(40),ultimo_recibo int,serie varchar(05))"
            comando_cria.ExecuteNonQuery()

            comando_cria.CommandText = "create table nfe_tomadores (chave int identity(1,1) primary key,cnpj varchar(18),razao varchar(60),tipologradouro varchar(10),logradouro varchar(60),numero varchar(10),complemento varchar(20),bairro varchar(40),cidade varchar(40),estado varchar(02),cep varchar(09))"
            comando_cria.ExecuteNonQuery()

            ' The key column here is codigo, not chave like the other nfe_ tables.
            comando_cria.CommandText = "create table nfe_codigoservico (codigo int identity(1,1) primary key,descricao varchar(150))"
            comando_cria.ExecuteNonQuery()

            comando_cria.CommandText = "create table nfe_parametros (chave int identity(1,1) primary key,topo text,rodape text)"
            comando_cria.ExecuteNonQuery()

            ' cod_prestador, cod_tomador and cod_servico are plain int columns that hold keys of
            ' the tables created above; no foreign key is declared here.
            comando_cria.CommandText = "create table nfe_rps (chave int identity(1,1) primary key,nrps int,serie varchar(05),dtemissao smalldatetime,mesref int,anoref int,valor double,cod_prestador int,cod_tomador int,cod_servico int)"
            comando_cria.ExecuteNonQuery()

            ' The table was created a few statements earlier in this transaction with
            ' identity(1,1), so this first row gets codigo 1.
            comando_dados.CommandText = "insert into nfe_codigoservico (descricao) values ('06130 - CORRETAGEM DE SEGUROS')"
            comando_dados.ExecuteNonQuery()

            ' Seeds one row in nfe_parametros with the header and footer texts; being the first
            ' row after the table was created, it gets chave 1.
            comando_dados.CommandText = "insert into nfe_parametros (topo,rodape) values ('RPS - RECIBO PROVISÓRIO DE SERVIÇOS','ESTE RECIBO SERÁ SUBSTITUÍDO POR NOTA FISCAL DE SERVIÇOS')"
            comando_dados.ExecuteNonQuery()



            ' Only the commit makes the version write from the start of the try permanent.
            transacao.Commit()
            cn.Close()
            Return True

        Catch EXCECAO As Exception
            'ERRO NA ALTERACAO DA TABELA
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    Public Function atualiza_versao_419_420(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    ''' <summary>
    ''' Renames the description of the existing option (10, 110); no rows are inserted. If the
    ''' option is missing, the update changes nothing and the step still succeeds.
    ''' </summary>
    Public Function atualiza_versao_420_421(ByVal wc_versaotroca As String) As Boolean
        Dim comando_versao As New System.Data.OleDb.OleDbCommand
        comando_versao.Connection = cn

        'ATUALIZAR VERSAO NO PARAMETROS
        comando_versao.CommandText = "update parametros set versao=@pversao"
        comando_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        comando_versao.Parameters("pversao").Value = wc_versaotroca

        Dim comando_acesso As New System.Data.OleDb.OleDbCommand
        comando_acesso.Connection = cn


        'abrir as conexoes com o banco de dados
        Try

            Rotinas.abrir_cn()

        Catch EXCECAO As Exception
            'ERRO NA ABERTURA DA CONEXAO
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        'ABRIR TRANSACAO
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction

        'ATRIBUIR A TRANSACAO
        comando_versao.Transaction = transacao
        comando_acesso.Transaction = transacao

        Try
            'ATUALIZAR VERSAO NO PARAMETROS
            comando_versao.ExecuteNonQuery()

            comando_acesso.CommandText = "update acesso_opcoes set descricao='PREFERÊNCIAS' where chaveguia=10 and chaveopcao=110"
            comando_acesso.ExecuteNonQuery()

            transacao.Commit()
            cn.Close()
            Return True
        Catch excecao As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    Public Function atualiza_versao_421_422(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    Public Function atualiza_versao_422_423(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    Public Function atualiza_versao_423_424(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    Public Function atualiza_versao_424_425(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    ''' <summary>
    ''' Adds an origem column to com_extra and sets it to 0 on all existing rows, and registers one
    ''' help page. Unlike other steps, the command texts are set before the connection is opened.
    ''' </summary>
    Public Function atualiza_versao_425_426(ByVal wc_versaotroca As String) As Boolean
        Dim comando_versao As New System.Data.OleDb.OleDbCommand
        comando_versao.Connection = cn
        'atualizar versao no parametros
        comando_versao.CommandText = "update parametros set versao=@pversao"
        comando_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        comando_versao.Parameters("pversao").Value = wc_versaotroca

        Dim comando_help As New System.Data.OleDb.OleDbCommand
        comando_help.Connection = cn

        Dim comando_altera As New System.Data.OleDb.OleDbCommand
        comando_altera.Connection = cn
        comando_altera.CommandText = "alter table com_extra add origem int default 0"

        Dim comando_atualiza As New System.Data.OleDb.OleDbCommand
        comando_atualiza.Connection = cn
        ' The update has no WHERE clause, so every existing com_extra row gets origem=0.
        comando_atualiza.CommandText = "update com_extra set origem=0"

        'abrir as conexoes com o banco de dados
        Try

            Rotinas.abrir_cn()

        Catch EXCECAO As Exception
            'ERRO NA ABERTURA DA CONEXAO
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
        'abrir transacao
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction
        'atribuir a transacao
        comando_versao.Transaction = transacao
        comando_help.Transaction = transacao
        comando_altera.Transaction = transacao
        comando_atualiza.Transaction = transacao

        Try
            'atualizar versao no parametros
            comando_versao.ExecuteNonQuery()
            comando_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFinanceiroProposta_Adicional','0306','Desconto Comissão Adic.Fracionamento')"
            comando_help.ExecuteNonQuery()
            ' The ALTER runs before the UPDATE because the update refers to the origem column that
            ' the ALTER creates.
            comando_altera.ExecuteNonQuery()
            comando_atualiza.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            Return True
        Catch excecao As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Version-only step; the result is troca_versao's result.
    ''' </summary>
    Public Function atualiza_versao_426_427(ByVal wc_versaotroca As String) As Boolean
        Return troca_versao(wc_versaotroca)
    End Function

    ''' <summary>
    ''' Adds three options, 105 to 107, under chaveguia 1000 and renames the existing option 100 in
    ''' that group, then stamps the version last.
    ''' </summary>
    Public Function atualiza_versao_427_428(ByVal wc_versaotroca As String) As Boolean
        Dim comando_versao As New System.Data.OleDb.OleDbCommand
        comando_versao.Connection = cn

        'ATUALIZAR VERSAO NO PARAMETROS
        comando_versao.CommandText = "update parametros set versao=@pversao"
        comando_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        comando_versao.Parameters("pversao").Value = wc_versaotroca

        Dim comando_acesso As New System.Data.OleDb.OleDbCommand
        comando_acesso.Connection = cn

        Try

            Rotinas.abrir_cn()

        Catch EXCECAO As Exception
            'ERRO NA ABERTURA DA CONEXAO
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        'ABRIR TRANSACAO
        Dim transacao As System.Data.OleDb.OleDbTransaction = cn.BeginTransaction

        'ATRIBUIR A TRANSACAO
        comando_versao.Transaction = transacao
        comando_acesso.Transaction = transacao

        Try

            ' The three inserts use consecutive chaveopcao values right after the existing 100,
            ' all under the same subguia.
            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,105,'PROPOSTAS DE SEGUROS','INCLUIR FATURA DE SEGUROS PESSOAIS')"
            comando_acesso.ExecuteNonQuery()

            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,106,'PROPOSTAS DE SEGUROS','ALTERAR FATURA DE SEGUROS PESSOAIS')"
            comando_acesso.ExecuteNonQuery()

            comando_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,107,'PROPOSTAS DE SEGUROS','EXCLUIR FATURA DE SEGUROS PESSOAIS')"
            comando_acesso.ExecuteNonQuery()

            ' Only the description of (1000, 100) changes; if that row does not exist, nothing is
            ' updated and the step still commits.
            comando_acesso.CommandText = "update acesso_opcoes set descricao='CONSULTAR FATURA DE SEGUROS PESSOAIS' where chaveguia=1000 and chaveopcao=100"
            comando_acesso.ExecuteNonQuery()

            'ATUALIZAR VERSAO NO PARAMETROS
            comando_versao.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            Return True

        Catch EXCECAO As Exception
            'ERRO NA ALTERACAO DA TABELA
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

End Class
