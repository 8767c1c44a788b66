' Applies one database upgrade step through atualiza_versao_316_317. It opens cn with abrir_cn,
' starts one OleDb transaction and binds every command to it, so the version stamp, new tables,
' seed rows, access options and help entries are committed together or rolled back together. The
' only branching part handles an apoiobanco row that already uses code 0: that row is moved to the
' highest free code from 999 down to 899, rows in contascliente and seg_parcelas that pointed at 0
' follow it, and then a new code-0 'CAIXA' row is added. The function returns True only after the
' commit. It returns False when opening fails, when no free code is found, or when any statement
' throws.
Imports System.Data.OleDb

Partial Public Class frmAtualizacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' wc_versaotroca is written as given into parametros.versao. The tables parametros,
    ''' acesso_opcoes, apoioecivil, apoiobanco, contascliente, seg_parcelas, parametros_opcoes and
    ''' help must already exist, because this method only creates the payable tables further down.
    ''' Those new tables must not exist yet, or their CREATE TABLE throws and the whole step is
    ''' rolled back.
    ''' </summary>
    Public Function atualiza_versao_316_317(ByVal wc_versaotroca As String) As Boolean

        ' The update has no WHERE clause, so every row in parametros receives wc_versaotroca. It
        ' runs inside the transaction, so any later failure also undoes the new version stamp.
        Dim cmd_versao As New OleDb.OleDbCommand
        cmd_versao.Connection = cn
        cmd_versao.CommandText = "update parametros set versao=@pversao"
        cmd_versao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        cmd_versao.Parameters("pversao").Value = wc_versaotroca

        ' cmd_insere, cmd_criatabela, cmd_altera and cmd_help carry no parameters. Each is reused
        ' for many statements by assigning a new CommandText before every ExecuteNonQuery.
        Dim cmd_insere As New OleDb.OleDbCommand
        cmd_insere.Connection = cn
        Dim cmd_criatabela As New OleDb.OleDbCommand
        cmd_criatabela.Connection = cn
        Dim cmd_altera As New OleDb.OleDbCommand
        cmd_altera.Connection = cn

        Dim cmd_help As New OleDb.OleDbCommand
        cmd_help.Connection = cn

        ' This command is reused for the first check of code 0 and again for every candidate code
        ' in the search loop. Only the pcodigo value changes between runs, and a returned row
        ' means that code is already taken in apoiobanco.
        Dim cmd_verifica_apoio As New OleDb.OleDbCommand
        cmd_verifica_apoio.Connection = cn
        cmd_verifica_apoio.CommandText = "select codigo from apoiobanco where codigo=@pcodigo"
        cmd_verifica_apoio.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)

        ' These three commands get their text and parameters only inside the branch where a code-0
        ' apoiobanco row already exists. On the other path they stay empty and are never executed.
        Dim cmd_atualiza_apoio As New OleDb.OleDbCommand
        cmd_atualiza_apoio.Connection = cn
        Dim cmd_atualiza_contasc As New OleDb.OleDbCommand
        cmd_atualiza_contasc.Connection = cn
        Dim cmd_atualiza_seg_parcela As New OleDb.OleDbCommand
        cmd_atualiza_seg_parcela.Connection = cn

        Dim dr As OleDbDataReader
        Dim trans As OleDb.OleDbTransaction

        ' existeapoio records whether code 0 is already used in apoiobanco. existeconta records
        ' whether the most recent candidate code in the search loop was taken, and its value after
        ' the loop decides whether the search failed.
        Dim existeapoio As Boolean
        Dim existeconta As Boolean


        ' The connection is opened before BeginTransaction, so a failure here has nothing to roll
        ' back. cn is closed only if abrir_cn left it open, and the caller gets False.
        Try
            Call abrir_cn()
        Catch e As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        ' From here on, every statement runs inside trans until the Commit near the end or one of
        ' the two Rollback calls.
        trans = cn.BeginTransaction()

        ' Each command needs trans assigned. While a local transaction is pending on the
        ' connection, OleDb refuses to execute a command whose Transaction property is unset. Any
        ' command added to this method needs the same assignment before it runs.
        cmd_versao.Transaction = trans
        cmd_insere.Transaction = trans
        cmd_criatabela.Transaction = trans
        cmd_altera.Transaction = trans
        cmd_help.Transaction = trans
        cmd_verifica_apoio.Transaction = trans
        cmd_atualiza_apoio.Transaction = trans
        cmd_atualiza_contasc.Transaction = trans
        cmd_atualiza_seg_parcela.Transaction = trans

        Try
            ' If this statement or any later one in the block throws, control jumps to the Catch
            ' at the end, which rolls back everything done so far in trans.
            cmd_versao.ExecuteNonQuery()

            ' These rows register access options under chaveguia 20 with chaveopcao from 300 to
            ' 425 in steps of 5, plus 392 between 390 and 395, one per payable screen or
            ' operation. After them come one row under chaveguia 40 with 580 and one under
            ' chaveguia 20 with 55. No existence check comes before these inserts, so each run
            ' adds new rows.
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,300,'CONTAS A PAGAR','LANÇAMENTOS - CONTAS PARCELADAS')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,305,'CONTAS A PAGAR','LANÇAMENTOS - COMPRAS COM CHEQUE')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,310,'CONTAS A PAGAR','LANÇAMENTOS - LANÇAMENTO SIMPLES')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,315,'CONTAS A PAGAR','OPERAÇÕES - EDITAR LANÇAMENTO')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,320,'CONTAS A PAGAR','OPERAÇÕES - BAIXAR CONTA')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,325,'CONTAS A PAGAR','OPERAÇÕES - ESTORNAR BAIXA')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,330,'CONTAS A PAGAR','OPERAÇÕES - PAGAMENTOS MÚLTIPLOS COM CHEQUE')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,335,'CONTAS A PAGAR','OPERAÇÕES - PAGAMENTOS MÚLTIPLOS GENÉRICO')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,340,'CONTAS A PAGAR','CONSULTAS/RELATÓRIOS - LANÇAMENTOS')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,345,'CONTAS A PAGAR','CONSULTAS/RELATÓRIOS - CONTAS A PAGAR')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,350,'CONTAS A PAGAR','CONSULTAS/RELATÓRIOS - CONTAS PAGAS')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,355,'CONTAS A PAGAR','CONSULTAS/RELATÓRIOS - CHEQUES EMITIDOS')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,360,'CONTAS A PAGAR','CONSULTAS GERENCIAIS - PAGAR ACUMULADO POR DIA')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,365,'CONTAS A PAGAR','CONSULTAS GERENCIAIS - A PAGAR SEMANAL')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,370,'CONTAS A PAGAR','CONSULTAS GERENCIAIS - A PAGAR 15 DIAS')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,375,'CONTAS A PAGAR','CONSULTAS GERENCIAIS - PAGAS ANUAL')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,380,'CONTAS A PAGAR','CONSULTAS GERENCIAIS - GRÁFICO GRUPO DE CONTA')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,385,'CONTAS A PAGAR','CONSULTAS GERENCIAIS - GRÁFICO CONTA')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,390,'CONTAS A PAGAR','CONSULTAS GERENCIAIS - GRÁFICO ANUAL')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,392,'CONTAS A PAGAR','CONSULTAS GERENCIAIS - FLUXO DE CAIXA')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,395,'CONTAS A PAGAR','ARQUIVOS DE APOIO - CENTROS DE CUSTO')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,400,'CONTAS A PAGAR','ARQUIVOS DE APOIO - CONTAS CORRENTES')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,405,'CONTAS A PAGAR','ARQUIVOS DE APOIO - GRUPOS DE CONTA')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,410,'CONTAS A PAGAR','ARQUIVOS DE APOIO - CONTAS')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,415,'CONTAS A PAGAR','ARQUIVOS DE APOIO - FORNECEDORES')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,420,'CONTAS A PAGAR','ARQUIVOS DE APOIO - FORMAS DE PAGAMENTO')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,425,'CONTAS A PAGAR','ARQUIVOS DE APOIO - LISTAR PLANO DE CONTAS')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,580,'CADASTROS DE APOIO','TIPO DE DOCUMENTO DIGITAL CONTAS A PAGAR')"
            cmd_insere.ExecuteNonQuery()
            cmd_insere.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (20,55,'COMISSÕES','COMISSÕES POR PRODUTOR EMISSÃO')"
            cmd_insere.ExecuteNonQuery()

            ' The tables are created before the seed inserts further down that write to them. Each
            ' IDENTITY(1,1) column starts at 1 on these empty tables, and several later inserts
            ' depend on that by using literal keys such as chavegrupo 1 to 4.
            cmd_criatabela.CommandText = "CREATE TABLE cabpagar (chavecpagar int IDENTITY(1,1),chavecusto int,chaveconta int,codfor int,ndocc varchar(15),dtemissao smalldatetime,valorc Single,qtdparcelas int,chavegrupo int,obs text,tipolanca int,automatico char(1) DEFAULT N,ultimaparcela int,temextra char(1) DEFAULT N,qtdparcelasextra int,ultimaparcelaextra int,valorcextra Single)"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE centrocusto (chave int IDENTITY(1,1),codigo char(3),nome varchar(25))"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE conta (chaveconta int IDENTITY(1,1),chavegrupo int,descrconta varchar(25))"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE contacorrente (chave int IDENTITY(1,1),nome varchar(20),codbanco int,agencia varchar(10),conta varchar(15),pessoa varchar(15),cpf varchar(14),cnpj varchar(18),caixa char(1),ordem int)"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE contasfor (chave int IDENTITY(1,1),codfor int,codbanco int,agencia varchar(10),conta varchar(15),pessoa char(1),cpf varchar(14),cnpj varchar(18),obs varchar(30))"
            cmd_criatabela.ExecuteNonQuery()
            ' detpagar has a chavecpagar column that matches cabpagar's identity column. pagpagar,
            ' created below, has a chavedpagar column that matches detpagar's. No foreign key
            ' constraint is declared in these statements.
            cmd_criatabela.CommandText = "CREATE TABLE detpagar (chavedpagar int IDENTITY(1,1),chavecpagar int,nparcela int,ndocd varchar(17),dtvenc smalldatetime,valord Single,recebido char(1),dtpagto smalldatetime,vlpago Single,status char(1),pextra char(1) DEFAULT N)"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE fonesfor (chave int IDENTITY(1,1),codfor int,codtipotelefone int,telefone varchar(20),obs varchar(20))"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE fornecedor (codfor int IDENTITY(1,1),fantasia varchar(30),razao varchar(60),contato varchar(30),obs text,RESUMO varchar(100),indefinido char(1)DEFAULT N)"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE grupoconta (chavegrupo int IDENTITY(1,1),nomegrupo varchar(25),ordem int)"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE internetfor (chave int IDENTITY(1,1),codfor int,codtipointernet int,internet varchar(50),obs varchar(30),padrao varchar(01))"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE pagpagar (chaveppagar int IDENTITY(1,1),chavedpagar int,codtipopagamento int,contadebitada int,valor Single,chequepagto char(6),chequecompensado char(1) DEFAULT N,multiplo char(1) DEFAULT N,emissaocheque smalldatetime)"
            cmd_criatabela.ExecuteNonQuery()
            ' tipolanca has no IDENTITY column, so the inserts further down supply its codigo
            ' values 1, 2 and 3 explicitly.
            cmd_criatabela.CommandText = "CREATE TABLE tipolanca (codigo int,descr varchar(16))"
            cmd_criatabela.ExecuteNonQuery()
            cmd_criatabela.CommandText = "CREATE TABLE tipopagamento (chavetipopagto int IDENTITY(1,1),descrtipo varchar(25),iterceiros char(1) DEFAULT N,padrao char(1) DEFAULT N,ordem int,status char(1),icheque char(1) DEFAULT N)"
            cmd_criatabela.ExecuteNonQuery()

            ' apoioecivil is not created here, so it must already exist. The new 'UN.ESTÁVEL' row
            ' gets ordem 7, and the existing row with codigo 4 gets a new descricao.
            cmd_altera.CommandText = "insert into apoioecivil (descricao,ordem) values ('UN.ESTÁVEL',7)"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "update apoioecivil set descricao='DESQUITADO' where codigo=4"
            cmd_altera.ExecuteNonQuery()

            ' 'MATRIZ' is the first row in the freshly created centrocusto, so it receives chave
            ' 1.
            cmd_altera.CommandText = "insert into centrocusto (codigo,nome) values ('001','MATRIZ')"
            cmd_altera.ExecuteNonQuery()

            cmd_altera.CommandText = "insert into tipolanca (codigo,descr) values (1,'CONTA PARCELADA')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipolanca (codigo,descr) values (2,'CHEQUE')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipolanca (codigo,descr) values (3,'CONTA SIMPLES')"
            cmd_altera.ExecuteNonQuery()

            ' All eight payment types are inserted with status 'A' and padrao 'S', and their ordem
            ' runs from 1 to 8 in insertion order. icheque is 'S' only for 'CHEQUE' and 'DEPÓSITO
            ' EM CHEQUE'.
            cmd_altera.CommandText = "insert into tipopagamento (descrtipo,iterceiros,padrao,ordem,status,icheque) values ('CHEQUE','N','S',1,'A','S')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipopagamento (descrtipo,iterceiros,padrao,ordem,status,icheque) values ('INTERNET BANKING','N','S',2,'A','N')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipopagamento (descrtipo,iterceiros,padrao,ordem,status,icheque) values ('DINHEIRO','N','S',3,'A','N')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipopagamento (descrtipo,iterceiros,padrao,ordem,status,icheque) values ('TRANSF. ENTRE CONTAS','N','S',4,'A','N')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipopagamento (descrtipo,iterceiros,padrao,ordem,status,icheque) values ('DEPÓSITO EM DINHEIRO','N','S',5,'A','N')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipopagamento (descrtipo,iterceiros,padrao,ordem,status,icheque) values ('DEPÓSITO EM CHEQUE','N','S',6,'A','S')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipopagamento (descrtipo,iterceiros,padrao,ordem,status,icheque) values ('DÉBITO AUTOMÁTICO','N','S',7,'A','N')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into tipopagamento (descrtipo,iterceiros,padrao,ordem,status,icheque) values ('CARTÃO DE DÉBITO','N','S',8,'A','N')"
            cmd_altera.ExecuteNonQuery()

            ' This is the first fornecedor row, so it gets codfor 1, and it is flagged indefinido
            ' 'S'. Option 100 in parametros_opcoes, inserted further down, names this 'NÃO
            ' INFORMADO' supplier as the default for new entries.
            cmd_altera.CommandText = "insert into fornecedor (fantasia,razao,indefinido) values ('NÃO INFORMADO','NÃO INFORMADO','S')"
            cmd_altera.ExecuteNonQuery()

            existeapoio = False

            'verifica se já existe uma entrada para o caixa da empresa na tabela dos apoios de banco

            cmd_verifica_apoio.Parameters("pcodigo").Value = 0
            ' The connection cannot run another command while this reader is open. That is why
            ' dr.Close follows before any further statement.
            dr = cmd_verifica_apoio.ExecuteReader
            If dr.Read Then
                existeapoio = True
            Else
                existeapoio = False
            End If

            dr.Close()

            ' If no row uses code 0, 'CAIXA' can take code 0 directly and the renumbering branch
            ' is skipped completely, so contascliente and seg_parcelas stay unchanged.
            If Not existeapoio Then
                cmd_altera.CommandText = "insert into apoiobanco (codigo,descricao) values (0,'CAIXA')"
                cmd_altera.ExecuteNonQuery()
            Else
                existeconta = True
                'inicia o processo de alteração para o caixa em 999-100=899, até achar uma possibilidade

                'prepar-se o comando update para alterar o apoioobanco
                cmd_atualiza_apoio.CommandText = "update apoiobanco set codigo=@pcodigo where codigo=0"
                ' The parameters are added inside this branch, which runs at most once per call.
                ' Each of these commands therefore ends up with exactly one parameter for its
                ' single placeholder, so OleDb's binding by position cannot mix them up.
                cmd_atualiza_apoio.Parameters.Add("pcodigo", OleDbType.Integer)

                'prepara-se o comando update para alterar as contas a receber de clientes
                cmd_atualiza_contasc.CommandText = "update contascliente set codbanco=@pcodbanco where codbanco=0"
                cmd_atualiza_contasc.Parameters.Add("pcodbanco", OleDbType.Integer)

                cmd_atualiza_seg_parcela.CommandText = "update seg_parcelas set codbanco=@pcodbanco where codbanco=0"
                cmd_atualiza_seg_parcela.Parameters.Add("pcodbanco", OleDbType.Integer)

                Dim num_banco As Integer
                Dim contador As Integer
                contador = 0
                ' Candidate codes run downward from 999. contador takes 0 through 100, so codes
                ' 999 to 899 are tried, 101 lookups in all, and the first code not found in
                ' apoiobanco is taken.
                Do
                    ' Example: if codes 999 and 998 exist in apoiobanco and 997 does not, the
                    ' third pass (contador 2) finds no row, and num_banco becomes 997.
                    cmd_verifica_apoio.Parameters("pcodigo").Value = 999 - contador
                    dr = cmd_verifica_apoio.ExecuteReader
                    If dr.Read Then
                        existeconta = True
                    Else
                        existeconta = False
                    End If
                    dr.Close()
                    If Not existeconta Then
                        ' The old code-0 row is moved to num_banco before the new CAIXA row is
                        ' inserted. In the reverse order, the update's "where codigo=0" would also
                        ' match the new CAIXA row and move it away from code 0.
                        num_banco = 999 - contador

                        cmd_atualiza_apoio.Parameters("pcodigo").Value = num_banco
                        cmd_atualiza_apoio.ExecuteNonQuery()

                        cmd_altera.CommandText = "insert into apoiobanco (codigo,descricao) values (0,'CAIXA')"
                        cmd_altera.ExecuteNonQuery()

                        'atualiza as contas a receber

                        'atualiza a tabela de contasclientes
                        cmd_atualiza_contasc.Parameters("pcodbanco").Value = num_banco
                        ' Rows in contascliente and seg_parcelas that referenced code 0 are
                        ' repointed to num_banco. This keeps them tied to the bank entry that was
                        ' just renumbered instead of the new CAIXA row. In the example above,
                        ' their codbanco goes from 0 to 997.
                        cmd_atualiza_contasc.ExecuteNonQuery()

                        cmd_atualiza_seg_parcela.Parameters("pcodbanco").Value = num_banco
                        cmd_atualiza_seg_parcela.ExecuteNonQuery()

                        ' Exit Do leaves existeconta False, and the check after the loop reads
                        ' that as a successful move.
                        Exit Do
                    End If
                    ' contador grows only after a taken candidate. After the pass for 899
                    ' (contador 100) it becomes 101, and the Until test ends the loop with
                    ' existeconta still True.
                    contador += 1
                Loop Until contador > 100
                ' existeconta is True here only when every code from 999 down to 899 was taken.
                ' The rollback undoes all work so far, including the version stamp and the new
                ' tables' inserts, and Return leaves before the outer Catch can run a second
                ' rollback.
                If existeconta Then
                    'quer dizer que deu 100 tentativas sem conseguir fazer a troca
                    trans.Rollback()
                    If cn.State = ConnectionState.Open Then
                        cn.Close()
                    End If
                    Return False
                End If
            End If

            ' On both paths above, code 0 in apoiobanco now belongs to the 'CAIXA' row. This
            ' current account therefore uses codbanco 0, is flagged caixa 'S' and gets ordem 1.
            cmd_altera.CommandText = "insert into contacorrente (nome,codbanco,agencia,conta,pessoa,cpf,cnpj,caixa,ordem) values ('CAIXA',0,'','','F','','','S',1)"
            cmd_altera.ExecuteNonQuery()

            ' grupoconta was just created and is empty, so these four groups receive chavegrupo 1
            ' to 4 in insertion order. The conta inserts below hard-code those keys, so changing
            ' the order here would move accounts to the wrong group.
            cmd_altera.CommandText = "insert into grupoconta (nomegrupo,ordem) values ('DESPESAS FIXAS',1)"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into grupoconta (nomegrupo,ordem) values ('DESPESAS DIVERSAS',2)"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into grupoconta (nomegrupo,ordem) values ('IMPOSTOS',3)"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into grupoconta (nomegrupo,ordem) values ('FUNCIONÁRIOS',4)"
            cmd_altera.ExecuteNonQuery()

            ' chavegrupo 1 ties these accounts to 'DESPESAS FIXAS'. By the same insertion order,
            ' keys 2, 3 and 4 below map to 'DESPESAS DIVERSAS', 'IMPOSTOS' and 'FUNCIONÁRIOS'.
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'ÁGUA')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'ALUGUEL')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'COMBUSTÍVEL')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'CONDOMÍNIO')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'CONTADOR')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'ESTACIONAMENTO')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'GARAGEM')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'INTERNET')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'LIMPEZA')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'LUZ')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'SEGURO')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'SITE')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'TELEFONE')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (1,'OUTRAS - DESP. FIXAS')"
            cmd_altera.ExecuteNonQuery()

            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (2,'CONSERVAÇÃO/MANUTENÇÃO')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (2,'CORREIO')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (2,'EQUIPAMENTOS')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (2,'MATERIAL DE ESCRITÓRIO')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (2,'MÓVEIS')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (2,'SOFTWARES')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (2,'OUTRAS - DESP. DIVERSAS')"
            cmd_altera.ExecuteNonQuery()

            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'COFINS')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'CONTRIBUIÇÃO SINDICAL')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'CONTRIBUIÇÃO SOCIAL')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'FGTS')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'GPS')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'IRPJ')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'ISS')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'PIS')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (3,'OUTRAS - IMPOSTOS')"
            cmd_altera.ExecuteNonQuery()

            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (4,'FUNCIONÁRIO 1')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (4,'FUNCIONÁRIO 2')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (4,'FUNCIONÁRIO 3')"
            cmd_altera.ExecuteNonQuery()
            cmd_altera.CommandText = "insert into conta (chavegrupo,descrconta) values (4,'OUTRAS - FUNCIONÁRIOS')"
            cmd_altera.ExecuteNonQuery()

            ' parametros_opcoes is not created here, so it must already exist. Options 90 and 100
            ' are both inserted with valor 'S'.
            cmd_altera.CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (90,'Exibir mensagem de confirmação após salvar um lançamento de contas a pagar','S')"
            cmd_altera.ExecuteNonQuery()

            cmd_altera.CommandText = "insert into parametros_opcoes (codigo,descricao,valor) values (100,'Deixar o fornecedor padrão dos lançamentos como NÃO INFORMADO','S')"
            cmd_altera.ExecuteNonQuery()

            ' Each help row maps a form name to a help page code. A listing form and its
            ' maintenance form often share one page; for example, frmContaCorrente and
            ' frmContaCorrenteManutencao both use '0185', and frmLojas and frmLojasManutencao both
            ' use '0184'.
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscarConta','0213','Buscar Conta')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscarFornecedor','0214','Buscar Fornecedor')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmContaCorrente','0185','Conta Corrente')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmContaCorrenteManutencao','0185','Conta Corrente - Manutenção')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmContaF','0220','Conta Corrente Fornecedor')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFormaPagamento','0189','Forma Pagamento')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFormaPagamentoManutencao','0189','Forma Pagamento - Manutenção')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFornecedores','0188','Fornecedores')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupos','0186','Grupos Contas')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGruposManutencao','0186','Grupos Contas - Manutenção')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmListarPlano','0190','Plano de Contas')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLojas','0184','Centro de Custo')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLojasManutencao','0184','Centro de Custo - Manutenção')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmManutencaoFornecedor','0188','Fornecedores - Manutençào')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoConta','0187','Contas')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoContaManutencao','0187','Contas - Manutenção')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTrocaGrupo','0219','Trocar Grupo')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFluxodeCaixa','0218','Fluxo de Caixa')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAcumuladoDia','0203','Pagar Acumulado por Dia')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAnual','0206','Pagas Anual')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmChequesEmitidos','0202','Cheques Emitidos')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaLancamento_consulta','0199','Consulta Lançamento')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaLancamento_operacao','0194','Editar Lançamento')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaPagar_consulta','0200','Consulta a Pagar')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaPagar_operacao','0195','Consulta Contas a Pagar - Baixa')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaPagas_consulta','0201','Consulta Contas Pagas')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaPagas_operacao','0196','Estornar Baixa')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDetalheLancamento','0210','Detalhes do Lançamento')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDetalhePagamento','0211','Detalhes  do Pagamento')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGraficoAnual','0209','Gráfico Anual')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGraficoConta','0208','Gráfico Conta')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGraficoGrupo','0207','Gráfico Grupo de Conta')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPagasCheque','0212','Detalhes do Cheque')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmQuinzenal','0205','A pagar 15 Dias')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSemanal','0204','A Pagar Semanal')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBaixarConta','0215','Baixar Conta')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCalcular','0216','Calcular Valor')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComplementar','0217','Complementar Baixa')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEstornoMultiplo','0221','Estorno de Pagamento Múltiplo')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLancarCheque','0192','Compras com Cheque')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLancarConta','0191','Contas Parceladas')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLancarSimples','0193','Lançamentos Simples')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMultiplos_cheque','0197','Pagamentos Múltiplos Cheque')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMultiplos_generico','0198','Pagamentos Múltiplos Genérico')"
            cmd_help.ExecuteNonQuery()

            ' Both document-type forms for payables point to the same page, '0222'.
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoDocumentoDigital_ContasPagar','0222','Tipo Doc Digital - Contas a Pagar')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDocDigitalManutencao_ContasPagar','0222','Tipo Doc Digital Manutenção - Contas a Pagar')"
            cmd_help.ExecuteNonQuery()

            ' The two commission forms get their own pages, '0224' and '0225'. They are the last
            ' rows written before the commit.
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoEmissao','0224','Comissao por Emissao')"
            cmd_help.ExecuteNonQuery()
            cmd_help.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoEmissaoRecibo','0225','Comissao por Emissao - Recibo')"
            cmd_help.ExecuteNonQuery()

            ' The commit comes before cn.Close. Closing the connection while the transaction is
            ' still pending would roll it back instead of keeping the changes.
            trans.Commit()

            cn.Close()

            Return True
        Catch ex As Exception
            ' Rollback undoes the statements already run in trans. cn is then closed only if it is
            ' still open, and the caller gets False.
            trans.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function
End Class
