' Moves the database forward one version per call, from 328 up to 335, with one function for each
' step. Every function follows the same pattern. It builds OleDbCommand objects on the shared
' connection cn and opens it with abrir_cn. It then starts one transaction, writes the new version
' string into parametros, and runs that step's table changes and reference-data inserts. On
' success it commits and closes cn; on any exception it rolls back, closes cn and returns False.
' Because of this, a failed step leaves the stored version as it was before the call. No function
' checks the current version, so the caller must run the steps in order.
Imports System.Data.OleDb

Partial Public Class frmAtualizacao
    Inherits Form

    ''' <summary>
    ''' Step 328 to 329 only records the new version string and makes no schema or data change. It
    ''' returns True after the commit, and False if the connection cannot be opened or the update
    ''' fails.
    ''' </summary>
    Public Function atualiza_versao_328_329(ByVal wc_versaotroca As String) As Boolean

        Dim comando_ver As New OleDbCommand

        comando_ver.Connection = cn
        ' OleDb binds parameters by position, not by name. The one parameter added here fills the
        ' one placeholder, whatever its name in the SQL.
        comando_ver.CommandText = "update parametros set versao=@pversao"
        comando_ver.Parameters.Add("pversao", OleDbType.VarChar)
        comando_ver.Parameters("pversao").Value = wc_versaotroca

        ' Opening the connection is kept apart from the transaction block so that a connection
        ' failure returns False before tr exists, when there is nothing to roll back.
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

        ' The command must be given the transaction explicitly. OleDb refuses to run a command on
        ' a connection that has a pending transaction unless the command's Transaction is set to
        ' it.
        Dim tr As OleDbTransaction = cn.BeginTransaction()
        comando_ver.Transaction = tr

        Try
            comando_ver.ExecuteNonQuery()
            ' The commit must come before Close. Closing a connection with an open transaction
            ' discards the version write.
            tr.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            ' The rollback also undoes the version update, so parametros keeps the old version and
            ' the step is reported as not applied.
            tr.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 329 to 330 does several things. It adds a grid letter-size column to usuarios and an
    ''' aviso column to sinistro_terceiros. It registers letter type 7 with its default letter text
    ''' and adds a COMERCIAL vehicle use. It also creates the seguradoras_agenda table and adds one
    ''' access option and two help entries, all in a single transaction.
    ''' </summary>
    Public Function atualiza_versao_329_330(ByVal wc_versaotroca As String) As Boolean

        Dim comando_ver As New OleDbCommand
        Dim comando_ins As OleDbCommand
        Dim comando_ins_acesso As OleDbCommand
        Dim comando_alt As OleDbCommand
        Dim comando_altaux As OleDbCommand
        Dim comando_ins_help As OleDbCommand
        Dim comando_cria_tab As OleDbCommand
        Dim corpo_carta As String = ""

        ' The letter body is built with CRLF pairs between paragraphs and later bound as a
        ' parameter. Its accents, line breaks and commas therefore reach the cartas row unchanged,
        ' with no quoting in the SQL text.
        corpo_carta = corpo_carta & "Prezado Cliente," + vbCrLf + vbCrLf
        corpo_carta = corpo_carta & "o motivo de nosso contato é avisar sobre a emissão de sua apólice de seguros conforme dados acima." + vbCrLf + vbCrLf
        corpo_carta = corpo_carta & "Ao receber a apólice confira todas as informações e caso haja alguma divergência favor entrar em contato conosco." + vbCrLf + vbCrLf
        corpo_carta = corpo_carta & "Acompanhe o vencimento de suas próximas parcelas, caso houver." + vbCrLf + vbCrLf
        corpo_carta = corpo_carta & "Estamos a sua disposição."

        ' Each statement kind gets its own command object. All of them share cn and are tied to
        ' the same transaction further down, so none may run before tr is assigned.
        comando_ver.Connection = cn
        comando_ver.CommandText = "update parametros set versao=@pversao"
        comando_ver.Parameters.Add("pversao", OleDbType.VarChar)
        comando_ver.Parameters("pversao").Value = wc_versaotroca
        comando_cria_tab = New OleDbCommand
        comando_cria_tab.Connection = cn
        comando_alt = New OleDbCommand
        comando_alt.Connection = cn
        comando_altaux = New OleDbCommand
        comando_altaux.Connection = cn
        comando_ins = New OleDbCommand
        comando_ins.Connection = cn
        comando_ins_acesso = New OleDbCommand()
        comando_ins_acesso.Connection = cn
        comando_ins_help = New OleDbCommand
        comando_ins_help.Connection = cn

        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

        Dim tr As OleDbTransaction = cn.BeginTransaction()

        comando_ver.Transaction = tr
        comando_cria_tab.Transaction = tr
        comando_alt.Transaction = tr
        comando_altaux.Transaction = tr
        comando_ins.Transaction = tr
        comando_ins_acesso.Transaction = tr
        comando_ins_help.Transaction = tr

        Try
            comando_ver.ExecuteNonQuery()
            ' The explicit update on the next line sets 7 on every existing usuarios row, whatever
            ' the engine does with the column default for rows that already exist.
            comando_alt.CommandText = "alter table usuarios add letragrid int default 7"
            comando_alt.ExecuteNonQuery()
            comando_altaux.CommandText = "update usuarios set letragrid=7"
            comando_altaux.ExecuteNonQuery()
            ' Existing sinistro_terceiros rows are set to an empty string right after the column
            ' is added, so code reading aviso finds '' instead of null.
            comando_alt.CommandText = "alter table sinistro_terceiros add aviso varchar(20)"
            comando_alt.ExecuteNonQuery()
            comando_altaux.CommandText = "update sinistro_terceiros set aviso=''"
            comando_altaux.ExecuteNonQuery()
            ' The type code 7 inserted here is the same 7 used as tipocarta in the cartas insert
            ' below, and the two must stay equal for the letter to belong to this type.
            comando_altaux.CommandText = "insert into apoiotipocarta (descrtipocarta,tipocarta) values ('Emissão de Apólice',7)"
            comando_altaux.ExecuteNonQuery()
            comando_altaux.CommandText = "insert into usoveiculo (descruso,ordem) values ('COMERCIAL',21)"
            comando_altaux.ExecuteNonQuery()
            ' Only the letter body is a parameter. The title, alignment 'E' and letter size 9 are
            ' fixed literals in the SQL.
            comando_ins.CommandText = "insert into cartas (tipocarta,titulo,descricao,alinhamento,letra) values (7,'AVISO DE EMISSÃO DE APÓLICE',@pdescricao,'E',9)"
            comando_ins.Parameters.Add("pdescricao", OleDbType.VarChar)
            comando_ins.Parameters("pdescricao").Value = corpo_carta
            comando_ins.ExecuteNonQuery()
            ' chagenda is an identity column starting at 1 with step 1, so inserts into the agenda
            ' table must leave it out.
            comando_cria_tab.CommandText = "create table seguradoras_agenda (chagenda int identity(1,1) primary key,codseg int,nome varchar(50),depto varchar(50),fones varchar(100),email varchar(100),obs varchar(100))"
            comando_cria_tab.ExecuteNonQuery()
            ' The option gets guia 30 and option 44 with an empty subguia, so it sits directly
            ' under guia 30.
            comando_ins_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (30,44,'','EMAIL - EMISSÃO DE APÓLICE')"
            comando_ins_acesso.ExecuteNonQuery()
            ' Each help row links a form name to a numbered help page. The two agenda forms get
            ' consecutive pages, 0236 and 0237.
            comando_ins_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSeguradorasAgenda','0236','Agenda Seguradoras')"
            comando_ins_help.ExecuteNonQuery()
            comando_ins_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSeguradorasAgendaManutencao','0237','Agenda Seguradoras Manutenção')"
            comando_ins_help.ExecuteNonQuery()
            ' The commit happens only after all statements have succeeded. An exception in any of
            ' them jumps to the rollback, so none of this step's writes are kept by the
            ' transaction.
            tr.Commit()
            cn.Close()
            Return True
        Catch e As Exception
            tr.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 330 to 331 adds a datalocal date column to padroesimpressao. It also adds two access
    ''' options under guia 50, for local update and local database cleanup, and a help entry for the
    ''' local update form.
    ''' </summary>
    Public Function atualiza_versao_330_331(ByVal wc_versaotroca As String) As Boolean

        Dim comando_ver As New OleDbCommand
        Dim comando_altaux As New OleDbCommand
        Dim comando_ins_help As OleDbCommand
        Dim comando_ins_acesso As OleDbCommand

        comando_ver.Connection = cn
        comando_ver.CommandText = "update parametros set versao=@pversao"
        comando_ver.Parameters.Add("pversao", OleDbType.VarChar)
        comando_ver.Parameters("pversao").Value = wc_versaotroca
        comando_ins_acesso = New OleDbCommand()
        comando_ins_acesso.Connection = cn
        comando_altaux.Connection = cn
        comando_ins_help = New OleDbCommand
        comando_ins_help.Connection = cn

        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

        Dim tr As OleDbTransaction = cn.BeginTransaction()

        comando_ver.Transaction = tr
        comando_altaux.Transaction = tr
        comando_ins_acesso.Transaction = tr
        comando_ins_help.Transaction = tr

        Try
            comando_ver.ExecuteNonQuery()
            ' Unlike the columns added in the previous step, datalocal has no default and no
            ' follow-up update, so existing rows are left without a value.
            comando_altaux.CommandText = "alter table padroesimpressao add datalocal smalldatetime"
            comando_altaux.ExecuteNonQuery()
            ' Options 70 and 80 under guia 50 both use an empty subguia.
            comando_ins_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (50,70,'','ATUALIZAÇÃO LOCAL')"
            comando_ins_acesso.ExecuteNonQuery()
            comando_ins_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (50,80,'','LIMPEZA BASE LOCAL')"
            comando_ins_acesso.ExecuteNonQuery()
            comando_ins_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtualizaLocal','0238','Atualização Local')"
            comando_ins_help.ExecuteNonQuery()
            tr.Commit()
            cn.Close()
            Return True
        Catch e As Exception
            tr.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 331 to 332 creates access guia 1100 for the digital archive and six permission options
    ''' under it. The options are numbered 10 to 60 in steps of 10: view, add, change, delete, send
    ''' by email and scan.
    ''' </summary>
    Public Function atualiza_versao_331_332(ByVal wc_versaotroca As String) As Boolean

        Dim comando_ver As New OleDbCommand
        Dim comando_guias As New OleDbCommand
        Dim comando_opcoes As New OleDbCommand

        comando_ver.Connection = cn
        comando_ver.CommandText = "update parametros set versao=@pversao"
        comando_ver.Parameters.Add("pversao", OleDbType.VarChar)
        comando_ver.Parameters("pversao").Value = wc_versaotroca
        comando_guias.Connection = cn
        comando_opcoes.Connection = cn

        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

        Dim tr As OleDbTransaction = cn.BeginTransaction()

        comando_ver.Transaction = tr
        comando_guias.Transaction = tr
        comando_opcoes.Transaction = tr

        Try
            comando_ver.ExecuteNonQuery()
            ' The guia row goes in first. Every option below carries the same chaveguia 1100 and
            ' repeats the guia description as its subguia.
            comando_guias.CommandText = "insert into acesso_guias (chaveguia,descricao) values (1100,'ARQUIVO DIGITAL')"
            comando_guias.ExecuteNonQuery()
            comando_opcoes.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1100,10,'ARQUIVO DIGITAL','PERMITIR VISUALIZAÇÃO')"
            comando_opcoes.ExecuteNonQuery()
            comando_opcoes.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1100,20,'ARQUIVO DIGITAL','PERMITIR INCLUSÃO')"
            comando_opcoes.ExecuteNonQuery()
            comando_opcoes.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1100,30,'ARQUIVO DIGITAL','PERMITIR ALTERAÇÃO')"
            comando_opcoes.ExecuteNonQuery()
            comando_opcoes.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1100,40,'ARQUIVO DIGITAL','PERMITIR EXCLUSÃO')"
            comando_opcoes.ExecuteNonQuery()
            comando_opcoes.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1100,50,'ARQUIVO DIGITAL','PERMITIR ENVIAR DOCUMENTO POR EMAIL')"
            comando_opcoes.ExecuteNonQuery()
            comando_opcoes.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1100,60,'ARQUIVO DIGITAL','PERMITIR SCANEAR DOCUMENTOS')"
            comando_opcoes.ExecuteNonQuery()
            tr.Commit()
            cn.Close()
            Return True
        Catch e As Exception
            tr.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 332 to 333 moves the sinistro, franquia and prejuizo values out of seg_itenscobertura
    ''' into the new table sinistro_prejuizo. It links each moved row to a claim key taken from
    ''' sinistro_processo, then drops the three old columns. It also adds numeropasta to
    ''' seg_proposta, five access options and two help entries.
    ''' </summary>
    Public Function atualiza_versao_332_333(ByVal wc_versaotroca As String) As Boolean

        Dim ds As New DataSet

        ' The Fill calls below look up ds.Tables("sinistro") and ds.Tables("processo") by name.
        ' These criar_tabela calls must therefore run first, with exactly these names.
        criar_tabela("sinistro", ds)
        criar_tabela("processo", ds)

        Dim comando_ver As New OleDbCommand
        comando_ver.Connection = cn
        comando_ver.CommandText = "update parametros set versao=@pversao"
        comando_ver.Parameters.Add("pversao", OleDbType.VarChar)
        comando_ver.Parameters("pversao").Value = wc_versaotroca
        Dim comando_alterar_num As New OleDbCommand
        comando_alterar_num.Connection = cn
        Dim comando_alterar_exec As New OleDbCommand
        comando_alterar_exec.Connection = cn
        Dim comando_ins_acesso As New OleDbCommand
        comando_ins_acesso.Connection = cn
        Dim comando_ins_help As New OleDbCommand
        comando_ins_help.Connection = cn
        Dim comando_cria_prejuizo As New OleDbCommand
        comando_cria_prejuizo.Connection = cn
        ' This SQL text is only prepared here. It runs inside the transaction, after the
        ' numeropasta column has been added. Every column defaults to 0, which the insert below
        ' relies on for chavesinistro.
        comando_cria_prejuizo.CommandText = "create table sinistro_prejuizo (chavesinistro int default 0,codramo int default 0,chaveitem int default 0,chavecobertura int default 0,sinistro int default 0,franquia single default 0,prejuizo double default 0)"
        Dim comando_drop_campo As New OleDbCommand
        comando_drop_campo.Connection = cn
        Dim comando_ins_prejuizo As New OleDbCommand
        comando_ins_prejuizo.Connection = cn
        ' chavesinistro is left out of the insert, so each copied row starts with the default 0
        ' until the matching loop sets it.
        comando_ins_prejuizo.CommandText = "insert into sinistro_prejuizo (codramo,chaveitem,chavecobertura,sinistro,franquia,prejuizo) values " + _
                                            "(@pcodramo,@pchaveitem,@pchavecobertura,@psinistro,@pfranquia,@pprejuizo)"
        ' The parameters are added in the same order as the placeholders, because OleDb fills them
        ' by position. Reordering either list would put values into the wrong columns.
        comando_ins_prejuizo.Parameters.Add("pcodramo", OleDbType.Integer)
        comando_ins_prejuizo.Parameters.Add("pchaveitem", OleDbType.Integer)
        comando_ins_prejuizo.Parameters.Add("pchavecobertura", OleDbType.Integer)
        comando_ins_prejuizo.Parameters.Add("psinistro", OleDbType.Integer)
        comando_ins_prejuizo.Parameters.Add("pfranquia", OleDbType.Single)
        comando_ins_prejuizo.Parameters.Add("pprejuizo", OleDbType.Double)
        Dim comando_sel_sinistro As New OleDbCommand
        comando_sel_sinistro.Connection = cn
        ' Only coverage rows with at least one nonzero value among the three fields are copied.
        ' Rows where all three are 0 are not moved and lose nothing of value when the columns are
        ' dropped.
        comando_sel_sinistro.CommandText = "select * from seg_itenscobertura where sinistro<>0 or franquia<>0 or prejuizo<>0 order by codramo"
        Dim comando_sel_processo As New OleDbCommand
        comando_sel_processo.Connection = cn
        ' The two joins attach a codramo to each claim process by going from the process through
        ' its proposal to the proposal's folder. Each result row then carries chavesinistro,
        ' chaveitem and codramo.
        comando_sel_processo.CommandText = "select sinistro_processo.chavesinistro,sinistro_processo.chaveitem,seg_pasta.codramo from " + _
                                            "(sinistro_processo inner join seg_proposta on sinistro_processo.chaveproposta=" + _
                                            "seg_proposta.chaveproposta) inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta"
        Dim comando_upd_chavesinistro As New OleDbCommand
        comando_upd_chavesinistro.Connection = cn
        ' The match uses only codramo and chaveitem, not chavecobertura, so every coverage row of
        ' one item receives the same claim key. Example: coverage rows 1 and 2 for ramo 5, item 12
        ' and one process 900 for ramo 5, item 12 both end up with chavesinistro 900.
        comando_upd_chavesinistro.CommandText = "update sinistro_prejuizo set chavesinistro=@pchavesinistro where codramo=@pcodramo and chaveitem=@pchaveitem"
        comando_upd_chavesinistro.Parameters.Add("pchavesinistro", OleDbType.Integer)
        comando_upd_chavesinistro.Parameters.Add("pcodramo", OleDbType.Integer)
        comando_upd_chavesinistro.Parameters.Add("pchaveitem", OleDbType.Integer)
        Dim da As OleDbDataAdapter
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try
        Dim tr As OleDbTransaction = cn.BeginTransaction()
        comando_ver.Transaction = tr
        comando_alterar_num.Transaction = tr
        comando_alterar_exec.Transaction = tr
        comando_cria_prejuizo.Transaction = tr
        comando_drop_campo.Transaction = tr
        comando_ins_prejuizo.Transaction = tr
        ' The select commands also need tr. They run on the same connection while the transaction
        ' is pending, so OleDb requires the transaction to be set on them too.
        comando_sel_sinistro.Transaction = tr
        comando_sel_processo.Transaction = tr
        comando_upd_chavesinistro.Transaction = tr
        comando_ins_acesso.Transaction = tr
        comando_ins_help.Transaction = tr

        Try
            comando_ver.ExecuteNonQuery()
            comando_alterar_num.CommandText = "alter table seg_proposta add numeropasta varchar(10)"
            comando_alterar_num.ExecuteNonQuery()
            comando_alterar_exec.CommandText = "update seg_proposta set numeropasta=''"
            comando_alterar_exec.ExecuteNonQuery()
            ' The new table is created before the selects and inserts. The selects still read the
            ' old columns, which are dropped only at the end.
            comando_cria_prejuizo.ExecuteNonQuery()
            da = New OleDbDataAdapter(comando_sel_sinistro)
            da.Fill(ds.Tables("sinistro"))
            da = New OleDbDataAdapter(comando_sel_processo)
            da.Fill(ds.Tables("processo"))
            Dim li_i As Integer
            Dim li_j As Integer
            Dim row As DataRow
            ' The first pass copies each selected coverage row into sinistro_prejuizo, reusing the
            ' same command and changing only the parameter values.
            For li_i = 0 To ds.Tables("sinistro").Rows.Count - 1
                row = ds.Tables("sinistro").Rows(li_i)
                comando_ins_prejuizo.Parameters("pcodramo").Value = row("codramo")
                comando_ins_prejuizo.Parameters("pchaveitem").Value = row("chaveitem")
                comando_ins_prejuizo.Parameters("pchavecobertura").Value = row("chavecobertura")
                comando_ins_prejuizo.Parameters("psinistro").Value = row("sinistro")
                comando_ins_prejuizo.Parameters("pfranquia").Value = row("franquia")
                comando_ins_prejuizo.Parameters("pprejuizo").Value = row("prejuizo")
                comando_ins_prejuizo.ExecuteNonQuery()
            Next
            Dim row_sinistro As DataRow
            ' The second pass compares every coverage row with every process row, so the work
            ' grows with the product of the two row counts. When several processes share a codramo
            ' and chaveitem, each of them runs the update, and the one met last in the processo
            ' table decides the stored key.
            For li_i = 0 To ds.Tables("sinistro").Rows.Count - 1
                row_sinistro = ds.Tables("sinistro").Rows(li_i)
                For li_j = 0 To ds.Tables("processo").Rows.Count - 1
                    ' And evaluates both comparisons on the late-bound row values. A row matches
                    ' only when both ramo and item are equal.
                    If row_sinistro("codramo") = ds.Tables("processo").Rows(li_j)("codramo") And _
                       row_sinistro("chaveitem") = ds.Tables("processo").Rows(li_j)("chaveitem") Then
                        comando_upd_chavesinistro.Parameters("pchavesinistro").Value = ds.Tables("processo").Rows(li_j)("chavesinistro")
                        comando_upd_chavesinistro.Parameters("pcodramo").Value = row_sinistro("codramo")
                        comando_upd_chavesinistro.Parameters("pchaveitem").Value = row_sinistro("chaveitem")
                        comando_upd_chavesinistro.ExecuteNonQuery()
                    End If
                Next
            Next
            ' The columns are dropped only after both passes are done, because all copied values
            ' come from them. Any failure before this point rolls back the transaction.
            comando_drop_campo.CommandText = "alter table seg_itenscobertura drop column sinistro"
            comando_drop_campo.ExecuteNonQuery()
            comando_drop_campo.CommandText = "alter table seg_itenscobertura drop column franquia"
            comando_drop_campo.ExecuteNonQuery()
            comando_drop_campo.CommandText = "alter table seg_itenscobertura drop column prejuizo"
            comando_drop_campo.ExecuteNonQuery()
            ' These four options sit under guia 20, with keys 230, 232, 234 and 236, all in the
            ' same subguia.
            comando_ins_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,230,'PRODUÇÃO PARCELAS CLIENTE','EVOLUÇÃO DA PRODUÇÃO - PERÍODO')"
            comando_ins_acesso.ExecuteNonQuery()
            comando_ins_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,232,'PRODUÇÃO PARCELAS CLIENTE','EVOLUÇÃO DA PRODUÇÃO - RAMO')"
            comando_ins_acesso.ExecuteNonQuery()
            comando_ins_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,234,'PRODUÇÃO PARCELAS CLIENTE','EVOLUÇÃO DA PRODUÇÃO - SEGURADORA')"
            comando_ins_acesso.ExecuteNonQuery()
            comando_ins_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,236,'PRODUÇÃO PARCELAS CLIENTE','EVOLUÇÃO DA PRODUÇÃO - PRODUTOR')"
            comando_ins_acesso.ExecuteNonQuery()
            ' This option goes under guia 1000 and is separate from the production options above.
            comando_ins_acesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,120,'PROPOSTAS DE SEGUROS','SALVAR CÓPIA DE PROPOSTA')"
            comando_ins_acesso.ExecuteNonQuery()
            ' The help pages continue the numbering of the earlier steps, with 0239 and 0240
            ' following 0238.
            comando_ins_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEvolucaoProducao','0239','Evolução da Produção')"
            comando_ins_help.ExecuteNonQuery()
            comando_ins_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmExportarProposta','0240','Exportar Proposta')"
            comando_ins_help.ExecuteNonQuery()
            tr.Commit()
            cn.Close()
            Return True
        Catch e As Exception
            tr.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 333 to 334 only records the new version string, using the same open, transaction and
    ''' rollback pattern as the other steps.
    ''' </summary>
    Public Function atualiza_versao_333_334(ByVal wc_versaotroca As String) As Boolean

        Dim comando_ver As New OleDbCommand

        comando_ver.Connection = cn
        comando_ver.CommandText = "update parametros set versao=@pversao"
        comando_ver.Parameters.Add("pversao", OleDbType.VarChar)
        comando_ver.Parameters("pversao").Value = wc_versaotroca

        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

        Dim tr As OleDbTransaction = cn.BeginTransaction()
        comando_ver.Transaction = tr

        Try
            comando_ver.ExecuteNonQuery()
            tr.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            tr.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Step 334 to 335 likewise only records the new version string and returns False, with the
    ''' version unchanged, on any failure to open or update.
    ''' </summary>
    Public Function atualiza_versao_334_335(ByVal wc_versaotroca As String) As Boolean

        Dim comando_ver As New OleDbCommand

        comando_ver.Connection = cn
        comando_ver.CommandText = "update parametros set versao=@pversao"
        comando_ver.Parameters.Add("pversao", OleDbType.VarChar)
        comando_ver.Parameters("pversao").Value = wc_versaotroca

        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

        Dim tr As OleDbTransaction = cn.BeginTransaction()
        comando_ver.Transaction = tr

        Try
            comando_ver.ExecuteNonQuery()
            tr.Commit()
            cn.Close()
            Return True
        Catch ex As Exception
            tr.Rollback()
            If cn.State = ConnectionState.Open Then cn.Close()
            Return False
        End Try

    End Function

End Class
