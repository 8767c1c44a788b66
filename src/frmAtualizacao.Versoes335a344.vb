' Applies database schema and data upgrades, one public function for each step between two
' consecutive version numbers, all working on the form's shared connection cn. Each function
' builds a command that writes the given version text into parametros.versao and opens cn through
' abrir_cn. It then starts one OleDb transaction, attaches it to every command it created, runs
' its statements in order and commits. Any exception after the transaction starts leads to a
' rollback, closing cn and returning False; a failure to open returns False before a transaction
' exists. Later steps alter tables and columns that earlier steps create, so the steps must run in
' version order.
Imports System.Data.OleDb

Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the agenda table and its permission table, agenda preferences for users, a lock flag on
    ''' proposals, port and SSL columns in parametros and eight help entries. Unlike the later
    ''' steps, it stamps the version after the schema work and reloads usuarios once the transaction
    ''' is committed.
    ''' </summary>
    Public Function atualiza_versao_335_336(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 335 PARA 336
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        ' The SQL names @pversao while the parameter is added as pversao; OleDb binds parameters
        ' by position, so the single parameter fills the single placeholder. With no WHERE clause,
        ' every parametros row receives wc_versaotroca.
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        ' There is a separate command for each kind of statement (alter, data, help, create). Each
        ' command gets new text before every execution, so only the Connection and Transaction set
        ' here carry over.
        Dim cmdalter As New System.Data.OleDb.OleDbCommand
        cmdalter.Connection = cn

        Dim cmddados As New System.Data.OleDb.OleDbCommand
        cmddados.Connection = cn

        Dim cmdhelp As New System.Data.OleDb.OleDbCommand
        cmdhelp.Connection = cn

        Dim cmdcria As New System.Data.OleDb.OleDbCommand
        cmdcria.Connection = cn

        Dim trans As OleDbTransaction
        ' If abrir_cn throws, the connection is closed if it is open and False is returned before
        ' any transaction exists, so nothing needs rolling back.
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        ' OleDb requires every command on a connection with a pending local transaction to carry
        ' that transaction, which is why all five commands get it before any of them executes.
        trans = cn.BeginTransaction()
        cmd.Transaction = trans
        cmdalter.Transaction = trans
        cmddados.Transaction = trans
        cmdcria.Transaction = trans
        cmdhelp.Transaction = trans


        Try
            ' An identity column starting at 1 with step 1 numbers the agenda entries. The vbTab
            ' characters inside the string act as whitespace in the SQL.
            cmdcria.CommandText = "create table agenda (ID" & vbTab & "int identity(1,1) primary key," & _
                                "codigousuario int default 0," & _
                                "Status int default 0," & _
                                "Subject varchar(50),Description text," & _
                                "Label int default 0,StartTime date," & _
                                "EndTime date,Location varchar(50),AllDay" & vbTab & "bit," & _
                                "EventType int default 0,RecurrenceInfo text," & _
                                "ReminderInfo text)"
            cmdcria.ExecuteNonQuery()

            cmdcria.CommandText = "create table agenda_permissao (proprietario int default 0,libera_para int default 0)"
            cmdcria.ExecuteNonQuery()

            ' Adds three user columns in one statement. The update below writes 'N', 'D' and 0
            ' into every existing usuarios row, so rows that predate the columns also hold these
            ' values.
            cmdalter.CommandText = "alter table usuarios add autoagenda varchar(01) default N,visualagenda varchar(01) default D,icone_lista int default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update usuarios set autoagenda='N',visualagenda='D',icone_lista=0"
            cmddados.ExecuteNonQuery()

            cmdalter.CommandText = "alter table seg_proposta add bloqueio int default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_proposta set bloqueio=0"
            cmddados.ExecuteNonQuery()

            ' The update below gives existing parametros rows porta 25 even though the column
            ' default is 0, so only rows inserted later without a porta value would get 0.
            cmdalter.CommandText = "alter table parametros add porta int default 0,ssl int default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update parametros set porta=25,ssl=0"
            cmddados.ExecuteNonQuery()

            ' Stamps the new version only after every schema and data change above has succeeded;
            ' an earlier failure jumps to the catch, and this update never runs.
            cmd.ExecuteNonQuery()

            ' Each insert links a form name to a help page code and a caption. Codes 0241 to 0248
            ' here continue as 0249, then 0250, then 0251 to 0259 in the later steps.
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAgenda','0241','Agenda')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConfiguraAgenda','0242','Configurar Agenda')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPermissaoAgenda','0243','Permissão Agenda')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSelecionarOutroUsuario','0244','Outro Usuário Agenda')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmClientesEndereco','0245','Clientes/Endereço')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEscolhaRelatorio','0246','Escolha de Relatório')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmClientesFones','0247','Clientes/Fones')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmClientesInternet','0248','Clientes/Internet')"
            cmdhelp.ExecuteNonQuery()

            ' trans is cleared right after the commit, so if the reload below throws, the catch
            ' sees Nothing and does not try to roll back a transaction that is already committed.
            trans.Commit()
            trans = Nothing

            ' The connection is closed and reopened around carrega_tabela, so the reload runs
            ' after the transaction has ended. usuarios is loaded into dsParametros with "ordem"
            ' as the third argument.
            cn.Close()

            'ALTERAR A ORDEM DO DATASET
            abrir_cn()
            carrega_tabela("usuarios", "usuarios", "ordem", dsParametros)
            cn.Close()

            'FINALIZAR
            Return True

        Catch ex As Exception
            ' This is reached from any failing statement or from the reload. If the reload failed,
            ' the database changes stay committed, yet the function still returns False.
            If trans IsNot Nothing Then
                trans.Rollback()
            End If
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This step only stamps the version; no schema or data change goes with it.
    ''' </summary>
    Public Function atualiza_versao_336_337(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 336 PARA 337
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        trans = cn.BeginTransaction()
        cmd.Transaction = trans

        Try
            ' The whole step is one update, yet it keeps the same open, transaction, commit and
            ' close shape as the larger steps.
            cmd.ExecuteNonQuery()

            trans.Commit()

            cn.Close()
            Return True

        Catch ex As Exception
            ' trans is always set here, because BeginTransaction ran before this Try. After the
            ' rollback, cn is closed so it is not left open.
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds a value column to dependents, a 'SEM FRANQUIA' franchise type, option 110, one access
    ''' option and one help entry.
    ''' </summary>
    Public Function atualiza_versao_337_338(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 337 PARA 338
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        Dim cmdalter As New System.Data.OleDb.OleDbCommand
        cmdalter.Connection = cn

        Dim cmddados As New System.Data.OleDb.OleDbCommand
        cmddados.Connection = cn

        Dim cmdacesso As New System.Data.OleDb.OleDbCommand
        cmdacesso.Connection = cn

        Dim cmdhelp As New System.Data.OleDb.OleDbCommand
        cmdhelp.Connection = cn

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        trans = cn.BeginTransaction()
        cmd.Transaction = trans
        cmdalter.Transaction = trans
        cmddados.Transaction = trans
        cmdacesso.Transaction = trans
        cmdhelp.Transaction = trans

        Try
            ' Here the version is stamped first. It shares the transaction with everything below,
            ' so the commit is reached only if every later statement also succeeds.
            cmd.ExecuteNonQuery()

            ' single maps to a 4-byte floating point column. The update writes 0 to every existing
            ' dependent row, so old rows match the default.
            cmdalter.CommandText = "alter table seg_dependentes add valor single default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_dependentes set valor=0"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into apoiotipofranquia (descrfranquia) values ('SEM FRANQUIA')"
            cmddados.ExecuteNonQuery()

            ' Option 110 starts as 'S'. Each parametros_opcoes row pairs a numeric code with a
            ' description and a stored value.
            cmddados.CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (110,'Imprimir Logotipo da Corretora nos Relatórios','S')"
            cmddados.ExecuteNonQuery()

            ' Adds option 104 under guia 40, labelled with its subguia and description.
            cmdacesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,104,'CADASTROS GERAIS','TIPO DE UTILIZAÇÃO')"
            cmdacesso.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmUsoVeiculos','0249','Uso de Veículos')"
            cmdhelp.ExecuteNonQuery()

            trans.Commit()

            cn.Close()
            Return True

        Catch ex As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds options 120 and 130, title numbers on both installment tables, five commission settings
    ''' and a rateio lookup table. It also changes two columns and replaces one help entry.
    ''' </summary>
    Public Function atualiza_versao_338_339(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 338 PARA 339
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        Dim cmdalter As New System.Data.OleDb.OleDbCommand
        cmdalter.Connection = cn

        Dim cmddados As New System.Data.OleDb.OleDbCommand
        cmddados.Connection = cn

        Dim cmdhelp As New System.Data.OleDb.OleDbCommand
        cmdhelp.Connection = cn

        Dim cmdcria As New System.Data.OleDb.OleDbCommand
        cmdcria.Connection = cn

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        trans = cn.BeginTransaction()
        cmd.Transaction = trans
        cmdalter.Transaction = trans
        cmddados.Transaction = trans
        cmdhelp.Transaction = trans
        cmdcria.Transaction = trans

        Try
            cmd.ExecuteNonQuery()

            ' Both new options start as 'N'.
            cmddados.CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (120,'Deixar a tela de Renovações aberta constantemente.','N')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (130,'Exibir somente clientes ativos na tela inicial.','N')"
            cmddados.ExecuteNonQuery()

            ' ntitulo has no default, so the update sets it to an empty string on every existing
            ' row instead of leaving it unset.
            cmdalter.CommandText = "alter table seg_parcelas add ntitulo varchar(10)"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_parcelas set ntitulo=''"
            cmddados.ExecuteNonQuery()

            cmdalter.CommandText = "alter table com_parcelas add ntitulo varchar(10)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "alter table com_parcelas add lancamentoca int default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update com_parcelas set ntitulo='',lancamentoca=0"
            cmddados.ExecuteNonQuery()

            ' Each of the five columns is added by its own ALTER. The update afterwards writes the
            ' same values as the defaults to every existing row; for example, pca becomes 20 on
            ' all old rows.
            cmdalter.CommandText = "alter table seguradorascomissao add pagaca varchar(01) default 'N'"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "alter table seguradorascomissao add pca single default 20"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "alter table seguradorascomissao add imposto varchar(01) default 'S'"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "alter table seguradorascomissao add tiporateio int default 1"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "alter table seguradorascomissao add codprod int default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seguradorascomissao set pagaca='N',pca=20,imposto='S',tiporateio=1,codprod=0"
            cmddados.ExecuteNonQuery()

            ' This depends on the agenda table created by atualiza_versao_335_336. If that step
            ' was not applied, this ALTER throws and the function returns False.
            cmdalter.CommandText = "alter table agenda alter column Subject text"
            cmdalter.ExecuteNonQuery()

            ' Widens descrlanca to 150 characters.
            cmdalter.CommandText = "alter table com_extrato alter column descrlanca varchar(150)"
            cmdalter.ExecuteNonQuery()

            ' apoiorateio has no key or identity, so codigo values 1 and 2 are supplied
            ' explicitly. Code 1 equals the tiporateio default added above.
            cmdcria.CommandText = "CREATE TABLE apoiorateio (codigo int,descricao varchar(20))"
            cmdcria.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiorateio (codigo,descricao) values (1,'MESMO DA PROPOSTA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiorateio (codigo,descricao) values (2,'ESCOLHER PRODUTOR')"
            cmddados.ExecuteNonQuery()

            ' Any existing frmAjustedePremio rows are renamed with an ERRO suffix before the new
            ' row is inserted. Afterwards exactly one row carries that form name, with code 0250.
            cmdhelp.CommandText = "update help set nomeformulario='frmAjustedePremioERRO' where nomeformulario='frmAjustedePremio'"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAjustedePremio','0250','Ajuste de Prêmio')"
            cmdhelp.ExecuteNonQuery()

            trans.Commit()

            cn.Close()
            Return True

        Catch ex As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds a 14-character cpftitular column to seg_itenspessoas.
    ''' </summary>
    Public Function atualiza_versao_339_340(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 339 PARA 340
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        Dim cmdalter As New System.Data.OleDb.OleDbCommand
        cmdalter.Connection = cn

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        trans = cn.BeginTransaction()
        cmd.Transaction = trans
        cmdalter.Transaction = trans

        Try
            cmd.ExecuteNonQuery()

            ' No update follows, so rows that existed before this step get no cpftitular value
            ' here.
            cmdalter.CommandText = "alter table seg_itenspessoas add cpftitular varchar(14)"
            cmdalter.ExecuteNonQuery()

            trans.Commit()

            cn.Close()
            Return True

        Catch ex As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This step only stamps the version.
    ''' </summary>
    Public Function atualiza_versao_340_341(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 340 PARA 341
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        trans = cn.BeginTransaction()
        cmd.Transaction = trans

        Try
            cmd.ExecuteNonQuery()

            trans.Commit()

            cn.Close()
            Return True

        Catch ex As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This step only stamps the version.
    ''' </summary>
    Public Function atualiza_versao_341_342(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 341 PARA 342
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        trans = cn.BeginTransaction()
        cmd.Transaction = trans

        Try
            cmd.ExecuteNonQuery()

            trans.Commit()

            cn.Close()
            Return True

        Catch ex As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Creates the receipt and proposal-group tables with seed rows and adds access options and
    ''' receipt texts. It adds document fields on relationships, a calculation value per
    ''' installment, a group per proposal, a parcelada flag and nine help entries.
    ''' </summary>
    Public Function atualiza_versao_342_343(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 342 PARA 343
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        Dim cmdalter As New System.Data.OleDb.OleDbCommand
        cmdalter.Connection = cn

        Dim cmddados As New System.Data.OleDb.OleDbCommand
        cmddados.Connection = cn

        Dim cmdacesso As New System.Data.OleDb.OleDbCommand
        cmdacesso.Connection = cn

        Dim cmdcria As New System.Data.OleDb.OleDbCommand
        cmdcria.Connection = cn

        Dim cmdhelp As New System.Data.OleDb.OleDbCommand
        cmdhelp.Connection = cn

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        trans = cn.BeginTransaction()
        cmd.Transaction = trans
        cmdalter.Transaction = trans
        cmddados.Transaction = trans
        cmdacesso.Transaction = trans
        cmdcria.Transaction = trans
        cmdhelp.Transaction = trans

        Try
            cmd.ExecuteNonQuery()

            ' identity(1,1) on a new, empty table means the seed receipt inserted below gets
            ' chaverecibo 1.
            cmdcria.CommandText = "create table recibos (chaverecibo int identity(1,1) primary key,nomerecibo varchar(30),titulorecibo varchar(60),obsrecibo text)"
            cmdcria.ExecuteNonQuery()

            cmddados.CommandText = "insert into recibos (nomerecibo,titulorecibo,obsrecibo) values ('ENTREGA APÓLICE','RECIBO DE ENTREGA DE APÓLICE','CONFIRMO O RECEBIMENTO DA APÓLICE ACIMA CITADA.')"
            cmddados.ExecuteNonQuery()

            ' The only seed row, 'INDEFINIDO', gets codigogrupo 1, because the identity starts at
            ' 1 on this new table.
            cmdcria.CommandText = "create table gruposproposta (codigogrupo int identity(1,1) primary key,descricaogrupo varchar(20))"
            cmdcria.ExecuteNonQuery()

            cmddados.CommandText = "insert into gruposproposta (descricaogrupo) values ('INDEFINIDO')"
            cmddados.ExecuteNonQuery()

            ' Adds option 225 under guia 20 here, then options 95 and 96 under guia 40.
            cmdacesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,225,'PRODUÇÃO PARCELAS CLIENTE','CONTAGEM DE PROPOSTAS')"
            cmdacesso.ExecuteNonQuery()

            cmdacesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,95,'CADASTROS GERAIS','CADASTRO DE RECIBOS')"
            cmdacesso.ExecuteNonQuery()
            cmdacesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,96,'CADASTROS GERAIS','GRUPOS DE PROPOSTA')"
            cmdacesso.ExecuteNonQuery()
            ' Guia 1000 gets a new option 96 for the installment receipt, and the existing option
            ' 95 under guia 1000 is renamed below to cover general receipts.
            cmdacesso.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1000,96,'PROPOSTAS DE SEGUROS','IMPRIMIR RECIBO DE PAGAMENTO DE PARCELA')"
            cmdacesso.ExecuteNonQuery()
            cmdacesso.CommandText = "update acesso_opcoes set descricao='IMPRIMIR RECIBOS GERAIS' where chaveguia=1000 and chaveopcao=95"
            cmdacesso.ExecuteNonQuery()

            ' This ALTER runs on cmddados rather than cmdalter. It still works because every
            ' command shares cn and the transaction.
            cmddados.CommandText = "Alter table seg_itensauto alter column descr varchar(100)"
            cmddados.ExecuteNonQuery()

            ' Two columns are added in one ALTER. The update fills the title and observation text
            ' on every existing padroesimpressao row.
            cmdalter.CommandText = "alter table padroesimpressao add titreciboparcela varchar(60),obsreciboparcela text"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update padroesimpressao set titreciboparcela='RECIBO DE PAGAMENTO DE PARCELA',obsreciboparcela='RECEBEMOS O VALOR SUPRA CONFORME INFORMAÇÕES CONSTANTES NO RECIBO.'"
            cmddados.ExecuteNonQuery()

            ' The update sets tipodocrel and ecivilrel to 1 on existing rows, although both
            ' defaults are 0. It blanks the text fields and leaves datadocrel unset.
            cmdalter.CommandText = "alter table relacaocliente add tipodocrel int default 0,numdocrel varchar(15),datadocrel smalldatetime,orgaodocrel varchar(10),ecivilrel int default 0,cpfrel varchar(14)"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update relacaocliente set tipodocrel=1,numdocrel='',orgaodocrel='',ecivilrel=1,cpfrel=''"
            cmddados.ExecuteNonQuery()

            ' parcelacalculo is seeded row by row from valor; for example, an installment with
            ' valor 150.5 gets parcelacalculo 150.5. Rows added later default to 0.
            cmdalter.CommandText = "alter table seg_parcelas add parcelacalculo single default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_parcelas set parcelacalculo=valor"
            cmddados.ExecuteNonQuery()

            ' Every existing proposal is put in group 1, the 'INDEFINIDO' row created above, while
            ' new proposals default to 0.
            cmdalter.CommandText = "alter table seg_proposta add codigogrupo int default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_proposta set codigogrupo=1"
            cmddados.ExecuteNonQuery()

            ' A tinyint flag that the update sets to 0 on every existing row.
            cmdalter.CommandText = "alter table seguradorascomissao add parcelada tinyint default 0"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seguradorascomissao set parcelada=0"
            cmddados.ExecuteNonQuery()

            ' Help codes 0251 to 0259 continue the sequence from 0250.
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastrodeRecibos','0251','Cadastro de Recibos')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastrodeRecibosManutencao','0252','Cadastro de Recibos Manutenção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmReciboParcela','0253','Recibo de Parcela')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImportarRelacionamento','0254','Importar Relacionamento')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImportarCliente','0255','Importar Cliente')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEndercosdoClienteRelacionamento','0256','Endereços')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRateioComissao100','0257','Rateio Fatura 100%')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGruposProposta','0258','Grupos de Proposta')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPropostasProdutor','0259','Contagem de Propostas')"
            cmdhelp.ExecuteNonQuery()

            trans.Commit()

            cn.Close()
            Return True

        Catch ex As Exception
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Changes the installment value columns on seg_parcelas and com_parcelas to double precision.
    ''' </summary>
    Public Function atualiza_versao_343_344(ByVal wc_versaotroca As String) As Boolean
        'ATUALIZA A VERSAO DE 343 PARA 344
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "update parametros set versao=@pversao"
        cmd.Parameters.Add("pversao", OleDbType.VarChar)
        cmd.Parameters("pversao").Value = wc_versaotroca

        Dim cmdalter As New System.Data.OleDb.OleDbCommand
        cmdalter.Connection = cn

        Dim trans As OleDbTransaction
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        trans = cn.BeginTransaction()
        cmd.Transaction = trans
        cmdalter.Transaction = trans

        Try
            cmd.ExecuteNonQuery()

            ' parcelacalculo was created as single in atualiza_versao_342_343, so that step must
            ' have run first; altering a column that does not exist throws, and the function
            ' returns False.
            cmdalter.CommandText = "Alter table seg_parcelas alter column valor double"
            cmdalter.ExecuteNonQuery()

            cmdalter.CommandText = "Alter table seg_parcelas alter column parcelacalculo double"
            cmdalter.ExecuteNonQuery()

            cmdalter.CommandText = "Alter table com_parcelas alter column valor double"
            cmdalter.ExecuteNonQuery()

            trans.Commit()

            cn.Close()
            Return True

        Catch ex As Exception
            ' Reached when any of the three column changes or the version stamp fails; cn is
            ' closed on this path as well.
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try
    End Function

End Class
