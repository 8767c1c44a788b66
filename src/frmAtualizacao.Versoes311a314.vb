' Upgrades the database schema and seed data one release step at a time, with one function per
' step that is called with the version string to record. The two longer steps follow the same
' path: open the shared connection cn through abrir_cn, start a transaction on it, enlist every
' command, and write the new version into parametros first. They then run table changes and seed
' inserts in a fixed order, commit and close. An exception from any statement rolls the
' transaction back, closes cn and returns False, while True means the whole step committed. The
' steps must run in version order, because the 312 to 313 step alters the impostos table that the
' 311 to 312 step creates, and the last step returns whatever troca_versao returns.
Imports System.Data.OleDb
Partial Public Class frmAtualizacao
    Inherits Form

    '------------------------
    Public Function atualiza_versao_311_312(ByVal wc_versaotroca As String) As Boolean

        ' Updates the version column on every row of parametros, since there is no where clause,
        ' so the caller's wc_versaotroca decides the stored version.
        Dim cmd_versao As New OleDbCommand
        cmd_versao.Connection = cn
        cmd_versao.CommandText = "update parametros set versao=@pversao"
        ' OleDb binds parameters by position, not by name: @pversao matches because it is the
        ' first and only placeholder, and the name given to Add serves only to look the parameter
        ' up again on the next line.
        cmd_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_versao.Parameters("pversao").Value = wc_versaotroca

        ' cmd_acesso and the other commands below get their CommandText later inside the Try; here
        ' they only need the connection so the transaction can be attached to them.
        Dim cmd_acesso As New OleDbCommand
        cmd_acesso.Connection = cn


        Dim cmd_help As New OleDbCommand
        cmd_help.Connection = cn
        Dim cmd_altertabela As New OleDbCommand
        cmd_altertabela.Connection = cn
        Dim cmd_atualizacampo As New OleDbCommand
        cmd_atualizacampo.Connection = cn
        Dim cmd_criatabela As New OleDbCommand
        cmd_criatabela.Connection = cn
        ' wt_transacao is assigned only after abrir_cn succeeds, and the Catch that calls Rollback
        ' sits in a Try that starts after BeginTransaction, so it is always set when that handler
        ' runs.
        Dim wt_transacao As OleDbTransaction

        ' If abrir_cn throws, no transaction exists yet, so the handler only closes cn if it was
        ' left open and reports failure with False.
        Try
            Call abrir_cn()
        Catch Except As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try


        ' Each command must carry this transaction before it executes, because OleDb refuses to
        ' run a command on a connection with a pending transaction unless the command's
        ' Transaction is set to it, so any command added to this method needs the same assignment.
        wt_transacao = cn.BeginTransaction
        cmd_versao.Transaction = wt_transacao
        cmd_acesso.Transaction = wt_transacao
        cmd_help.Transaction = wt_transacao
        cmd_altertabela.Transaction = wt_transacao
        cmd_atualizacampo.Transaction = wt_transacao
        cmd_criatabela.Transaction = wt_transacao

        ' The version is written first but inside the transaction, so a failure in any later
        ' statement rolls the version write back with the rest and the database keeps its previous
        ' version value.
        Try
            'antes
            cmd_versao.ExecuteNonQuery()

            'opção de acesso - impostos
            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (20,215,'PRODUÇÃO PARCELAS CLIENTE'," & _
                "'IMPOSTOS (LANÇAMENTO/CONSULTA/RELATÓRIO)')"
            ' Adds one access option row built entirely from literal keys and texts, with no
            ' lookup beforehand.
            cmd_acesso.ExecuteNonQuery()

            'estrutura normal
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirBenef','0163','Manutenção de Beneficiários')"
            ' Each help row links a form name to a help page code, and cmd_help is reused by
            ' swapping CommandText because these inserts carry no parameters.
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImpostos','0164','Impostos')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImpostosManutencao','0165','Manutenção de Impostos')"
            cmd_help.ExecuteNonQuery()



            ' From here on each new column is added and then filled for existing rows, which would
            ' otherwise hold null in it. Here each row's ordem starts equal to its chavecampo, so
            ' a field with chavecampo 7 gets ordem 7 and the current order is kept.
            cmd_altertabela.CommandText = "alter table apoiocampossegurocapa add ordem int"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update apoiocampossegurocapa set ordem=chavecampo"
            cmd_atualizacampo.ExecuteNonQuery()

            ' Same ordem column and the same chavecampo backfill, applied to
            ' apoiocamposseguroitem.
            cmd_altertabela.CommandText = "alter table apoiocamposseguroitem add ordem int"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update apoiocamposseguroitem set ordem=chavecampo"
            cmd_atualizacampo.ExecuteNonQuery()

            ' Every existing pen_historico row gets cadastradopor 0.
            cmd_altertabela.CommandText = "alter table pen_historico add cadastradopor int"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update pen_historico set cadastradopor=0"
            cmd_atualizacampo.ExecuteNonQuery()

            ' Both flow tables receive the same ca_primeira column and are both backfilled with
            ' 'N', so existing rows in the two tables start with the same value.
            cmd_altertabela.CommandText = "alter table seguradorasfluxo add ca_primeira char(01)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seguradorasfluxo set ca_primeira='N'"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table seguradorasramosfluxo add ca_primeira char(01)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seguradorasramosfluxo set ca_primeira='N'"
            cmd_atualizacampo.ExecuteNonQuery()


            ' Every existing com_extrato row is marked with status 'A'.
            cmd_altertabela.CommandText = "alter table com_extrato add status char(01)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update com_extrato set status='A'"
            cmd_atualizacampo.ExecuteNonQuery()

            'crição de tabelas e campos
            cmd_criatabela.CommandText = "create table seg_beneficiarios (chaveitem int,beneficiario varchar(60),nascimento smalldatetime,relacao int,percentual single,ordem int identity(1,1))"
            cmd_criatabela.ExecuteNonQuery()
            ' impostos is created here with an identity primary key; the 312 to 313 step later
            ' adds debito and credito to this same table, so that step fails unless this one has
            ' run.
            cmd_criatabela.CommandText = "create table impostos (chave int identity(1,1) primary key,data smalldatetime,codseg int,bruto single,ir single,iss single,inss single)"
            cmd_criatabela.ExecuteNonQuery()



            ' Commit comes before Close because closing a connection with a pending transaction
            ' rolls that transaction back.
            wt_transacao.Commit()
            cn.Close()
            Return True
        Catch Except As Exception
            ' Rollback undoes the statements run so far in this transaction, including the version
            ' write; cn is then closed if still open and False tells the caller the step did not
            ' complete.
            wt_transacao.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try


    End Function

    '-----------------------
    Public Function atualiza_versao_312_313(ByVal wc_versaotroca As String) As Boolean

        Dim cmd_versao As New OleDbCommand
        cmd_versao.Connection = cn
        cmd_versao.CommandText = "update parametros set versao=@pversao"
        cmd_versao.Parameters.Add("pversao", OleDbType.VarChar)
        cmd_versao.Parameters("pversao").Value = wc_versaotroca

        ' There is one command per kind of statement, and each is reused for many statements by
        ' swapping CommandText. The parameterised ones (cmd_extensao, cmd_tipocarta, cmd_cartas)
        ' have their parameter lists built once inside the Try, after which only the values
        ' change.
        Dim cmd_altercoluna As New OleDbCommand
        cmd_altercoluna.Connection = cn
        Dim cmd_acesso As New OleDbCommand
        cmd_acesso.Connection = cn
        Dim cmd_altertabela As New OleDbCommand
        cmd_altertabela.Connection = cn
        Dim cmd_atualizacampo As New OleDbCommand
        cmd_atualizacampo.Connection = cn
        Dim cmd_criatabela As New OleDbCommand
        cmd_criatabela.Connection = cn
        Dim cmd_extensao As New OleDbCommand
        cmd_extensao.Connection = cn
        Dim cmd_excluitipocarta As New OleDbCommand
        cmd_excluitipocarta.Connection = cn
        Dim cmd_tipocarta As New OleDbCommand
        cmd_tipocarta.Connection = cn
        Dim cmd_help As New OleDbCommand
        cmd_help.Connection = cn
        Dim cmd_atualizacartas As New OleDbCommand
        cmd_atualizacartas.Connection = cn
        Dim cmd_cartas As New OleDbCommand
        cmd_cartas.Connection = cn

        Dim wt_transacao As OleDbTransaction

        ' Accumulates the body of each seeded letter before it is passed as a parameter value, and
        ' is reset to empty before each letter is built.
        Dim wc_textocarta As String = ""

        Try
            Call abrir_cn()
        Catch Except As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try


        ' All twelve commands are enlisted before the first statement runs; leaving one out would
        ' make its ExecuteNonQuery throw and roll back the whole step.
        wt_transacao = cn.BeginTransaction
        cmd_versao.Transaction = wt_transacao
        cmd_altercoluna.Transaction = wt_transacao
        cmd_acesso.Transaction = wt_transacao
        cmd_altertabela.Transaction = wt_transacao
        cmd_atualizacampo.Transaction = wt_transacao
        cmd_criatabela.Transaction = wt_transacao
        cmd_extensao.Transaction = wt_transacao
        cmd_excluitipocarta.Transaction = wt_transacao
        cmd_tipocarta.Transaction = wt_transacao
        cmd_help.Transaction = wt_transacao
        cmd_atualizacartas.Transaction = wt_transacao
        cmd_cartas.Transaction = wt_transacao


        Try
            'antes
            cmd_versao.ExecuteNonQuery()
            ' Changes the type of an existing column in place to double, with no add-and-backfill
            ' pair as used for the new columns below.
            cmd_altercoluna.CommandText = "alter table seg_itenscobertura alter column valorsegurado double"
            cmd_altercoluna.ExecuteNonQuery()

            ' Eight access option rows follow. Several pass an empty string for subguia instead of
            ' a group name, so that column receives '' and not null.
            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (10,92,''," & _
                "'CADASTRO DE OFICINAS')"
            cmd_acesso.ExecuteNonQuery()

            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (1000,95,'PROPOSTAS DE SEGUROS'," & _
                "'IMPRIMIR RECIBO DE APÓLICE')"
            cmd_acesso.ExecuteNonQuery()

            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,108,''," & _
                "'ETIQUETA REMETENTE')"
            cmd_acesso.ExecuteNonQuery()

            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (40,102,'CADASTROS GERAIS'," & _
                "'GRUPOS DE ACESSÓRIOS')"
            cmd_acesso.ExecuteNonQuery()

            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,34,''," & _
                "'EMAIL - VENCIMENTO CNH')"
            cmd_acesso.ExecuteNonQuery()

            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,36,''," & _
                "'EMAIL - VENCIMENTO PARCELA CLIENTE')"
            cmd_acesso.ExecuteNonQuery()

            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,84,''," & _
                "'IMPRESSO - VENCIMENTO CNH')"
            cmd_acesso.ExecuteNonQuery()


            cmd_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) " & _
                "values (30,86,''," & _
                "'IMPRESSO - VENCIMENTO PARCELA CLIENTE')"
            cmd_acesso.ExecuteNonQuery()

            'campos clientes
            cmd_altertabela.CommandText = "alter table clientes add numerocnh varchar(20)"
            ' Text columns added to clientes are backfilled with '' so existing clients hold an
            ' empty string rather than null.
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update clientes set numerocnh=''"
            cmd_atualizacampo.ExecuteNonQuery()

            ' Date columns such as validadecnh and primeiracnh get no update, so existing clients
            ' keep null in them and any code reading these columns has to handle null.
            cmd_altertabela.CommandText = "alter table clientes add validadecnh smalldatetime"
            cmd_altertabela.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table clientes add categoriacnh varchar(05)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update clientes set categoriacnh=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table clientes add primeiracnh smalldatetime"
            cmd_altertabela.ExecuteNonQuery()

            '----------------------------
            'campos - tabela sinistro_processo
            '----------------------------
            'campos gerais
            'dtaviso, horasinistro,numerobo,localbo, 
            cmd_altertabela.CommandText = "alter table sinistro_processo add dtaviso smalldatetime"
            ' dtaviso is copied from each claim's own dtsinistro rather than set to a fixed value,
            ' so a row whose dtsinistro holds a given day ends up with that same day in dtaviso.
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set dtaviso=dtsinistro"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add horasinistro varchar(05)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set horasinistro=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add numerobo varchar(20)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set numerobo=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add localbo varchar(30)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set localbo=''"
            cmd_atualizacampo.ExecuteNonQuery()

            'culpado,guincho,localsinistro,descrsinistro, 
            cmd_altertabela.CommandText = "alter table sinistro_processo add optculpado char(01)"
            ' The one-character option columns get fixed starting values on every existing row:
            ' optculpado 'I' and optguincho 'N'.
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set optculpado='I'"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add optguincho char(01)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set optguincho='N'"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add localsinistro varchar(200)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set localsinistro=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add descrsinistro text"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set descrsinistro=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add danossinistro text"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set danossinistro=''"
            cmd_atualizacampo.ExecuteNonQuery()

            'campos do condutor do veiluclo
            'co_codrelacao,co_nome,co_cnh,co_ecivil,co_sexo,co_fones,codoficina,contatooficina
            'co_codrelacao, co_nome, codoficina, contatooficina, co_ecivil 
            cmd_altertabela.CommandText = "alter table sinistro_processo add co_codrelacao int"
            ' For the co_ fields and the two oficina fields, numeric codes start at 0, text fields
            ' at '' and co_sexo at 'M', while the date fields co_validade and co_nascimento stay
            ' null.
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set co_codrelacao=0"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add co_nome varchar(60)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set co_nome=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add co_cnh varchar(20)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set co_cnh=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add co_validade smalldatetime"
            cmd_altertabela.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add co_categoria varchar(05)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set co_categoria=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add co_nascimento smalldatetime"
            cmd_altertabela.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add co_ecivil int"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set co_ecivil=0"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add co_sexo char(01)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set co_sexo='M'"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add co_fones varchar(100)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set co_fones=''"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add codoficina int"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set codoficina=0"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table sinistro_processo add contatooficina varchar(40)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update sinistro_processo set contatooficina=''"
            cmd_atualizacampo.ExecuteNonQuery()


            ' campos de impostos
            'debito,credito
            cmd_altertabela.CommandText = "alter table impostos add debito single"
            ' debito and credito are added to the impostos table created by the previous step and
            ' start at 0 on existing rows.
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update impostos set debito=0"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table impostos add credito single"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update impostos set credito=0"
            cmd_atualizacampo.ExecuteNonQuery()

            'campos na tabela seg_itensauto - renavam,ci
            cmd_altertabela.CommandText = "alter table seg_itensauto add renavam varchar(20)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seg_itensauto set renavam=''"
            cmd_atualizacampo.ExecuteNonQuery()

            ' The ci column is added with the same type and empty-string backfill to three item
            ' tables: seg_itensauto, seg_itensre and seg_itenspessoas.
            cmd_altertabela.CommandText = "alter table seg_itensauto add ci varchar(20)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seg_itensauto set ci=''"
            cmd_atualizacampo.ExecuteNonQuery()

            'campo ci na tabela itensre
            cmd_altertabela.CommandText = "alter table seg_itensre add ci varchar(20)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seg_itensre set ci=''"
            cmd_atualizacampo.ExecuteNonQuery()

            'campo ci na tabela itenspessoas
            cmd_altertabela.CommandText = "alter table seg_itenspessoas add ci varchar(20)"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seg_itenspessoas set ci=''"
            cmd_atualizacampo.ExecuteNonQuery()

            'campos de ocorrencia em itenscobertura
            cmd_altertabela.CommandText = "alter table seg_itenscobertura add sinistro tinyint"
            ' sinistro is a tinyint that starts at 0 on every existing coverage row.
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seg_itenscobertura set sinistro=0"
            cmd_atualizacampo.ExecuteNonQuery()

            ' The default 0 covers rows inserted later, and the update that follows sets existing
            ' rows to 0 explicitly, so the result does not depend on whether the engine writes the
            ' default into rows that already exist.
            cmd_altertabela.CommandText = "alter table seg_itenscobertura add franquia single default 0"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seg_itenscobertura set franquia=0"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table seg_itenscobertura add prejuizo double default 0"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seg_itenscobertura set prejuizo=0"
            cmd_atualizacampo.ExecuteNonQuery()

            cmd_altertabela.CommandText = "alter table seg_itenscobertura add contribuicao single default 0"
            cmd_altertabela.ExecuteNonQuery()
            cmd_atualizacampo.CommandText = "update seg_itenscobertura set contribuicao=0"
            cmd_atualizacampo.ExecuteNonQuery()

            'campo tipocarta na tabela apoiotipocarta
            cmd_altertabela.CommandText = "alter table apoiotipocarta add tipocarta tinyint"
            ' tipocarta must exist before the reseeding further down inserts into it. It gets no
            ' update because every existing row of apoiotipocarta is deleted before the new rows
            ' go in.
            cmd_altertabela.ExecuteNonQuery()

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
            cmd_criatabela.CommandText = "create table oficinas (chaveoficina int identity(1,1) primary key," & _
                "nomeoficina varchar(60),cep varchar(09),tipologradouro varchar(10),logradouro varchar(60)," & _
                "numero varchar(10),complemento varchar(20),bairro varchar(40),cidade varchar(40),estado char(02)," & _
                "fones varchar(100),email varchar(100),contato varchar(30),obs text)"
            ' Creates oficinas with an identity primary key, so its rows are numbered by the
            ' engine rather than by the application.
            cmd_criatabela.ExecuteNonQuery()

            cmd_criatabela.CommandText = "create table sinistro_terceiros (chaveterceiro int identity(1,1) primary key," & _
                "chavesinistro int," & _
                "nome varchar(50),veiculo varchar(50),fones varchar(50)," & _
                "codcor int,placa varchar(08),codseg int)"
            ' chavesinistro is a plain int with no constraint declared, so nothing in the schema
            ' ties its values to another table.
            cmd_criatabela.ExecuteNonQuery()

            ' Parameters are added once, in placeholder order because OleDb binds by position, and
            ' then reused. The two rows differ only in key 18 versus 19 and extension HTM versus
            ' HTML, and the key is supplied here rather than generated.
            cmd_extensao.CommandText = "insert into digital_extensao " & _
                              "(chaveextensao,extensao,programa,programapadrao,tipodoc) " & _
                              "values (@pchaveextensao,@pextensao,@pprograma,@pprogramapadrao,@ptipodoc)"
            cmd_extensao.Parameters.Add("pchaveextensao", OleDbType.Integer)
            cmd_extensao.Parameters.Add("pextensao", OleDbType.VarChar)
            cmd_extensao.Parameters.Add("pprograma", OleDbType.VarChar)
            cmd_extensao.Parameters.Add("pprogramapadrao", OleDbType.VarChar)
            cmd_extensao.Parameters.Add("ptipodoc", OleDbType.Integer)
            cmd_extensao.Parameters("pchaveextensao").Value = 18
            cmd_extensao.Parameters("pextensao").Value = "HTM"
            cmd_extensao.Parameters("pprograma").Value = "PÁGINA INTERNET"
            cmd_extensao.Parameters("pprogramapadrao").Value = "INTERNET EXPLORER"
            cmd_extensao.Parameters("ptipodoc").Value = 1
            cmd_extensao.ExecuteNonQuery()
            cmd_extensao.Parameters("pchaveextensao").Value = 19
            cmd_extensao.Parameters("pextensao").Value = "HTML"
            cmd_extensao.Parameters("pprograma").Value = "PÁGINA INTERNET"
            cmd_extensao.Parameters("pprogramapadrao").Value = "INTERNET EXPLORER"
            cmd_extensao.Parameters("ptipodoc").Value = 1
            cmd_extensao.ExecuteNonQuery()

            ' Clearing apoiotipocarta first lets the seven inserts below define the complete list,
            ' with tipocarta 0 to 6 matching the numbering in the comment above.
            cmd_excluitipocarta.CommandText = "delete from apoiotipocarta"
            cmd_excluitipocarta.ExecuteNonQuery()

            ' descrtipocarta is bound as VarChar and tipocarta as Integer, in placeholder order;
            ' each insert sets both values before it runs.
            cmd_tipocarta.CommandText = "insert into apoiotipocarta (descrtipocarta,tipocarta) " & _
                "values (@pdescrtipocarta,@ptipocarta)"
            cmd_tipocarta.Parameters.Add("pdescrtipocarta", OleDbType.VarChar)
            cmd_tipocarta.Parameters.Add("ptipocarta", OleDbType.Integer)

            cmd_tipocarta.Parameters("pdescrtipocarta").Value = "Avisos Diversos"
            cmd_tipocarta.Parameters("ptipocarta").Value = 0
            cmd_tipocarta.ExecuteNonQuery()

            cmd_tipocarta.Parameters("pdescrtipocarta").Value = "Renovação"
            cmd_tipocarta.Parameters("ptipocarta").Value = 1
            cmd_tipocarta.ExecuteNonQuery()

            cmd_tipocarta.Parameters("pdescrtipocarta").Value = "Aniversário"
            cmd_tipocarta.Parameters("ptipocarta").Value = 2
            cmd_tipocarta.ExecuteNonQuery()

            cmd_tipocarta.Parameters("pdescrtipocarta").Value = "Licenciamento"
            cmd_tipocarta.Parameters("ptipocarta").Value = 3
            cmd_tipocarta.ExecuteNonQuery()

            cmd_tipocarta.Parameters("pdescrtipocarta").Value = "Vencimento CNH"
            cmd_tipocarta.Parameters("ptipocarta").Value = 4
            cmd_tipocarta.ExecuteNonQuery()

            cmd_tipocarta.Parameters("pdescrtipocarta").Value = "Rastreador"
            cmd_tipocarta.Parameters("ptipocarta").Value = 5
            cmd_tipocarta.ExecuteNonQuery()

            cmd_tipocarta.Parameters("pdescrtipocarta").Value = "Vencimento Parcela"
            cmd_tipocarta.Parameters("ptipocarta").Value = 6
            cmd_tipocarta.ExecuteNonQuery()

            'novas ajudas
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPossiveisCondutores','0166','Sinistro - Possíveis Condutores')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmOficina','0167','Oficinas')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmOficinaManutencao','0167','Oficinas - Manutenção')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTerceiros','0168','Terceiros')"
            cmd_help.ExecuteNonQuery()

            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirResposta','0067','Perfil')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmReciboApolice','0169','Impressão Recibo de Apólice')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEtiquetaRemetente','0170','Etiquetas de remetente')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadrao_cnh','0171','Email - Vencimento CNH')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadraoI_cnh','0172','Impressão - Vencimento CNH')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadrao_parcela','0173','Email - Vencimento de Parcela')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadraoI_parcela','0174','Impressão - Vencimento de Parcela')"
            cmd_help.ExecuteNonQuery()


            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupoAcessorios','0175','Grupos de Acessórios')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupoAcessoriosManutencao','0175','Grupos Acessórios - Manutenção')"
            cmd_help.ExecuteNonQuery()

            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCopiarEmail','0176','Lista de email')"
            cmd_help.ExecuteNonQuery()

            ' This runs before the new letters are inserted. Letters with tipocarta above 5 fall
            ' back to 0, so a letter at 7 becomes 0 while letters at 0 to 5 keep their value;
            ' running it after the inserts would also reset the new type 6 letter to 0.
            cmd_atualizacartas.CommandText = "update cartas set tipocarta=0 where tipocarta>5"
            cmd_atualizacartas.ExecuteNonQuery()

            ' Five parameters are added in placeholder order. Each of the two letters sets all
            ' five values before executing, so no value carries over from the first insert into
            ' the second.
            cmd_cartas.CommandText = "insert into cartas (tipocarta,titulo,descricao,alinhamento,letra) " & _
                "values (@ptipocarta,@ptitulo,@pdescricao,@palinhamento,@pletra)"
            cmd_cartas.Parameters.Add("ptipocarta", OleDbType.Integer)
            cmd_cartas.Parameters.Add("ptitulo", OleDbType.VarChar)
            cmd_cartas.Parameters.Add("pdescricao", OleDbType.VarChar)
            cmd_cartas.Parameters.Add("palinhamento", OleDbType.VarChar)
            cmd_cartas.Parameters.Add("pletra", OleDbType.Integer)

            ' wc_textocarta holds the letter body. Paragraphs are separated by
            ' a blank line (two vbCrLf), and the last paragraph has no trailing break.
            wc_textocarta = ""
            wc_textocarta = wc_textocarta & "Prezado Cliente," & vbCrLf & vbCrLf
            wc_textocarta = wc_textocarta & "O vencimento do exame médico de sua Carteria Nacional de Habilitação (CNH) está próximo, estamos avisando com antecedência para que não corra o risco de esquecer." & vbCrLf & vbCrLf
            wc_textocarta = wc_textocarta & "A partir de 28 de junho de 2005, os motoristas que possuem Carteira Nacional de Habilitação (CNH) anterior a 19 de novembro de 1999, que precisarem renovar suas carteiras terão que fazer os cursos de Primeiros Socorros e Direção Defensiva. " & vbCrLf & vbCrLf
            wc_textocarta = wc_textocarta & "Essa medida faz parte da resolução 168/04, aprovada pelo Contran (Conselho Nacional de Trânsito), em dezembro de 2004, prevista no Código de Trânsito Brasileiro e alterada pela Portaria 54, publicada em 17 de setembro de 2007. " & vbCrLf & vbCrLf
            wc_textocarta = wc_textocarta & "Lembramos que a realização do exame médico é o primeiro procedimento a ser obedecido." & vbCrLf & vbCrLf
            wc_textocarta = wc_textocarta & "Evite problemas, renove sua CNH."
            ' The first letter body has six paragraphs and therefore five blank-line separators.
            ' It is stored with tipocarta 4, matching the 'Vencimento CNH' row seeded above, with
            ' palinhamento 'J' and pletra 9.
            cmd_cartas.Parameters("ptipocarta").Value = 4
            cmd_cartas.Parameters("ptitulo").Value = "AVISO DE VENCIMENTO CNH"
            cmd_cartas.Parameters("pdescricao").Value = wc_textocarta
            cmd_cartas.Parameters("palinhamento").Value = "J"
            cmd_cartas.Parameters("pletra").Value = 9
            cmd_cartas.ExecuteNonQuery()

            ' The second letter is built the same way from three paragraphs with two separators,
            ' and is stored as tipocarta 6, matching 'Vencimento Parcela'.
            wc_textocarta = ""
            wc_textocarta = wc_textocarta & "Prezado Cliente," & vbCrLf & vbCrLf
            wc_textocarta = wc_textocarta & "O vencimento da parcela de seu seguro está próximo, estamos avisando com antecedência para que não corra o risco de esquecer." & vbCrLf & vbCrLf
            wc_textocarta = wc_textocarta & "Caso tenha alguma dúvida entre em contato."
            cmd_cartas.Parameters("ptipocarta").Value = 6
            cmd_cartas.Parameters("ptitulo").Value = "AVISO DE VENCIMENTO DE PARCELA"
            cmd_cartas.Parameters("pdescricao").Value = wc_textocarta
            cmd_cartas.Parameters("palinhamento").Value = "J"
            cmd_cartas.Parameters("pletra").Value = 9
            cmd_cartas.ExecuteNonQuery()

            ' Everything from the column type change to the two letters is committed at once, and
            ' cn is closed only after the commit.
            wt_transacao.Commit()
            cn.Close()
            Return True
        Catch Except As Exception
            ' Same failure path as the previous step: undo everything in the transaction, close cn
            ' if it is still open, and report False.
            wt_transacao.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try


    End Function

    '-----------------------
    Public Function atualiza_versao_313_314(ByVal wc_versaotroca As String) As Boolean

        ' No schema statements run here; this step returns whatever troca_versao returns for the
        ' given version string, so success or failure is decided entirely there.
        Return troca_versao(wc_versaotroca)

    End Function

End Class
