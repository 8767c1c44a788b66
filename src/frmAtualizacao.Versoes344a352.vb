' Migrates the application database one version step at a time, from 344 up to 352, with one
' function per step that takes the new version string and returns True on success. All but the
' last step follow one pattern: open the shared connection cn with abrir_cn, start a transaction,
' enlist every command in it, run the step's table and data changes plus an update of
' parametros.versao, then commit, close and return True. Any exception rolls back, closes cn and
' returns False. Later steps repair the datacadastroproposta column that 345_346 adds, so the
' steps must run in ascending order.
Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Step 344 to 345: adds the dtbkpautomatico column to parametros, registers option 140 in
    ''' parametros_opcoes switched on with 'S', records the new version and moves proposals out of
    ''' group 0, all in one transaction.
    ''' </summary>
    Public Function atualiza_versao_344_345(ByVal wc_versaotroca As String) As Boolean
        Dim comando_atualiza As New OleDb.OleDbCommand
        With comando_atualiza
            .Connection = cn
            ' There is no WHERE clause, so every row of parametros receives the new version; each
            ' step builds this statement the same way.
            .CommandText = "update parametros set versao=@pversao"
            .Parameters.Add("pversao", OleDb.OleDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With
        ' Separate commands share cn, one per kind of statement, and each gets its CommandText
        ' only just before it runs.
        Dim comando_upd As New OleDb.OleDbCommand
        comando_upd.Connection = cn
        Dim comando_alt As New OleDb.OleDbCommand
        comando_alt.Connection = cn
        Dim comando_ins_par As New OleDb.OleDbCommand
        comando_ins_par.Connection = cn
        Dim transacao As OleDb.OleDbTransaction

        Try
            ' If the connection cannot be opened there is no transaction yet, so the handler only
            ' closes cn if it happens to be open and reports False without touching the database.
            abrir_cn()
        Catch Err As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        ' Every command must be given this transaction before it runs, because OleDb rejects a
        ' command whose connection has a pending transaction that the command is not enlisted in.
        transacao = cn.BeginTransaction

        comando_atualiza.Transaction = transacao
        comando_upd.Transaction = transacao
        comando_alt.Transaction = transacao
        comando_ins_par.Transaction = transacao


        Try
            With comando_alt
                ' The new column is null in every existing row; nothing in this step fills it.
                .CommandText = "alter table parametros add dtbkpautomatico smalldatetime"
                .ExecuteNonQuery()
            End With
            With comando_ins_par
                .CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (140,'Habilitar sistema de segurança do bando de dados.','S')"
                .ExecuteNonQuery()
            End With
            ' The version write shares the transaction, so the stored version only advances when
            ' the new column, the option row and the group fix commit together.
            comando_atualiza.ExecuteNonQuery()
            ' Proposals still in group 0 are assigned the fixed group 1; step 347_348 does the
            ' same job again using the lowest existing group code instead.
            comando_upd.CommandText = "update seg_proposta set codigogrupo=1 where codigogrupo=0"
            comando_upd.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            Return True
        Catch Err As Exception
            ' Rollback undoes the statements that succeeded before the failure, so a False result
            ' leaves parametros.versao at its old value.
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Step 345 to 346 builds the customer-service tables and their lookup rows, adds access-menu
    ''' and help entries for the new forms, adds and fills new columns on seg_proposta and
    ''' padroesimpressao, and fills zero parcelacalculo values.
    ''' </summary>
    Public Function atualiza_versao_345_346(ByVal wc_versaotroca As String) As Boolean
        Dim comando_atualiza As New OleDb.OleDbCommand
        With comando_atualiza
            .Connection = cn
            .CommandText = "update parametros set versao=@pversao"
            .Parameters.Add("pversao", OleDb.OleDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With
        Dim comando_upd As New OleDb.OleDbCommand
        comando_upd.Connection = cn
        Dim comando_alt As New OleDb.OleDbCommand
        comando_alt.Connection = cn
        Dim comando_ins_help As New OleDb.OleDbCommand
        comando_ins_help.Connection = cn
        Dim comando_cria_tab As New OleDb.OleDbCommand
        comando_cria_tab.Connection = cn
        Dim comando_dados As New OleDb.OleDbCommand
        comando_dados.Connection = cn
        Dim comando_acesso As New OleDb.OleDbCommand
        comando_acesso.Connection = cn
        Dim transacao As OleDb.OleDbTransaction

        Try
            abrir_cn()
        Catch Err As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        transacao = cn.BeginTransaction

        comando_atualiza.Transaction = transacao
        comando_upd.Transaction = transacao
        comando_alt.Transaction = transacao
        comando_ins_help.Transaction = transacao
        comando_cria_tab.Transaction = transacao
        comando_dados.Transaction = transacao
        comando_acesso.Transaction = transacao

        Try
            With comando_cria_tab
                ' identity(1,1) numbers rows from 1 in insert order, so the six inserts below get
                ' codigo 1 to 6, with 'PEDIDO DE ASSISTÊNCIA AO VEÍCULO' as 1 and 'OUTROS PEDIDOS'
                ' as 6. Reordering them changes those codes. Running this step a second time fails
                ' here because the table already exists, and the whole step rolls back.
                .CommandText = "create table apoioatendimento (codigo int identity(1,1),descricao varchar(50))"
                .ExecuteNonQuery()
            End With
            With comando_dados
                .CommandText = "insert into apoioatendimento (descricao) values ('PEDIDO DE ASSISTÊNCIA AO VEÍCULO')"
                .ExecuteNonQuery()
                .CommandText = "insert into apoioatendimento (descricao) values ('PEDIDO DE ASSISTÊNCIA A RESIDÊNCIA')"
                .ExecuteNonQuery()
                .CommandText = "insert into apoioatendimento (descricao) values ('PEDIDO DE CÓPIA DE APÓLICE')"
                .ExecuteNonQuery()
                .CommandText = "insert into apoioatendimento (descricao) values ('PEDIDO DE CARTÃO DE ASSISTÊNCIA 24 HORAS')"
                .ExecuteNonQuery()
                .CommandText = "insert into apoioatendimento (descricao) values ('ESCLARECIMENTO DE DÚVIDA')"
                .ExecuteNonQuery()
                .CommandText = "insert into apoioatendimento (descricao) values ('OUTROS PEDIDOS')"
                .ExecuteNonQuery()
            End With

            With comando_cria_tab
                ' The table is seeded with a single status, which receives codigo 1.
                .CommandText = "create table apoiostatusatendimento (codigo int identity(1,1),descricao varchar(20))"
                .ExecuteNonQuery()
            End With
            With comando_dados
                .CommandText = "insert into apoiostatusatendimento (descricao) values ('INDEFINIDO')"
                .ExecuteNonQuery()
            End With

            With comando_cria_tab
                ' codcli, codigotipo, codigostatus and codigousuario take 0 when an insert omits
                ' them; hora holds at most five characters.
                .CommandText = "create table atendimentocliente (chave int identity(1,1),codcli int default 0,codigotipo int default 0,codigostatus int default 0,codigousuario int default 0,data smalldatetime,hora varchar(05),historico text)"
                .ExecuteNonQuery()
            End With

            With comando_acesso
                ' Option 40 of guide 10 is renamed rather than inserted again. New options of
                ' guide 10 with an empty subguia follow, then three options of guide 40 under
                ' 'CADASTROS GERAIS'.
                .CommandText = "update acesso_opcoes set descricao='ARQUIVO DIGITAL DO CLIENTE' where chaveguia=10 and chaveopcao=40"
                .ExecuteNonQuery()
                .CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,45,'','ARQUIVO DIGITAL GERAL')"
                .ExecuteNonQuery()
                .CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,56,'','MAPA DE LOCALIZAÇÃO')"
                .ExecuteNonQuery()
                .CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,58,'','ATENDER CLIENTE')"
                .ExecuteNonQuery()
                .CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,59,'','HISTÓRICO DE ATENDIMENTO')"
                .ExecuteNonQuery()
                .CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (10,87,'','HISTÓRICO GERAL DE ATENDIMENTO')"
                .ExecuteNonQuery()

                .CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,97,'CADASTROS GERAIS','STATUS DO TELEMARKETING')"
                .ExecuteNonQuery()
                .CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,98,'CADASTROS GERAIS','STATUS ATENDIMENTO CLIENTE')"
                .ExecuteNonQuery()
                .CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,99,'CADASTROS GERAIS','TIPOS ATENDIMENTO CLIENTE')"
                .ExecuteNonQuery()
            End With

            With comando_alt
                ' The column must exist before the next statement copies dtemissao into it, so
                ' every existing proposal gets its emission date as its registration date.
                .CommandText = "alter table seg_proposta add datacadastroproposta smalldatetime"
                .ExecuteNonQuery()
            End With
            With comando_dados
                .CommandText = "Update seg_proposta set datacadastroproposta=dtemissao"
                .ExecuteNonQuery()
            End With

            With comando_alt
                ' Each of the three SINISTRO columns is added and then set to 'N' for all existing
                ' rows, because a newly added column is null in rows that already exist.
                .CommandText = "alter table padroesimpressao add A_SINISTRO varchar(01)"
                .ExecuteNonQuery()
            End With
            With comando_dados
                .CommandText = "Update padroesimpressao set A_SINISTRO='N'"
                .ExecuteNonQuery()
            End With

            With comando_alt
                .CommandText = "alter table padroesimpressao add R_SINISTRO varchar(01)"
                .ExecuteNonQuery()
            End With
            With comando_dados
                .CommandText = "Update padroesimpressao set R_SINISTRO='N'"
                .ExecuteNonQuery()
            End With

            With comando_alt
                .CommandText = "alter table padroesimpressao add P_SINISTRO varchar(01)"
                .ExecuteNonQuery()
            End With
            With comando_dados
                .CommandText = "Update padroesimpressao set P_SINISTRO='N'"
                .ExecuteNonQuery()
            End With

            ' Only rows whose parcelacalculo is 0 are touched. For example, an installment with
            ' valor 150 and parcelacalculo 0 ends with parcelacalculo 150, while a row that
            ' already holds a non-zero value keeps it.
            comando_upd.CommandText = "Update seg_parcelas set parcelacalculo=valor where parcelacalculo=0"
            comando_upd.ExecuteNonQuery()

            With comando_ins_help
                ' Each help row links a form name to a help page code, 0260 to 0264, one per form
                ' added in this step.
                .CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmStatusTelemarketing','0260','Status de Telemarketing')"
                .ExecuteNonQuery()
                .CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmStatusAtendimento','0261','Status Atendimento')"
                .ExecuteNonQuery()
                .CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTiposAtendimento','0262','Tipo de Atendimento')"
                .ExecuteNonQuery()
                .CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtenderCliente','0263','Atender Cliente')"
                .ExecuteNonQuery()
                .CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtendimentosCliente','0264','Atendimentos ao Cliente')"
                .ExecuteNonQuery()
            End With

            ' The version is written last, after all schema and data changes, and commits together
            ' with them.
            comando_atualiza.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            Return True
        Catch Err As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Step 346 to 347 changes only the stored version, still inside a transaction, so the same
    ''' open, commit and rollback handling applies.
    ''' </summary>
    Public Function atualiza_versao_346_347(ByVal wc_versaotroca As String) As Boolean
        Dim comando_atualiza As New OleDb.OleDbCommand
        With comando_atualiza
            .Connection = cn
            .CommandText = "update parametros set versao=@pversao"
            .Parameters.Add("pversao", OleDb.OleDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With
        Dim transacao As OleDb.OleDbTransaction

        Try
            abrir_cn()
        Catch Err As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        transacao = cn.BeginTransaction

        comando_atualiza.Transaction = transacao

        Try
            comando_atualiza.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            Return True
        Catch Err As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Step 347 to 348 records the version, then repairs registration dates and proposals left in
    ''' group 0.
    ''' </summary>
    Public Function atualiza_versao_347_348(ByVal wc_versaotroca As String) As Boolean
        Dim comando_atualiza As New OleDb.OleDbCommand
        With comando_atualiza
            .Connection = cn
            .CommandText = "update parametros set versao=@pversao"
            .Parameters.Add("pversao", OleDb.OleDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With

        Dim comando_fix_data As New OleDb.OleDbCommand
        comando_fix_data.Connection = cn
        Dim comando_con_grupo As New OleDb.OleDbCommand
        comando_con_grupo.Connection = cn
        Dim comando_fix_grupo As New OleDb.OleDbCommand
        comando_fix_grupo.Connection = cn

        Dim transacao As OleDb.OleDbTransaction

        Try
            abrir_cn()
        Catch Err As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        transacao = cn.BeginTransaction

        comando_atualiza.Transaction = transacao
        comando_fix_data.Transaction = transacao
        comando_con_grupo.Transaction = transacao
        comando_fix_grupo.Transaction = transacao

        Try
            ' Here the version is written first, but every statement shares the transaction, so
            ' the order does not change what gets committed.
            comando_atualiza.ExecuteNonQuery()

            ' Refills datacadastroproposta from dtemissao only where the stored value is not
            ' recognized as a date, so valid dates already in place stay as they are.
            comando_fix_data.CommandText = "update seg_proposta set datacadastroproposta=dtemissao where not isdate(datacadastroproposta)"
            comando_fix_data.ExecuteNonQuery()

            ' Ascending order with top 1 picks the lowest group code. If gruposproposta holds
            ' codes 3, 5 and 9, proposals in group 0 move to group 3.
            comando_con_grupo.CommandText = "select top 1 codigogrupo from gruposproposta order by codigogrupo"
            ' ExecuteScalar gives Nothing when gruposproposta is empty, and CInt turns that into
            ' 0, so the update below rewrites 0 as 0 and changes no rows. A null code makes CInt
            ' throw, which rolls the step back.
            Dim codigogrupo As Integer = CInt(comando_con_grupo.ExecuteScalar)
            comando_fix_grupo.CommandText = "update seg_proposta set codigogrupo=@pcodigogrupo where codigogrupo=0"
            ' The group code is passed as an integer parameter rather than being spliced into the
            ' SQL text.
            comando_fix_grupo.Parameters.Add("pcodigogrupo", OleDb.OleDbType.Integer)
            comando_fix_grupo.Parameters("pcodigogrupo").Value = codigogrupo
            comando_fix_grupo.ExecuteNonQuery()

            transacao.Commit()
            cn.Close()
            Return True
        Catch Err As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Step 348 to 349 records the version and runs the same registration-date repair as 347_348
    ''' again; rows that already hold a valid date are not matched.
    ''' </summary>
    Public Function atualiza_versao_348_349(ByVal wc_versaotroca As String) As Boolean
        Dim comando_atualiza As New OleDb.OleDbCommand
        With comando_atualiza
            .Connection = cn
            .CommandText = "update parametros set versao=@pversao"
            .Parameters.Add("pversao", OleDb.OleDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With

        Dim comando_fix As New OleDb.OleDbCommand
        comando_fix.Connection = cn

        Dim transacao As OleDb.OleDbTransaction

        Try
            abrir_cn()
        Catch Err As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        transacao = cn.BeginTransaction

        comando_atualiza.Transaction = transacao
        comando_fix.Transaction = transacao

        Try
            comando_atualiza.ExecuteNonQuery()

            comando_fix.CommandText = "update seg_proposta set datacadastroproposta=dtemissao where not isdate(datacadastroproposta)"
            comando_fix.ExecuteNonQuery()

            transacao.Commit()
            cn.Close()
            Return True
        Catch Err As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Step 349 to 350 only records the new version, with the same transaction handling as the
    ''' other steps.
    ''' </summary>
    Public Function atualiza_versao_349_350(ByVal wc_versaotroca As String) As Boolean
        Dim comando_atualiza As New OleDb.OleDbCommand
        With comando_atualiza
            .Connection = cn
            .CommandText = "update parametros set versao=@pversao"
            .Parameters.Add("pversao", OleDb.OleDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With

        Dim transacao As OleDb.OleDbTransaction

        Try
            abrir_cn()
        Catch Err As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        transacao = cn.BeginTransaction

        comando_atualiza.Transaction = transacao

        Try
            comando_atualiza.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            Return True
        Catch Err As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Step 350 to 351 creates and seeds the apoiofluxoca lookup table and changes the type of
    ''' seguradorascomissao.parcelada to int.
    ''' </summary>
    Public Function atualiza_versao_350_351(ByVal wc_versaotroca As String) As Boolean
        Dim comando_atualiza As New OleDb.OleDbCommand
        With comando_atualiza
            .Connection = cn
            .CommandText = "update parametros set versao=@pversao"
            .Parameters.Add("pversao", OleDb.OleDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With
        Dim comando_alt_cp As New OleDb.OleDbCommand
        comando_alt_cp.Connection = cn
        Dim comando_ao_ins As New OleDb.OleDbCommand
        comando_ao_ins.Connection = cn
        Dim comando_ao As New OleDb.OleDbCommand
        comando_ao.Connection = cn

        Dim transacao As OleDb.OleDbTransaction

        Try
            abrir_cn()
        Catch Err As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        transacao = cn.BeginTransaction

        comando_atualiza.Transaction = transacao
        comando_alt_cp.Transaction = transacao
        comando_ao_ins.Transaction = transacao
        comando_ao.Transaction = transacao

        Try
            ' This table has no identity column, so the codes are given explicitly: 0 for 'A
            ' VISTA', 1 for 'PARCELADO' and 2 for 'FLUXO COMISSÃO'.
            comando_ao.CommandText = "create table apoiofluxoca (codigo int,descricao varchar(15))"
            comando_ao.ExecuteNonQuery()

            comando_ao_ins.CommandText = "insert into apoiofluxoca (codigo,descricao) values (0,'A VISTA')"
            comando_ao_ins.ExecuteNonQuery()
            comando_ao_ins.CommandText = "insert into apoiofluxoca (codigo,descricao) values (1,'PARCELADO')"
            comando_ao_ins.ExecuteNonQuery()
            comando_ao_ins.CommandText = "insert into apoiofluxoca (codigo,descricao) values (2,'FLUXO COMISSÃO')"
            comando_ao_ins.ExecuteNonQuery()

            ' Existing parcelada values must convert to int. Otherwise this statement fails and
            ' the whole step rolls back with the version unchanged.
            comando_alt_cp.CommandText = "alter table seguradorascomissao alter column parcelada int"
            comando_alt_cp.ExecuteNonQuery()

            ' The version is written only after the table, its rows and the column change have all
            ' succeeded.
            comando_atualiza.ExecuteNonQuery()
            transacao.Commit()
            cn.Close()
            Return True
        Catch Err As Exception
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Step 351 to 352 makes no schema change here. It returns whatever troca_versao returns for
    ''' the new version string, without writing out the open, transaction and close handling that
    ''' the other steps contain.
    ''' </summary>
    Public Function atualiza_versao_351_352(ByVal wc_versaotroca As String) As Boolean
        Dim retorno As Boolean
        retorno = troca_versao(wc_versaotroca)
        Return retorno
    End Function
End Class
