Partial Public Class frmAtualizacao
    Inherits Form


    ''' <summary>
    ''' Runs the whole upgrade to the version in wc_versaotroca as one transaction on cn. It returns
    ''' True only after Commit. It returns False if cn cannot be opened or if any statement fails,
    ''' and in that case the transaction is rolled back and the exception is discarded, so callers
    ''' learn nothing beyond False. The create table statements have no existence check, so a second
    ''' run against an already upgraded database throws on its first create table and ends with
    ''' False.
    ''' </summary>
    Public Function atualiza_versao_352_400(ByVal wc_versaotroca As String) As Boolean
        ''MOVI FICHA DE CLIENTES PARA ESTA ROTINA
        Dim tabelaclientes As New DataSet
        ' Prepares the DataSet table that the client read fills later. The Fill uses
        ' Tables("clientes") by name.
        Criar_Tabela("clientes", tabelaclientes)

        ' cmdsegcliente is built once, before the transaction exists, and reused for every client
        ' in the read loop near the end. Only the two parameter values change between executions,
        ' so the SQL text and the parameter list are set up a single time. It is attached to the
        ' transaction with the other commands, and that must happen before its first
        ' ExecuteNonQuery.
        Dim cmdsegcliente As New OleDb.OleDbCommand
        cmdsegcliente.Connection = cn
        ' OleDb binds parameters by position, not by name. pcodigocliente must therefore stay
        ' added before pcodcli, matching the order in which the two placeholders appear in this
        ' SQL. Swapping the Add calls would write the client number into the wrong place.
        cmdsegcliente.CommandText = "update clientes set codigocliente=@pcodigocliente where codcli=@pcodcli"
        cmdsegcliente.Parameters.Add("pcodigocliente", OleDb.OleDbType.VarChar)
        cmdsegcliente.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)

        ' Reads every client with no filter, so every client receives a codigocliente.
        Dim cmdlercliente As New OleDb.OleDbCommand
        cmdlercliente.Connection = cn
        ' The codcli values selected here are the only data the client loop needs. Each one is
        ' both the value passed to strzeron for codigocliente and the key of the row that update
        ' targets.
        cmdlercliente.CommandText = "select codcli from clientes"

        ' The update has no where clause, so every row in parametros receives the same version
        ' text. With one parametros row, that row holds wc_versaotroca after Commit. With several
        ' rows, all of them do.
        Dim cmdalterversao As New OleDb.OleDbCommand
        cmdalterversao.Connection = cn
        cmdalterversao.CommandText = "update parametros set versao=@pversao"
        ' The version value is bound once here, before the transaction. The update itself runs
        ' only as the final step.
        cmdalterversao.Parameters.Add("pversao", OleDb.OleDbType.VarChar)
        ' The value is whatever the caller passes, bound as VarChar. The method does not inspect,
        ' trim or validate it before writing it to parametros.
        cmdalterversao.Parameters("pversao").Value = wc_versaotroca

        ' The four commands below are grouped by role only. cmdtabelas runs the create table
        ' statements, cmdalter adds columns and runs the digital_doc inserts, cmdhelp serves the
        ' help table, and cmddados runs the remaining data statements plus the late alter and drop
        ' statements. Each gets a fresh CommandText before every ExecuteNonQuery, so any of them
        ' could run any statement. What they must share is cn and the transaction.
        Dim cmdalter As New OleDb.OleDbCommand
        cmdalter.Connection = cn


        Dim cmdtabelas As New OleDb.OleDbCommand
        cmdtabelas.Connection = cn

        ' cmdhelp touches only the help table. It runs one delete that empties the table and then
        ' one insert per form, and it reaches them only after every schema and data step before it
        ' has succeeded.
        Dim cmdhelp As New OleDb.OleDbCommand
        cmdhelp.Connection = cn

        ' cmddados carries most statements in the upgrade. Because its CommandText is overwritten
        ' each time, nothing is batched: each statement is a separate round trip, and the first
        ' one that throws stops everything after it.
        Dim cmddados As New OleDb.OleDbCommand
        cmddados.Connection = cn


        ' abrir_cn may leave cn open before it throws. It is closed here so a failed open does not
        ' keep it held, and False is returned before any transaction exists.
        Try
            abrir_cn()
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

        ' Declared outside both Try blocks so the final Catch can reach it. It is assigned only
        ' after abrir_cn succeeds, and the method returns before the second Try when the open
        ' fails, so the Catch never sees it unassigned.
        Dim transacao As OleDb.OleDbTransaction

        ' The transaction begins only after the open succeeded, so the Catch at the end always has
        ' a transaction to roll back.
        transacao = cn.BeginTransaction

        'associar todas as transacoes
        cmdalterversao.Transaction = transacao
        ' Every command executed while this transaction is pending must carry it. An OleDb command
        ' run on a connection that has a pending local transaction, but whose own Transaction is
        ' not set, throws InvalidOperationException. A command added to this method needs the same
        ' assignment here, before its first execution.
        cmdtabelas.Transaction = transacao 'criar tabelas
        cmdalter.Transaction = transacao  'alterar campos
        cmdhelp.Transaction = transacao
        cmddados.Transaction = transacao
        cmdsegcliente.Transaction = transacao
        cmdlercliente.Transaction = transacao
        ' Declared here but given an adapter only inside the Try, just before the client read. No
        ' statement before that point needs it.
        Dim dalercli As OleDb.OleDbDataAdapter


        ' A single Try covers every step, so the first statement that throws jumps straight to the
        ' Catch and nothing after it runs. The steps are ordered by dependency. Lookup tables are
        ' created and filled before existing tables get columns that point at their codes, columns
        ' are added before they are filled, and old columns are dropped only after their values
        ' were copied.
        Try
            ''CRIAR CONTROLE DE OPERACAO DA PROPOSTA
            cmdtabelas.CommandText = "create table apoiooperacaoproposta (codigo int primary key,descricao varchar(20))"
            ' Codes here are written explicitly, not generated, so each description keeps its
            ' number whatever order the rows are inserted in. Uniqueness is enforced only on
            ' codigo, not on descricao.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiooperacaoproposta (codigo,descricao) values (1,'NOVO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiooperacaoproposta (codigo,descricao) values (2,'ALTERAÇÃO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiooperacaoproposta (codigo,descricao) values (3,'NOVO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiooperacaoproposta (codigo,descricao) values (4,'RENOVAÇÃO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiooperacaoproposta (codigo,descricao) values (5,'ENDOSSO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiooperacaoproposta (codigo,descricao) values (6,'CANCELAMENTO')"
            cmddados.ExecuteNonQuery()

            ''CONTROLE DA BANDEIRA DE CARTÃO
            cmdtabelas.CommandText = "create table apoiobandeiracartao (codigo int identity(1,1) primary key,descricao varchar(25))"
            ' codigo is an identity starting at 1, so the five brands get codes 1 to 5 in
            ' insertion order: the first insert below becomes 1 and the last becomes 5. Because
            ' the table is created fresh in each run, adding a brand in the middle of this list
            ' would renumber every brand after it.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiobandeiracartao (descricao) values ('VISA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiobandeiracartao (descricao) values ('MASTERCARD')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiobandeiracartao (descricao) values ('AMERICAN EXPRESS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiobandeiracartao (descricao) values ('DINERS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiobandeiracartao (descricao) values ('PORTO SEGURO VISA')"
            ' This fifth insert is the last brand added here, so it holds codigo 5. Any row
            ' inserted into apoiobandeiracartao afterwards continues the identity from 6.
            cmddados.ExecuteNonQuery()

            ''CRIAR TABELA DE CARTÕES DO CLIENTE
            cmdtabelas.CommandText = "create table cartoescliente (chave int identity(1,1) primary key,codcli int,codbandeira int, ncartao varchar(20),validade varchar(5),obs varchar(20))"
            ' cartoescliente stores card data per client. codcli and codbandeira are plain int
            ' columns with no declared foreign keys, so a row may name a client or brand that does
            ' not exist. Its ncartao, validade and obs widths, 20, 5 and 20, equal those of
            ' ncartao, validadecartao and obscartao added to seg_parcelas further down, so a card
            ' value fits in either table.
            cmdtabelas.ExecuteNonQuery()

            ''CRIAR TABELA DE CODIGOS DA SUSEP
            cmdtabelas.CommandText = "create table seguradoras_susep (chcodsusep int identity(1,1) primary key,codigosusep varchar(5),nomesusep varchar(20))"
            ' chcodsusep is the generated key, and codigosusep itself gets no unique or primary
            ' key constraint, so the schema does not stop two rows from sharing a code. Every code
            ' the seguradoras updates further down write, '00000' included, is one of the codes
            ' inserted into this table.
            cmdtabelas.ExecuteNonQuery()
            ' This row goes in first, so on the new table it holds chcodsusep 1. The whole list
            ' adds 100 rows, keyed 1 to 100 in insertion order.
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('00000','INDETERMINADO')"
            cmddados.ExecuteNonQuery()

            ' nomesusep is varchar(20), and several names in this list are exactly 20 characters
            ' long. A longer name added here would not fit the column.
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06513','ACE SEGURADORA')"
            ' codigosusep is text, so a leading zero, as in '00515', is stored as written. As a
            ' number it would become 515 and would no longer equal the five-character strings
            ' written to seguradoras.codigosusep.
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('00515','AGF SAÚDE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('08737','AIG BRASIL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06467','ALFA SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05045','ALIANÇA DA BAHIA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06785','ALIANÇA DO BRASIL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05177','ALLIANZ')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05819','AMERICAN LIFE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06777','APS SEGURADORA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('02143','ASSURANT')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05533','ATLÂNTICA SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06998','ÁUREA SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05355','AZUL SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05274','BANESTES SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05231','BCS SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('01414','BERKLEY SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05312','BRADESCO AUTO/RE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06866','BRADESCO PREVIDÊNCIA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05711','BRADESCO SAÚDE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05444','BRADESCO SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('04707','BRASILPREV')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05622','BRASILSAÚDE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06181','BRASILVEÍCULOS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('02119','BVA SEGUROS')"
            cmddados.ExecuteNonQuery()

            ' Rows are listed alphabetically in blocks by initial letter. Nothing in this method
            ' reads chcodsusep, since seguradoras stores codigosusep instead, so moving a row
            ' within this list changes only the chcodsusep number that row receives.
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05631','CAIXA SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('08141','CAIXA VIDA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06548','CARDIF')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06017','CENTAURO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05011','CHUBB DO BRASIL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06246','CIA. SAÚDE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06122','CIGNA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06912','CONAPP')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05053','CONFIANÇA SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06688','COSESP')"
            cmddados.ExecuteNonQuery()

            ' Each insert is its own statement and round trip. If one fails, for example because a
            ' name is longer than 20 characters, the Catch rolls the transaction back, the rows
            ' already inserted in it are discarded, and the method returns False.
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05690','EXCELSIOR')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05002','FEDERAL DE SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('01147','FEDERAL VIDA')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05908','GENERALI')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06696','GERLING')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06955','GRALHA AZUL')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06572','HDI SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06106','HSBC SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('04740','HSBC VIDA')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05142','ICATU')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05843','INDIANA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06173','INVESTPREV')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05321','ITAUSEG')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('00884','ITAUSEG SAÚDE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05215','ITAUVIDA')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05436','J. MALUCELLI')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06360','KYOEI')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05185','LIBERTY')"
            cmddados.ExecuteNonQuery()

            ' Codes inserted here reappear verbatim in the seguradoras updates further down. For
            ' example, '05665' is inserted here and later written to the seguradoras row whose
            ' descricao the matching update names. Both sides must carry identical five-character
            ' text for the link to hold.
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05665','MAPFRE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('04561','MAPFRE NOSSA CAIXA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06238','MAPFRE VERA CRUZ')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06858','MARES-MAPFRE')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05720','MARÍTIMA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('00477','MARÍTIMA SAÚDE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06084','MBM SEGURADORA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06351','METLIFE BRASIL')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05495','MINAS BRASIL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06157','MINAS-BRASIL VIDA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06602','MITSUI SUMITOMO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('02101','MONGERAL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06131','MUTUAL SEGUROS')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05754','NOBRE SEGUROS')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06980','NOTRE DAME')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06653','PANAMERICANA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06041','PARANASEG')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05886','PORTO SEGURO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('00582','PORTO SEGURO SAÚDE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06033','PORTO VIDA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05193','PREVIDÊNCIA DO SUL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05282','PRUDENTIAL DO BRASIL')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05941','QBE BRASIL')"
            cmddados.ExecuteNonQuery()

            ' Values are written into the SQL as literals, not parameters. Characters such as '&'
            ' and '/' need nothing special. A name containing an apostrophe would have to be
            ' written with the apostrophe doubled, otherwise the statement fails and the whole
            ' upgrade rolls back.
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('03816','REAL TOKIO MARINE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06751','ROYAL & SUNALLIANCE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06921','RURAL')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('01007','SABEMI')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('09938','SAFRA VIDA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05118','SALIC')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05070','SANTANDER SEGUROS')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('00043','SAÚDE S/A')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06335','SBCE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('02763','SECREB')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06831','SINAF')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06220','SULASEG')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05878','SULINA SEGURADORA')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05151','TOKIO MARINE BRASIL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06190','TOKIO MARINE SEGUROS')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06769','UBF SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05983','UNIBANCO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('00361','UNIBANCO AIG SAÚDE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('05096','UNIBANCO AIG VIDA')"
            cmddados.ExecuteNonQuery()


            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06947','UNIMED')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('00701','UNIMED SAÚDE')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06378','VIDA SEGURADORA')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06416','YASUDA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into seguradoras_susep (codigosusep,nomesusep) values ('06203','ZURICH SEGUROS')"
            ' This is the last row added to seguradoras_susep. No later step in this method writes
            ' to that table again, and seguradoras refers to it only by the codigosusep text.
            cmddados.ExecuteNonQuery()

            ''CRIAR TABELA DE LICENCAS
            cmdtabelas.CommandText = "create table apoiolicencia (codigo int primary key,descricao varchar(10))"
            ' Codes are explicit, 1 and 2. descricao is varchar(10), and the longer value,
            ' 'AUTOMÓVEL', is 9 characters, so a longer licence description would need the column
            ' widened.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiolicencia (codigo,descricao) values (1,'AUTOMÓVEL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiolicencia (codigo,descricao) values (2,'CAMINHÃO')"
            cmddados.ExecuteNonQuery()

            ''CRIAR TABELA DE PROFISSÃO
            ''Classificação Brasileira de Ocupações - www.mtecbo.gov.br
            cmdtabelas.CommandText = "create table apoioprofissao (codigo int identity(1,1) primary key,descricao varchar(60))"
            ' Forty-five professions are inserted, so codigo runs from 1 ('INDEFINIDO') to 45
            ' ('VETERINÁRIO') in insertion order. The table is created new in this run, so the
            ' identity starts at 1 and no earlier rows shift the numbering.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('INDEFINIDO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ADMINISTRADOR DE EMPRESA')"
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ADVOGADO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ANALISTA DE SISTEMA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ARQUITETO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ATOR')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('BANCÁRIO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('CABELEIREIRO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('CONSULTOR')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('CORRETOR DE IMÓVEIS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('CORRETOR DE SEGUROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('CORRETOR DE VALORES')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('DENTISTA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('DESIGNER')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('EMPRESÁRIO COMÉRCIO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('EMPRESÁRIO INDÚSTRIA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('EMPRESÁRIO SERVIÇOS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ENFERMEIRO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ENGENHEIRO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ESTAGIÁRIO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('ESTETICISTA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('FARMACÊUTICO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('FISIOTERAPEUTA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('FONOAUDIÓLOGO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('FOTÓGRAFO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('FUNCIONÁRIO EMPRESA PRIVADA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('FUNCIONÁRIO PÚBLICO ESTADUAL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('FUNCIONÁRIO PÚBLICO FEDERAL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('FUNCIONÁRIO PÚBLICO MUNICIPAL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('JORNALISTA/RADIALISTA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('MECÂNICO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('MÉDICO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('METALÚRGICO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('MILITAR')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('MOTORISTA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('NUTRICIONISTA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('POLICIAL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('PROFESSOR (ED FÍSICA/PERSONAL TRAINER)')"
            cmddados.ExecuteNonQuery()
            ' This is the longest description in the profession list, at 45 characters. It fits
            ' the varchar(60) column with room to spare.
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('PROFESSOR (ENSINO BÁSICO/MÉDIO/FUND/SUPERIOR)')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('PSICÓLOGO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('PUBLICITÁRIO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('REPRESENTANTE COMERCIAL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('SECRETÁRIA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('VENDEDOR')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioprofissao (descricao) values ('VETERINÁRIO')"
            ' 'VETERINÁRIO' is the 45th insert, so it gets codigo 45. A profession appended after
            ' it would get 46 and leave every existing code unchanged, including the 1 given to
            ' existing clients in clientes.profissao.
            cmddados.ExecuteNonQuery()

            ''CRIAR TABELA DE RAMO DE ATIVIDADE (SISTEMA AVISA)
            cmdtabelas.CommandText = "create table apoioatividade (codigo int identity(1,1) primary key,descricao varchar(60))"
            ' Fifty-seven activities are inserted, codes 1 ('INDEFINIDO') to 57 ('USINAS
            ' ACUCAREIRAS') in insertion order. Unlike the profession list, these descriptions are
            ' written without accents, so lookups by text must use the unaccented spelling.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('INDEFINIDO')"
            cmddados.ExecuteNonQuery()
            ' The longest descriptions in this list, this one among them, are 46 characters,
            ' within the varchar(60) column.
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('ADMINISTRACAO,EMPREENDIMENTOS E REPRESENTACOES')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('AGROPECUARIA E AGRICOLA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('ALIMENTICIO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('ATACADO E VAREJO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('AUTO ESCOLA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('BANCOS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('CERAMICA, PISOS, AZULEJOS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('COLETORES DE LIXO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('COMERCIO AUTOMOVEIS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('COMERCIO DE PLASTICOS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('COMERCIO DE SUCATAS, FERRO, ACO, METAIS, ETC')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('CONFECCOES (COMERCIO DE ROUPAS, OUTROS)')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('CONSTRUTORA / TERRAPLENAGEM')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('CORRETORAS (SEGUROS/BOLSA DE VALORES/OUTROS)')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('DISTRIBUIDORA DE BEBIDAS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('DISTRIBUIDORA DE GAS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('DISTRIBUIDORA DE VIDROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('EDITORAS / GRAFICAS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('EMBALAGENS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('ENGENHARIA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('ESCOLA, COLEGIO, FACULDADE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('FERTILIZANTES')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('FLORICULTURA (FLORES, PLANTAS, ETC)')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('HORTIFRUTIGRANJEIRO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('IGREJAS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('IMPORTACAO E EXPORTACAO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('INDUSTRIA E COMERCIO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('INDUSTRIA METALURGICA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('INDUSTRIA TEXTIL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('INFORMATICA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('LABORATORIOS (FARMACEUTICOS, QUIMICOS E OUTROS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('LATICINIOS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('LOCADORA BALCAO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('LOCADORA COM CONTRATO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('MATERIAL DE CONSTRUCAO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('MINERACAO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('MOVEIS (COMERCIO DE MOVEIS, LOJAS))')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('ONIBUS DE TURISMO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('ORGAO PUBLICO (EXCLUINDO PREFEITURAS)')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('OUTROS RAMOS')"
            ' 'OUTROS RAMOS' becomes code 41. It is a separate entry from 'INDEFINIDO' at code 1,
            ' which is the value existing clients receive in ramoatividade.
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('PAPEL E CELULOSE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('PESSOA FISICA')"
            ' 'PESSOA FISICA' is the 43rd insert and so holds code 43. It is an ordinary activity
            ' entry here, with no link to the clientes.pessoa column.
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('PNEUS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('PREFEITURA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('PRODUTOS QUIMICOS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('PUBLICIDADE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('RADIO, TELEVISAO E JORNAL')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('SEGURADORAS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('SEGURANCA E VIGILANCIA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('SINDICATOS, COOPERATIVAS E ASSOCIACOES')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('SUPERMERCADOS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('TELECOMUNICACOES')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('TRANSPORTADORAS/DISTRIBUIDORA DIVERSAS')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('TRANSPORTES DE VALORES')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('TURISMO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioatividade (descricao) values ('USINAS ACUCAREIRAS')"
            ' 'USINAS ACUCAREIRAS' is the 57th and last insert, so any activity added later by
            ' other code starts at 58.
            cmddados.ExecuteNonQuery()


            ''CRIAR TABELA DE COMISSÕES ADIANTADA
            cmdtabelas.CommandText = "create table apoiocomissaoad (codigo varchar(01) primary key,descricao varchar(3))"
            ' codigo varchar(01) is a one-character key, 'N' or 'S'. descricao varchar(3) fits
            ' 'NÃO' exactly, counting the accented letter as one character.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoad (codigo,descricao) values ('N','NÃO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoad (codigo,descricao) values ('S','SIM')"
            cmddados.ExecuteNonQuery()

            ''CRIAR TABELA DE COMISSÕES DIVIDIDA
            cmdtabelas.CommandText = "create table apoiocomissaodivide (codigo varchar(01) primary key,descricao varchar(3))"
            ' Same shape and rows as apoiocomissaoad, but a separate table, so either list can
            ' change without affecting the other.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaodivide (codigo,descricao) values ('N','NÃO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaodivide (codigo,descricao) values ('S','SIM')"
            cmddados.ExecuteNonQuery()

            ''OUTRO FORMATO PARA A QUANTIDADE
            cmdtabelas.CommandText = "create table apoiocomissaoqtd (codigo tinyint primary key,descricao varchar(5))"
            ' codigo is tinyint, and the values 0 to 12 fit its range. Code 0 is 'LIVRE', and
            ' codes 1 to 12 carry their own number as two-digit text: for example, 5 has descricao
            ' '05'.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (0,'LIVRE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (1,'01')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (2,'02')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (3,'03')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (4,'04')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (5,'05')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (6,'06')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (7,'07')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (8,'08')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (9,'09')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (10,'10')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (11,'11')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaoqtd (codigo,descricao) values (12,'12')"
            cmddados.ExecuteNonQuery()

            ''CRIAR TABELA DE COMISSOES POR TIPO
            cmdtabelas.CommandText = "create table apoiocomissaotipo (codigo varchar(01) primary key,descricao varchar(12))"
            ' The letters are codes, not initials of every description: 'E' is 'ESGOTAMENTO' but
            ' 'F' is 'PARCELADA'. 'ESGOTAMENTO' is 11 characters, inside the 12 allowed for
            ' descricao.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaotipo (codigo,descricao) values ('E','ESGOTAMENTO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiocomissaotipo (codigo,descricao) values ('F','PARCELADA')"
            cmddados.ExecuteNonQuery()

            ''STATUS DO RETORNO DA PENDENCIA
            cmdtabelas.CommandText = "create table apoiostatuspendencia (codigo int primary key,descricao varchar(20))"
            ' This table and apoiostatuspendenciareal number the same words differently. 'NOVO' is
            ' 0 here and 1 there, 'EM ANDAMENTO' is 1 here and 2 there, while 'FECHADO' is 3 in
            ' both. Codes 2 and 4 exist only here. A code taken from one table does not mean the
            ' same status in the other.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiostatuspendencia (codigo,descricao) values (0,'NOVO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiostatuspendencia (codigo,descricao) values (1,'EM ANDAMENTO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiostatuspendencia (codigo,descricao) values (2,'NOVO/EM ANDAMENTO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiostatuspendencia (codigo,descricao) values (3,'FECHADO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiostatuspendencia (codigo,descricao) values (4,'TODOS')"
            cmddados.ExecuteNonQuery()

            ''STATUS DAS ETAPAS REAL DA PENDENCIA
            cmdtabelas.CommandText = "create table apoiostatuspendenciareal (codigo int primary key,descricao varchar(20))"
            ' Codes 1 to 3 are explicit, so each step keeps its number regardless of insert order.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiostatuspendenciareal (codigo,descricao) values (1,'NOVO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiostatuspendenciareal (codigo,descricao) values (2,'EM ANDAMENTO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiostatuspendenciareal (codigo,descricao) values (3,'FECHADO')"
            cmddados.ExecuteNonQuery()

            ''TABELAS DA AGENDA TELEFONICA
            cmdtabelas.CommandText = "create table tel_cab (chcabtel int identity(1,1) primary key,nome varchar(60),contato varchar(60),obs varchar(100))"
            ' Each header row gets its chcabtel from the identity, starting at 1 on this new
            ' table. nome, contato and obs hold up to 60, 60 and 100 characters.
            cmdtabelas.ExecuteNonQuery()
            ' chcabtel links a phone row to its tel_cab header, but no foreign key is declared.
            ' Deleting a header leaves its tel_det rows in place unless other code removes them.
            cmdtabelas.CommandText = "create table tel_det (chdettel int identity(1,1) primary key,chcabtel int,tipofone int,fone varchar(30),obs varchar(100))"
            ' tipofone is a plain int, and this method creates no lookup table for it. fone is
            ' text up to 30 characters, so spaces and punctuation can be stored as entered.
            cmdtabelas.ExecuteNonQuery()

            ''TABELA DE RENDA
            cmdtabelas.CommandText = "create table apoiorenda (codigo int identity(1,1) primary key,descricao varchar(30))"
            ' Only descriptions are stored. The income limits exist solely as text such as 'ATÉ R$
            ' 2.500,00', with no numeric columns. The longest description, 'DE R$ 5.000,01 A R$
            ' 10.000,00', is 29 characters in a varchar(30).
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiorenda (descricao) values ('NÃO INFORMADO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiorenda (descricao) values ('SEM RENDA')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiorenda (descricao) values ('ATÉ R$ 2.500,00')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiorenda (descricao) values ('DE R$ 2.500,01 A R$ 5.000,00')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiorenda (descricao) values ('DE R$ 5.000,01 A R$ 10.000,00')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoiorenda (descricao) values ('ACIMA DE R$ 10.000,00')"
            cmddados.ExecuteNonQuery()


            ''TABELA DE CONTA OU CARTÃO DO CLIENTE 
            cmdtabelas.CommandText = "create table apoioformapagcmp (codigo char(1) primary key,descricao varchar(30))"
            ' codigo is char(1) with explicit letters. The three codes are exactly the values
            ' apoioformapag.tipodedado receives further down: 'N' from the blanket update, and 'B'
            ' or 'C' from the two description matches.
            cmdtabelas.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioformapagcmp (codigo,descricao) values ('B','DADOS DE CONTA CORRENTE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioformapagcmp (codigo,descricao) values ('C','DADOS DE CARTÃO DE CRÉDITO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into apoioformapagcmp (codigo,descricao) values ('N','NENHUM')"
            cmddados.ExecuteNonQuery()


            ''INCLUIR CAMPOS EM TABELAS EXISTENTES
            ''CARACTER
            cmdalter.CommandText = "alter table apoiotipoproposta add endosso varchar(1)"
            cmdalter.ExecuteNonQuery()
            ' Only codtipoproposta 1 to 4 receive a value: 1 and 2 get 'N', 3 gets 'E', 4 gets
            ' 'C'. The column has no default, so any other proposal type row stays null.
            cmddados.CommandText = "update apoiotipoproposta set endosso='N' where codtipoproposta=1 or codtipoproposta=2"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update apoiotipoproposta set endosso='E' where codtipoproposta=3"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update apoiotipoproposta set endosso='C' where codtipoproposta=4"
            cmddados.ExecuteNonQuery()


            ''incluir em forma de pagamento quais dados serao solcitados para pagamento
            cmdalter.CommandText = "alter table apoioformapag add tipodedado varchar(1)"
            ' tipodedado is a one-letter code added without a default. The blanket update just
            ' below gives existing rows a value. Rows inserted later hold null unless their own
            ' insert sets it.
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update apoioformapag set tipodedado='N'"
            cmddados.ExecuteNonQuery()
            ' Order matters: the blanket 'N' above runs first, then these exact-description
            ' updates override it. A payment form spelled any other way, for example without the
            ' accent, stays 'N'. 'B' and 'C' match the codes of the new apoioformapagcmp table.
            cmddados.CommandText = "update apoioformapag set tipodedado='B' where descricao='DÉBITO'"  ''conta corrente
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update apoioformapag set tipodedado='C' where descricao='CARTÃO'"
            cmddados.ExecuteNonQuery()

            ''NÚMERICO
            cmdalter.CommandText = "alter table seg_parcelas add codbandeira int default 0"
            ' The default 0 applies to rows inserted later. 0 matches no apoiobandeiracartao code,
            ' because that identity starts at 1.
            cmdalter.ExecuteNonQuery()
            ' The explicit update puts 0 in every existing row, so those rows hold it whatever the
            ' engine did with the default when the column was added. The same add-then-update
            ' pattern repeats for most columns below.
            cmddados.CommandText = "update seg_parcelas set codbandeira=0"
            cmddados.ExecuteNonQuery()

            ''CARACTER
            cmdalter.CommandText = "alter table seg_parcelas add ncartao varchar(20)"
            cmdalter.ExecuteNonQuery()
            ' ncartao has no default, so only the rows that exist now get ''. Rows inserted later
            ' without a value hold null.
            cmddados.CommandText = "update seg_parcelas set ncartao=''"
            cmddados.ExecuteNonQuery()

            ' validadecartao is five characters wide, the same as cartoescliente.validade, so a
            ' value copied between the two fits.
            cmdalter.CommandText = "alter table seg_parcelas add validadecartao varchar(5)"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_parcelas set validadecartao=''"
            cmddados.ExecuteNonQuery()

            ' obscartao holds at most 20 characters, like cartoescliente.obs. Existing rows get ''
            ' from the update that follows.
            cmdalter.CommandText = "alter table seg_parcelas add obscartao varchar(20)"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_parcelas set obscartao=''"
            cmddados.ExecuteNonQuery()

            ''SEGURADORAS COMISSAO
            cmdalter.CommandText = "alter table seguradorascomissao add percentualiss single"
            ' single is a floating-point type. Every existing commission row starts at 0 through
            ' the update below, and this column has no default for rows inserted later.
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seguradorascomissao set percentualiss=0"
            cmddados.ExecuteNonQuery()

            ''CODIGO SUSEP
            cmdalter.CommandText = "alter table seguradoras add codigosusep varchar(5)"
            ' varchar(5) matches seguradoras_susep.codigosusep, so any code from that table fits
            ' here without truncation.
            cmdalter.ExecuteNonQuery()
            ' Every insurer first gets '00000', the code of the 'INDETERMINADO' row inserted into
            ' seguradoras_susep above. Names the updates below do not match keep '00000', so each
            ' insurer still resolves to a row in seguradoras_susep.
            cmddados.CommandText = "update seguradoras set codigosusep='00000'"
            cmddados.ExecuteNonQuery()

            ' Matches are exact comparisons on seguradoras.descricao, with the spellings used in
            ' that table. These spellings differ from the nomesusep spellings in
            ' seguradoras_susep, so only codigosusep links the two tables, not the name. An
            ' insurer whose description differs even in accents or spacing stays at '00000'.
            cmddados.CommandText = "update seguradoras set codigosusep='06467' where descricao='ALFA'"
            ' An update whose descricao matches no insurer affects zero rows and raises no error,
            ' so a missing insurer does not stop the upgrade. If two insurers share a description,
            ' both get the code.
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05177' where descricao='ALLIANZ'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05355' where descricao='AZUL'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05312' where descricao='BRADESCO SEGUROS'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06181' where descricao='BRASIL VEICULOS'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05631' where descricao='CAIXA SEGUROS'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05011' where descricao='CHUBB'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05053' where descricao='CONFIANCA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05908' where descricao='GENERALLI'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06572' where descricao='HDI SEGUROS'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06106' where descricao='HSBC SEGUROS'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05843' where descricao='INDIANA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05321' where descricao='ITAU'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05185' where descricao='LIBERTY PAULISTA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05665' where descricao='MAPFRE'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05720' where descricao='MARITIMA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06351' where descricao='METLIFE'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05495' where descricao='MINAS-BRASIL'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06602' where descricao='MITSUI SUMITOMO'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05754' where descricao='NOBRE SEGURADORA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05886' where descricao='PORTO SEGURO'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05193' where descricao='PREVIDENCIA DO SUL'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='03816' where descricao='REAL SEGURADORA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06751' where descricao='ROYAL E SUNALLIANCE'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05070' where descricao='SANTANDER'"
            cmddados.ExecuteNonQuery()
            ' This update writes '00000', the value the blanket update already gave every insurer,
            ' so the matched row stays on the 'INDETERMINADO' code.
            cmddados.CommandText = "update seguradoras set codigosusep='00000' where descricao='SOMA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05118' where descricao='SUL AMERICA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06190' where descricao='TOKIO MARINE'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='05983' where descricao='UNIBANCO AIG'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06947' where descricao='UNIMED'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06378' where descricao='VIDA SEGURADORA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06416' where descricao='YASUDA'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seguradoras set codigosusep='06203' where descricao='ZURICH'"
            ' Thirty-three description matches run in all. Each row has one descricao, so no row
            ' is matched twice, and each update writes a fixed value. Their order among themselves
            ' therefore does not matter; they only have to come after the blanket '00000' update.
            cmddados.ExecuteNonQuery()

            ''SEG_ITENSAUTO  CARRO ZERO  BLIDADO
            cmdalter.CommandText = "alter table seg_itensauto add zerovf bit default false"
            ' Existing rows are set to false first, then only rows with zero exactly 'S' become
            ' true. Null, 'N' or any other value ends up false.
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_itensauto set zerovf=false"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seg_itensauto set zerovf=true where zero='S'"
            cmddados.ExecuteNonQuery()

            ' Same mapping as zerovf: only blindado exactly 'S' becomes true, everything else
            ' false.
            cmdalter.CommandText = "alter table seg_itensauto add blindadovf bit default false"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seg_itensauto set blindadovf=false"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update seg_itensauto set blindadovf=true where blindado='S'"
            cmddados.ExecuteNonQuery()

            ' Existing invoices get an empty string instead of null in the new observation column.
            cmdalter.CommandText = "alter table faturas add obsfatura varchar(30)"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update faturas set obsfatura=''"
            cmddados.ExecuteNonQuery()

            ' apoioprofissao is created earlier in this same upgrade with identity(1,1), and
            ' 'INDEFINIDO' is its first insert, so that row holds codigo 1. The default of 1 plus
            ' the explicit backfill point every existing client at 'INDEFINIDO'. Reordering the
            ' profession inserts would quietly point all existing clients at some other
            ' profession.
            cmdalter.CommandText = "alter table clientes add profissao int default 1"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update clientes set profissao=1"
            cmddados.ExecuteNonQuery()

            ' Same link as for profissao: 'INDEFINIDO' is the first row inserted into the new
            ' apoioatividade, so it holds codigo 1. Every existing client is set to that row, and
            ' new rows without a value get it through the default.
            cmdalter.CommandText = "alter table clientes add ramoatividade int default 1"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update clientes set ramoatividade=1"
            cmddados.ExecuteNonQuery()

            ' 'NÃO INFORMADO' is the first insert into the new apoiorenda, so 1 means "not
            ' informed". The codes run 1 NÃO INFORMADO, 2 SEM RENDA, 3 ATÉ R$ 2.500,00, 4 and 5
            ' the two middle bands, 6 ACIMA DE R$ 10.000,00. Changing that insert order changes
            ' what 1 means here.
            cmdalter.CommandText = "alter table clientes add renda int default 1"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update clientes set renda=1"
            cmddados.ExecuteNonQuery()

            ' No default is given, so codigocliente stays null for every client until the loop
            ' below fills it from codcli.
            cmdalter.CommandText = "alter table clientes add codigocliente varchar(5)"
            cmdalter.ExecuteNonQuery()

            ' These twelve document types are added with tipouso 8. The ordem update further down
            ' gives each of them an order equal to its codigo.
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('CONTRATO',8)"
            ' codigo is not supplied, so each row's number comes from the table itself, and the
            ' later update copies whatever number arrives into ordem. If 'CONTRATO' were given
            ' codigo 40, its ordem would become 40. These statements run through cmdalter even
            ' though they insert data.
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('CPF',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('RG',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('COMPROVANTE ENDEREÇO',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('FOTO',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('CARTEIRINHA',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('CERTIDÃO NASCIMENTO',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('CERTIDÃO CASAMENTO',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('DECLARAÇÃO MARITAL',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('CARTEIRA PROFIS.',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('DOCUMENTO DE CLASSE',8)"
            cmdalter.ExecuteNonQuery()
            cmdalter.CommandText = "insert into digital_doc (descricao,tipouso) values ('OUTROS',8)"
            ' 'OUTROS' is the twelfth and last document type added here. None of these inserts
            ' sets ordem; that happens in the update further down.
            cmdalter.ExecuteNonQuery()

            'sinistro terceiro resumido
            cmdalter.CommandText = "alter table sinistro_terceiros add status int"
            ' status is added without a default. Existing rows become 1 through the update below,
            ' and rows inserted later without a status value hold null.
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update sinistro_terceiros set status=1"
            cmddados.ExecuteNonQuery()

            'SEGURADORAS FLUXO SEÇÃO DADOS ESGOTAMENTO DIFERENTE
            cmdalter.CommandText = "alter table seguradorasfluxo add esgotamentodiferente varchar(1) default 'N'"
            ' The default 'N' covers rows inserted later, and the update just below sets 'N' on
            ' rows that already exist. seguradorasramosfluxo receives the same column and the same
            ' treatment next.
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seguradorasfluxo set esgotamentodiferente='N'"
            cmddados.ExecuteNonQuery()


            'SEGURADORAS FLUXO SEÇÃO DADOS ESGOTAMENTO DIFERENTE
            cmdalter.CommandText = "alter table seguradorasramosfluxo add esgotamentodiferente varchar(1) default 'N'"
            cmdalter.ExecuteNonQuery()
            cmddados.CommandText = "update seguradorasramosfluxo set esgotamentodiferente='N'"
            cmddados.ExecuteNonQuery()

            ' This must run after codigocliente was added to clientes above, because each update
            ' writes that column. Each client is updated by its own command inside the
            ' transaction. An empty clientes table simply runs no updates.
            dalercli = New OleDb.OleDbDataAdapter
            ' The adapter's select command is cmdlercliente, already bound to the transaction.
            ' Because cn is already open, Fill reads within the transaction and leaves cn open for
            ' the statements that follow.
            dalercli = New OleDb.OleDbDataAdapter(cmdlercliente)
            ' Fill targets Tables("clientes") of tabelaclientes. That table must already exist in
            ' the DataSet, which is why Criar_Tabela is called with "clientes" before anything
            ' else.
            dalercli.Fill(tabelaclientes.Tables("clientes"))
            ' rst holds one DataRow at a time. The rows come from the in-memory copy filled above,
            ' so the updates inside the loop do not change what the loop iterates over.
            Dim rst As DataRow
            ' The loop makes one pass per client row read. With three clients whose codcli are 7,
            ' 8 and 9, three updates run, each setting codigocliente on the row with that codcli.
            For Each rst In tabelaclientes.Tables("clientes").Rows
                ' codigocliente is varchar(5), the same width passed to strzeron here. Changing
                ' one width without the other would make the stored value not fit the column.
                cmdsegcliente.Parameters("pcodigocliente").Value = strzeron(rst("codcli"), 5)
                ' Both parameters come from the same column of the same row, so each update writes
                ' a value derived from a client's own codcli into that client's own row. Parameter
                ' values carry over between passes, and both are overwritten before every
                ' execution.
                cmdsegcliente.Parameters("pcodcli").Value = rst("codcli")
                ' Each client costs one round trip inside the transaction. If any update throws,
                ' the Catch rolls back, so either every client row gets codigocliente or none
                ' does.
                cmdsegcliente.ExecuteNonQuery()
            Next

            ' Only rows with pessoa exactly 'F' or 'J' are touched. A 'F' client loses any cnpj
            ' and a 'J' client loses any cpf. Rows with any other pessoa value keep both
            ' documents.
            cmddados.CommandText = "update clientes set cnpj='' where pessoa='F'"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "update clientes set cpf='' where pessoa='J'"
            cmddados.ExecuteNonQuery()

            ''alterar o trecho que menciona NÃO RENOVA
            cmddados.CommandText = "update acesso_opcoes set descricao='ACESSAR PRÊMIOS DA PROPOSTA' where chaveguia=1000 and chaveopcao=110"
            ' Only the option keyed by guide 1000 and option 110 is renamed. If that option does
            ' not exist, zero rows change and the upgrade continues.
            cmddados.ExecuteNonQuery()

            ' The old zero and blindado columns are dropped only here, after zerovf and blindadovf
            ' were filled from them. If these drops moved above those updates, the updates would
            ' fail on the missing columns and the whole upgrade would roll back. The 'S' flags
            ' would never be copied.
            cmddados.CommandText = "alter table seg_itensauto drop column zero"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "alter table seg_itensauto drop column blindado"
            cmddados.ExecuteNonQuery()

            ' Overwrites any existing ordem, so the display order of usoveiculo becomes the coduso
            ' order.
            cmddados.CommandText = "update usoveiculo set ordem=coduso"
            cmddados.ExecuteNonQuery()

            'Excluir os Itens não preenchidos
            cmddados.CommandText = "DELETE FROM SEG_ITENSAUTO WHERE CHAVEPROPOSTA=0"
            ' CHAVEPROPOSTA=0 matches only the value 0. A row whose CHAVEPROPOSTA is null is not
            ' equal to 0 under SQL comparison, so it stays.
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "DELETE FROM SEG_ITENSRE WHERE CHAVEPROPOSTA=0"
            ' Same rule as for SEG_ITENSAUTO: only rows whose proposal key is exactly 0 are
            ' removed.
            cmddados.ExecuteNonQuery()

            cmddados.CommandText = "DELETE FROM SEG_ITENSPESSOAS WHERE CHAVEPROPOSTA=0"
            ' Same rule again: exactly 0 only. These three deletes do not depend on each other,
            ' and they run after the seg_itensauto columns were replaced.
            cmddados.ExecuteNonQuery()

            ' This runs after the tipouso 8 rows were inserted into digital_doc above, so those
            ' new document types also get ordem equal to their codigo. Any earlier tipouso 8 rows
            ' are renumbered the same way.
            cmddados.CommandText = "update digital_doc set ordem=codigo where tipouso=8"
            cmddados.ExecuteNonQuery()

            ' A table can have only one primary key, so this requires seg_movimento to have none
            ' yet. Existing rows receive identity numbers from 1 as the column is added.
            cmddados.CommandText = "alter table seg_movimento add chavemovimento int identity(1,1) primary key"
            cmddados.ExecuteNonQuery()

            ' Only rows whose ca is exactly 60 become 100. Any other value is left alone.
            cmddados.CommandText = "Update seguradorascomissao set ca=100 where ca=60"
            cmddados.ExecuteNonQuery()

            ' Sets qualsmtp to 'C' on every parametros row, replacing whatever was chosen before.
            cmddados.CommandText = "Update parametros set qualsmtp='C'"
            cmddados.ExecuteNonQuery()

            ' Type changes convert the values already stored. One value that cannot convert to the
            ' new type or fit the new width throws, and the whole upgrade rolls back.
            cmddados.CommandText = "alter table seg_proposta alter column tipomovimento int"
            cmddados.ExecuteNonQuery()

            ' nproposta is set to varchar(25). Any stored value longer than that would make this
            ' statement fail.
            cmddados.CommandText = "alter table seg_proposta alter column nproposta varchar(25)"
            cmddados.ExecuteNonQuery()

            ' seg_parcelas.codbanco becomes int. A stored value that cannot convert, such as text
            ' containing letters, makes this statement throw and the whole upgrade roll back.
            cmddados.CommandText = "alter table seg_parcelas alter column codbanco int"
            cmddados.ExecuteNonQuery()

            ' contascliente.codbanco gets the same int type as seg_parcelas.codbanco, so after the
            ' upgrade both columns hold numbers that compare directly.
            cmddados.CommandText = "alter table contascliente alter column codbanco int"
            cmddados.ExecuteNonQuery()

            ' digital.descricao becomes varchar(70). Values already stored must fit within 70
            ' characters.
            cmddados.CommandText = "alter table digital alter column descricao varchar(70)"
            cmddados.ExecuteNonQuery()

            'MENU BARRAS AGENDA TELEFONICA E OPÇÃO ADM-APOIO
            cmddados.CommandText = "insert into acesso_guias (chaveguia,descricao) values (1200,'AGÊNDA TELEFÔNICA')"
            ' The guide row 1200 is written before the two options further down that name
            ' chaveguia 1200. No existence check precedes any of these inserts.
            cmddados.ExecuteNonQuery()
            ' Four options are added under guide 40 with subguia 'CADASTROS DE APOIO'. Their
            ' chaveopcao values, 472, 473, 91 and 585, are fixed in the SQL rather than generated,
            ' so each guide and option pair is the same in every database upgraded.
            cmddados.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,472,'CADASTROS DE APOIO','PROFISSÕES')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,473,'CADASTROS DE APOIO','RAMOS DE ATIVIDADE')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,91,'CADASTROS DE APOIO','STATUS DO SINISTRO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (40,585,'CADASTROS DE APOIO','TIPO DE DOCUMENTO DIGITAL TITULARES SEG. PESSOAIS')"
            cmddados.ExecuteNonQuery()
            ' Options 10 and 20 belong to guide 1200, the guide inserted just before them. Going
            ' by their descriptions, 10 grants access and 20 allows changes.
            cmddados.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1200,10,'AGENDA TELEFÔNICA','PERMITIR ACESSO')"
            cmddados.ExecuteNonQuery()
            cmddados.CommandText = "insert into acesso_opcoes (chaveguia,chaveopcao,subguia,descricao) values (1200,20,'AGENDA TELEFÔNICA','PERMITIR ALTERAÇÕES')"
            cmddados.ExecuteNonQuery()

            ''DELETAR TODOS OS HELPs
            cmdhelp.CommandText = "delete from help"
            ' Every help row is deleted and the whole list below is inserted again, so after
            ' Commit the table holds exactly these rows. Any help row added by other means before
            ' the upgrade is gone. The delete runs inside the transaction, so a later failure
            ' rolls it back and the previous help rows remain.
            cmdhelp.ExecuteNonQuery()

            'CARREGAR OS HELPs
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtualizacao','0000','Atualização')"
            ' Each help row links a form name in nomeformulario to a four-character nomehtm code,
            ' with obs as a readable label. Twelve forms, from this one to 'frmInicial', share
            ' nomehtm '0000'.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCalendario','0000','Calendário')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDemo','0000','Versão Demo')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEmailDemo','0000','Email Demo')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLicenca','0000','Lincença')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFaltaCadastro','0000','Falta Cadastro')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAvisoBackup','0000','Aviso de Backup')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscaServidor','0000','Conectar estação')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmHelp','0000','Help')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIP','0000','IP')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLocal','0000','Forma de acesso')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmInicial','0000','Página inicial do RensaRa')"
            cmdhelp.ExecuteNonQuery()

            'cadastros gerai ciclo 5
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRamos','0004','Ramos')"
            ' A nomehtm code can serve several forms: both forms here use '0004'. The inserts
            ' themselves repeat codes, so nomehtm is not unique among these rows.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRamosManutencao','0004','Ramos - Manutenção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmManutencaoUsuarios','0005','Usuários - Manutenção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmUsuarios','0005','Usuários')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAcessoOpcoes','0006','Permissão de Acesso aos Usuários')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTrocaUsuario','0007','Troca de usuário')"
            cmdhelp.ExecuteNonQuery()

            ''Acesso Geral Ciclo 9
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirPendencia','0009','Pendência - Inclui')"
            ' Codes need not be consecutive. This form uses '0009' and the next one '0011', and no
            ' row here uses '0010'.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaPendencia','0011','Pendências - Aguardando Retorno')"
            cmdhelp.ExecuteNonQuery()

            ''Ficha de Clientes Ciclo 12 
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFichaCliente','0014','Ficha do Cliente')"
            ' '0015' is shared by three forms: the digital file form and its email and description
            ' variants.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmArqDigital','0015','Arquivo Digital')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmArqDigitalEmail','0015','Arquivo Digital - Envio de Email')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDescricaoArquivoDigital','0015','Arquivo Digital - Descrição')"
            cmdhelp.ExecuteNonQuery()


            ''Sinistro Ciclo 14
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmItensSinistro','0016','Sinistro')"
            ' All three forms here point at '0016' with the same obs, 'Sinistro'.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSegurosSinistro','0016','Sinistro')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSinistro','0016','Sinistro')"
            cmdhelp.ExecuteNonQuery()


            ''Geral da Proposta  utiliza um arquivo para todos os casos
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSegPropostas','0017','Seguros - Propostas')"
            ' '0017' is shared by five forms: the proposal form, the folder form and three print
            ' forms.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSegurosPastas','0017','Seguros - Pastas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImpressaoPessoas','0017','Seguro - Imprime Itens - Pessoas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImprimeItensAuto','0017','Seguro - Imprime Itens - Auto')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImprimeItensRE','0017','Seguro - Imprime Itens - RE')"
            cmdhelp.ExecuteNonQuery()

            ''Seguro Auto Ciclo 19
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPropostaAuto','0019','Proposta Auto')"
            cmdhelp.ExecuteNonQuery()

            ''Renovacoes Ciclo 20 - cartas e segurados
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRenovacoes','0020','Renovações')"
            cmdhelp.ExecuteNonQuery()

            ''Prospect Ciclo 21
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProspect','0021','Prospecção')"
            cmdhelp.ExecuteNonQuery()

            ''Acompanhanento de sinistros ciclo 22
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAcompanhaSinistro','0022','Sinistro - Acompanhamentos de Sinistros')"
            cmdhelp.ExecuteNonQuery()

            ''PropostaPessoas ciclo 23
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPropostaPessoas','0023','Proposta - Seguros Pessoais')"
            cmdhelp.ExecuteNonQuery()

            ''Preferencias Ciclo 24
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPreferencias','0024','Preferências')"
            cmdhelp.ExecuteNonQuery()

            ''RelatorioComissoes
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelatorioComissoes','0025','Relatório de Comissões - A Receber')"
            cmdhelp.ExecuteNonQuery()

            ''RelatorioComissoesRecebidas
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelatorioComissoesRecebidas','0026','Relatório de Comissões - Recebidas')"
            cmdhelp.ExecuteNonQuery()

            ''RelatorioComissoesProdutor
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelatorioComissoesProdutor','0027','Relatório de Comissões - A Receber Produtor')"
            cmdhelp.ExecuteNonQuery()

            ''RelatorioComissoesRecebidasProdutor
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelatorioComissoesRecebidasProdutor','0028','Relatório de Comissões - Recebidas Produtor')"
            cmdhelp.ExecuteNonQuery()

            ''ExtratoDetalhado
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmExtratoDetalhado','0029','Extrato de Conta Corrente do Produtor')"
            cmdhelp.ExecuteNonQuery()

            ''BaixaComissoes
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBaixaComissoes','0030','Baixa Comissão')"
            cmdhelp.ExecuteNonQuery()

            ''EstornoComissoes
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEstornoComissoes','0031','Estorno de Comissão Baixada')"
            cmdhelp.ExecuteNonQuery()

            ''PagarProdutor
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPagarProdutor','0032','Pagar Produtor')"
            cmdhelp.ExecuteNonQuery()

            ''PagamentosProdutor
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPagamentosProdutor','0033','Pagamentos Efetuados')"
            cmdhelp.ExecuteNonQuery()

            ''LancamentoExtra
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLancamentoExtra','0034','Lançamento Extra')"
            cmdhelp.ExecuteNonQuery()

            ''GraficoComissao
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGraficoComissao','0035','Gráfico de Comissão')"
            cmdhelp.ExecuteNonQuery()

            ''ProducaoDetalhada
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProducaoDetalhada','0036','Produção Detalhada')"
            cmdhelp.ExecuteNonQuery()

            ''GraficoProducao
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGraficoProducao','0037','Produção Acumulada e Gráfico')"
            cmdhelp.ExecuteNonQuery()

            ''ParcelasCliente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmParcelasCliente','0038','Controle de Parcelas')"
            cmdhelp.ExecuteNonQuery()

            ''Tipo de Carta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoCarta','0049','Mala Direta - Tipo Carta')"
            ' Codes jump from '0038' to '0049' here, so no row uses '0039' to '0048'.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoCartaManutencao','0049','Mala Direta - Tipo Carta - Manutenção')"
            cmdhelp.ExecuteNonQuery()


            ''Carta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCarta','0050','Mala Direta - Carta')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCartaManutencao','0050','Mala Direta - Carta - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            ''Carta Cores
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCartaCores','0051','Mala Direta - Carta Cores')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCartaCoresManutencao','0051','Mala Direta - Carta Cores - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            ''Seguradoras
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSeguradoras','0052','Seguradoras')"
            cmdhelp.ExecuteNonQuery()

            ''PropostaRE
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPropostaRE','0053','Proposta RE')"
            cmdhelp.ExecuteNonQuery()

            ''SegurosComissao
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSeguradorasComissao','0054','Seguradoras - Configura Comissões')"
            cmdhelp.ExecuteNonQuery()

            ''SegurosComissaoRamo
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSeguradorasComissaoRamo','0055','Seguradoras - Exceções por Ramo')"
            cmdhelp.ExecuteNonQuery()

            ''Produtores
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProdutores','0056','Produtores')"
            cmdhelp.ExecuteNonQuery()

            ''ProdutoresSelecionar
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProdutoresSelecionar','0057','Produtores - Selecionar')"
            cmdhelp.ExecuteNonQuery()

            ''ProdutoresLogotipo
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProdutoresLogotipo','0058','Produtores - Assinatura Digital')"
            cmdhelp.ExecuteNonQuery()

            ''Coberturas     Pendencias
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCoberturas','0059','Coberturas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCoberturasManutencao','0059','Coberturas - Manutenção')"
            cmdhelp.ExecuteNonQuery()


            ''Clausulas           Pendencias
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmClausulas','0060','Cláusulas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmClausulasManutencao','0060','Cláusulas - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            ''Bancos                      Financeiro
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBancos','0061','Bancos')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBancosManutencao','0061','Bancos - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            ''Tipos de Endosso
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoEndosso','0062','Tipos de Endosso')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoEndossoManutencao','0062','Tipos de Endosso - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            ''Tipos de Endosso de Cancelamento
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('Tipos de cancelamento','0063','Igual ao Tipo do Endosso - é o mesmo formulário')"
            cmdhelp.ExecuteNonQuery()

            ''Natureza do Sinistro
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmNaturezaSinistro','0064','Natureza do Sinistro')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmNaturezaSinistroManutencao','0064','Natureza do Sinistro - Manutenção')"
            cmdhelp.ExecuteNonQuery()


            ''Estruturas do Veículo        Auto
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAcessorios','0065','Acessórios')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAcessoriosManutencao','0065','Acessórios - Manutenção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrades','0066','Grades')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGradesManutencao','0066','Grades - Manutenção')"
            cmdhelp.ExecuteNonQuery()


            ''Permanentes do Veículo        Perfil
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirResposta','0067','Perfil')"
            ' '0067' serves three forms, and the second and third of them also carry identical obs
            ' text.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPerguntasRespostas','0067','Perfil - Cadastro Geral de Perguntas e Respostas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPerguntasRespostasManutencao','0067','Perfil - Cadastro Geral de Perguntas e Respostas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPerguntasQuestionario','0068','Perfil - Cadastro Questionários Perfil do Segurado')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmQuestionarios','0068','Perfil - Cadastro de Questionários Perfil Segurado')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmOrdenarPerguntas','0069','Perfil - Ordenar Peguntas de um questionário')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPerfisSeguradora','0070','Perfil - Selecionar Quest. Perfil p/ Seguradora')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmOrdenarQuestSeguradoras','0071','Perfil - Ordenar questionário de uma seguradora')"
            cmdhelp.ExecuteNonQuery()

            ''Apoio             Geral de Ficha
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoioEndereco','0072','Apoio Endereço')"
            cmdhelp.ExecuteNonQuery()

            ''ApoioFone
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoiofone','0073','Apoio Fone')"
            cmdhelp.ExecuteNonQuery()

            ''ApoioInternet
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoioInternet','0074','Apoio Internet')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoPendencia','0075','Tipo de Pendência')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoioRelacao','0076','Apoio Relação')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoioRelacaoManutencao','0076','Apoio Relação')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoioTipoDocumento','0077','Tipo de Documetno')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoioStatusCliente','0078','Status do Cliente')"
            cmdhelp.ExecuteNonQuery()

            ''Campos Extras Clientes                 Ficha
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCamposCliente','0079','Campos Extras - Clientes')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCamposClienteManutencao','0079','Campos Extras - Clientes')"
            cmdhelp.ExecuteNonQuery()

            ''Campos Extras - Capa e Item Proposta  de Seguros   Sinistros   Pendência --->frmCamposSeguroAlterar Renovação não usa a TELA
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCamposSeguro','0080','Campos Extras - Capa Proposta')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCamposSeguroAlterar','0081','Alterar Campo Extra do Seguro')"
            ' '0081' is used by three forms, while the neighbouring frmCamposSeguro row has
            ' '0080'.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCamposSeguroItem','0081','Campos Extras - Proposta - Item')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCamposSeguroManutencao','0081','chama de duas rotinas - capa proposta - item')"
            cmdhelp.ExecuteNonQuery()


            ''Tipos de motivos para não Renovar     Renovação Todas
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoioNaoRenova','0082','Apoio Motivos para não Renovar')"
            cmdhelp.ExecuteNonQuery()

            ''Tipo de Documento Digital   Digital  foi descontinuada
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDocDigitalManutencao','0083','Tipo documento digital - Manutenção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoDocumentoDigital','0083','Tipo de Documento Digital')"
            cmdhelp.ExecuteNonQuery()

            ''frmFinanceiroProposta Ciclo 51
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFinanceiroProposta','0085','Financeiro - Proposta')"
            ' From here the codes run '0085', '0090', '0092', skipping several numbers. Only codes
            ' actually inserted have a form pointing at them.
            cmdhelp.ExecuteNonQuery()

            ''frmMigrarWinseg Ciclo 52
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMigrarWinseg','0090','Migração do WinSeg')"
            cmdhelp.ExecuteNonQuery()

            ''Buscar Cartao/Conta Ciclo 53
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscarContaCliente','0092','Busca Cartão/Conta Corrente')"
            cmdhelp.ExecuteNonQuery()

            ''Buscar Cartao/Conta Ciclo 53
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscaEnvelope','0093','Envelope Correspondência')"
            cmdhelp.ExecuteNonQuery()

            'carta E/ou Etiqueta Individuais
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaNomeI','0094','Mala Direta - Envelopes e Etiquetas para Clientes')"
            cmdhelp.ExecuteNonQuery()

            'carta E/ou Etiqueta sem cliente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEnderecoAvulso','0095','Mala Direta - Envelope Avulso')"
            cmdhelp.ExecuteNonQuery()

            'tipo envelope
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoEnvelope','0096','Mala Direta - Tipo Envelope')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoEnvelopeManutencao','0096','Mala Direta - Tipo Envelope - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'backup
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBackup','0097','Backup')"
            cmdhelp.ExecuteNonQuery()

            'restauração
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRestore','0098','Restauração do Backup')"
            cmdhelp.ExecuteNonQuery()

            'acessoremoto
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSenhaRemoto','0099','Acesso Remoto - Senha')"
            cmdhelp.ExecuteNonQuery()

            'SELECIONAR ENVELOPE
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSelecionaEnvelope','0100','Mala Direta - Selecionar Envelope')"
            cmdhelp.ExecuteNonQuery()

            'SELECIONAR ETIQUETA
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSelecionaEtiqueta','0101','Mala Direta - Selecionar Etiqueta')"
            cmdhelp.ExecuteNonQuery()

            'buscaavulso
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscaAvulso','0102','Buscar Endereço Gravado')"
            cmdhelp.ExecuteNonQuery()

            'BuscaCep
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscaCEP','0103','Busca CEP')"
            cmdhelp.ExecuteNonQuery()

            'seguradoras
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSeguradorasFicha','0104','Seguradoras - Ficha')"
            cmdhelp.ExecuteNonQuery()

            ''frmComissaoExtra Ciclo 35
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoExtra','0105','Comissão Extra')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoExtraManutencao','0105','Comissão Extra - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'produtores
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProdutoresFicha','0106','Produtores - Ficha')"
            cmdhelp.ExecuteNonQuery()

            'selecionar ramo
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRamosPessoais','0107','Ramos - Selecionar')"
            ' Both forms point at '0107' with the same obs, 'Ramos - Selecionar'.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRamosSelecionar','0107','Ramos - Selecionar')"
            cmdhelp.ExecuteNonQuery()

            ''Relacinamento do Cliente Ciclo 42
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelacionamento','0108','Relacionamentos do Ciente')"
            cmdhelp.ExecuteNonQuery()

            ''Relacinamento do Cliente Ciclo 42
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConta','0109','Conta Corrente do Cliente')"
            cmdhelp.ExecuteNonQuery()

            'buscar cliente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscaCliente','0111','Buscar Clientes')"
            cmdhelp.ExecuteNonQuery()

            'trocar senha de usuário
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTrocarSenhaUsuario','0112','Trocar Senha')"
            cmdhelp.ExecuteNonQuery()

            'login
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLogin','0114','Login do Sistema')"
            cmdhelp.ExecuteNonQuery()

            'registro
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRegistro','0115','Registro do Software')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscarVeiculo','0116','Busca Veículo')"
            cmdhelp.ExecuteNonQuery()

            'Geral de Sinistro
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmHistoricoSinistro','0117','Histórico do Sinistro')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmHistoricoManutencao','0117','Histórico do Sinistro - Manutenção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAberturaSinistro','0118','Sinistro - Manutenção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSinistrosdoItem','0118','Sinistro')"
            cmdhelp.ExecuteNonQuery()

            ''Endereços ficha do cliente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEnderecoDev','0119','Endereços')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTelefone','0120','Telefone')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmInternet','0121','Contatos via Internet')"
            cmdhelp.ExecuteNonQuery()

            ''Prospect via Proposta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAlteraProspectProposta','0123','Prospecção - Via Proposta')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirProspect','0123','Prospecção - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'histórico do prospect (ok quando ligado por proposta, prospect ou pendencia)
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmHistoricoProspect','0124','Histórico Prospecção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmHistoricoProspectManutencao','0124','Histórico Prospecção - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'ALTERAR STATUS E SITUACAO PROPOSTA
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAlterarStatusProposta','0126','Seguro - Alterar Status')"
            cmdhelp.ExecuteNonQuery()

            'itensfatura
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFaturaDetalhe','0130','Seguro - Manutenção da Fatura')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFaturas','0130','Seguro - Faturas')"
            cmdhelp.ExecuteNonQuery()

            ''Responder Perfil
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmResponderPerfil','0131','Responder Pergunta')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmResponderPerfilLivre','0131','Responder Pergunta')"
            cmdhelp.ExecuteNonQuery()

            ''GRADES DE COMISSAO
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGradesComissao','0132','Grades de Comissão')"
            cmdhelp.ExecuteNonQuery()

            'BAIXA DE COMISSOES AUTO/RE
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBaixaComissaoAutoRE','0135','Baixa de comissão AutoRE')"
            cmdhelp.ExecuteNonQuery()

            'BAIXA DE COMISSOES AUTO/RE EXTRA
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBaixaComissaoAutoREExtra','0136','Baixa de comissão AutoRE Extra')"
            cmdhelp.ExecuteNonQuery()

            'BAIXA DE COMISSOES EXTRAS
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBaixaComissaoExtra','0137','Baixa de comissão Extra')"
            cmdhelp.ExecuteNonQuery()

            'BAIXA COMISSAO PESSOAS
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBaixaComissaoPessoas','0138','Baixa de Comissão Pessoas')"
            cmdhelp.ExecuteNonQuery()

            'selecionar cep oficial
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCEPIncompleto','0139','Selecionar CEP')"
            cmdhelp.ExecuteNonQuery()

            'CONDUTORES
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCondutores','0140','Condutores - Proposta')"
            cmdhelp.ExecuteNonQuery()

            'DEPENDENTES
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDependentes','0141','Dependentes - Proposta')"
            cmdhelp.ExecuteNonQuery()

            'COMPATIBILIDADE DE SEGURADORAS
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCompatibilidadeSeguradora','0142','Compatibilidade de Seguradoras')"
            cmdhelp.ExecuteNonQuery()

            'incluir historico de pendencia
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirHistorico','0143','Pendência - Histórico')"
            cmdhelp.ExecuteNonQuery()

            'contas do cliente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmContasdoCliente','0144','Contas do Cliente')"
            cmdhelp.ExecuteNonQuery()

            'calculadora de comissão
            'CRIAR TABELAS E ROTINAS Ciclo 36
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoExtraAutoRE','0145','Comissão Extra - Auto/RE')"
            ' No row uses '0146'; the next row uses '0147'.
            cmdhelp.ExecuteNonQuery()

            'COMISSAO EXTRA - BRADESCO
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoExtraBradesco','0147','Comissão Extra - Bradesco')"
            cmdhelp.ExecuteNonQuery()

            ''Gerar Recibo Ciclo 38
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPeriodoRecibo','0148','Recibo de Pagamento')"
            cmdhelp.ExecuteNonQuery()

            ''frmDetalheRateioRecibo   rateio recibo
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDetalheRateioComissao','0149','Detalhe Rateio Comissão')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDetalheRateioComissaoRecebida','0150','Detalhe Rateio Comissão Recebida')"
            cmdhelp.ExecuteNonQuery()

            'relatorio de recibos detalhado
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPeriodoReciboDetalhado','0151','Recibo de Pagamento Detalhado')"
            cmdhelp.ExecuteNonQuery()

            'frmEnderecosdoCliente   enderecos (rotinas para pasta de ciclo 5
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEndercosdoCliente','0155','Enderecos do Cliente')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupoAtivo','0156','Grupo Ativo')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupoMovimento','0157','Grupo Movimentação')"
            cmdhelp.ExecuteNonQuery()

            'pessoas - caixa de alteracoes feitas do ativo
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAlteracoesPessoas','0158','Alterações Seguros Pessoais')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRelatorioClientes','0162','Relatório de Clientes')"
            cmdhelp.ExecuteNonQuery()

            'BENEFICIARIOS
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBeneficiarios','0163','Beneficiários - Proposta')"
            cmdhelp.ExecuteNonQuery()

            'Impostos
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImpostos','0164','Imposotos')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImpostosManutencao','0165','Manutenção de Impostos')"
            ' Most list and maintenance pairs in this help list share one code. This pair uses
            ' two, '0164' and '0165'.
            cmdhelp.ExecuteNonQuery()

            'frmPossiveisCondutores
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPossiveisCondutores','0166','Sinistro - Possíveis Condutores')"
            cmdhelp.ExecuteNonQuery()

            'oficinas
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmOficina','0167','Oficinas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmOficinaManutencao','0167','Oficinas - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'eutrazer terceiros
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTerceiros','0168','Terceiros')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmReciboApolice','0169','Impressão Recibo de Apólice')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEtiquetaRemetente','0170','Etiquetas de remetente')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupoAcessorios','0175','Grupos de Acessórios')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupoAcessoriosManutencao','0175','Grupos Acessórios - Manutenção')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCopiarEmail','0176','Lista de email')"
            cmdhelp.ExecuteNonQuery()

            ''FICHAS
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFichaAuto','0177','Ficha de Seguro Auto')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFichaRE','0178','Ficha de Seguro RE')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFichaPessoas','0179','Ficha de Seguros Pessoais')"
            cmdhelp.ExecuteNonQuery()

            'producao
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProducaoSeguradora','0180','Produção por Seguradora')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProducaoRamo','0181','Produção por Ramo')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProducaoProdutor','0182','Produção por Produtor')"
            cmdhelp.ExecuteNonQuery()

            'emissao de apolice
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEmissaoApolice','0183','Emissão de Apólice')"
            cmdhelp.ExecuteNonQuery()

            'Loja para contas corrente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLojas','0184','Centro de Custo')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLojasManutencao','0184','Centro de Custo - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'contas correntes
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmContaCorrente','0185','Conta Corrente')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmContaCorrenteManutencao','0185','Conta Corrente - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'grupos do plano de conta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGrupos','0186','Grupos Contas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGruposManutencao','0186','Grupos Contas - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'plano de conta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoConta','0187','Contas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTipoContaManutencao','0187','Contas - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'fornecedores de contas
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFornecedores','0188','Fornecedores')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmManutencaoFornecedor','0188','Fornecedores - Manutençào')"
            cmdhelp.ExecuteNonQuery()

            'forma de pagamento
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFormaPagamento','0189','Forma Pagamento')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFormaPagamentoManutencao','0189','Forma Pagamento - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'plano de contas
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmListarPlano','0190','Plano de Contas')"
            cmdhelp.ExecuteNonQuery()

            'lancamento de conta parceladas
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLancarConta','0191','Contas Parceladas')"
            cmdhelp.ExecuteNonQuery()

            'lancamento de compra com cheques (inativada)
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLancarCheque','0192','Compras com Cheque')"
            cmdhelp.ExecuteNonQuery()

            'lancamento de conta simples
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmLancarSimples','0193','Lançamentos Simples')"
            cmdhelp.ExecuteNonQuery()

            'cheques emitidos
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmChequesEmitidos','0202','Cheques Emitidos')"
            ' Codes jump from '0193' to '0202', and no row here uses the numbers between them.
            cmdhelp.ExecuteNonQuery()

            'acumulado por dia
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAcumuladoDia','0203','Pagar Acumulado por Dia')"
            cmdhelp.ExecuteNonQuery()

            'a pagar semanal  (inativada)
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSemanal','0204','A Pagar Semanal')"
            cmdhelp.ExecuteNonQuery()

            'a pagar em 15 dias
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmQuinzenal','0205','A pagar 15 Dias')"
            cmdhelp.ExecuteNonQuery()

            'painel anual (inativada)
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAnual','0206','Pagas Anual')"
            cmdhelp.ExecuteNonQuery()

            'grafico por grupo de conta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGraficoGrupo','0207','Gráfico Grupo de Conta')"
            cmdhelp.ExecuteNonQuery()

            'grafico por conta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGraficoConta','0208','Gráfico Conta')"
            cmdhelp.ExecuteNonQuery()

            'grafico anual
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGraficoAnual','0209','Gráfico Anual')"
            cmdhelp.ExecuteNonQuery()

            'detalhe produto
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDetalheLancamento','0210','Detalhes do Lançamento')"
            cmdhelp.ExecuteNonQuery()

            'detalhe pagamento
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDetalhePagamento','0211','Detalhes  do Pagamento')"
            cmdhelp.ExecuteNonQuery()

            'pagar conta pagas
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPagasCheque','0212','Detalhes do Cheque')"
            cmdhelp.ExecuteNonQuery()

            'buscarconta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscarConta','0213','Buscar Conta')"
            cmdhelp.ExecuteNonQuery()

            'buscar fornecedor
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscarFornecedor','0214','Buscar Fornecedor')"
            cmdhelp.ExecuteNonQuery()

            'baixar contas
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBaixarConta','0215','Baixar Conta')"
            cmdhelp.ExecuteNonQuery()

            'calcular
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCalcular','0216','Calcular Valor')"
            cmdhelp.ExecuteNonQuery()

            'complementar baixa
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComplementar','0217','Complementar Baixa')"
            cmdhelp.ExecuteNonQuery()

            'fluxo caixa
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmFluxodeCaixa','0218','Fluxo de Caixa')"
            cmdhelp.ExecuteNonQuery()

            'trocargrupo
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTrocaGrupo','0219','Trocar Grupo')"
            cmdhelp.ExecuteNonQuery()

            'contasdofornecedor
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmContaF','0220','Conta Corrente Fornecedor')"
            cmdhelp.ExecuteNonQuery()

            'estornar pagamento detalhado
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEstornoMultiplo','0221','Estorno de Pagamento Múltiplo')"
            cmdhelp.ExecuteNonQuery()

            'RELATORIO DE COMISSAO POR EMISSAO
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoEmissao','0224','Comissão por Emissão')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoEmissaoRecibo','0225','Comissão por Emissão - Recibo')"
            cmdhelp.ExecuteNonQuery()

            'seguros inativos
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSegurosInativos','0226','Relatório de Seguros Inativados')"
            cmdhelp.ExecuteNonQuery()

            'buscaplaca
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmBuscaPlaca','0227','Busca Item Segurado')"
            cmdhelp.ExecuteNonQuery()

            'PAGAMENTO DO SEGURO
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPagtoSeguro','0228','Formas de Pagamento')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmDatasLicenciamento','0230','Placas Licenciamento')"
            cmdhelp.ExecuteNonQuery()

            'scanner
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmScanner','0231','Scanner')"
            cmdhelp.ExecuteNonQuery()

            'aviso de cnh
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaCNH','0232','Aviso CNH')"
            cmdhelp.ExecuteNonQuery()

            'carta avisando aniversario
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaAniversario','0233','Aviso Aniversario')"
            cmdhelp.ExecuteNonQuery()

            'score do cliente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmScore','0234','Score do Cliente')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPegaDataParcela','0235','Data Parcela Cliente')"
            cmdhelp.ExecuteNonQuery()

            ''Seguradoras Agenda tabela
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSeguradorasAgenda','0236','Agenda Seguradoras')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSeguradorasAgendaManutencao','0236','Agenda Seguradoras Manutenção')"
            cmdhelp.ExecuteNonQuery()


            'AtualizaçãoLocal
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtualizaLocal','0238','Atualização Local')"
            cmdhelp.ExecuteNonQuery()

            'evolução da produção
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEvolucaoProducao','0239','Evolução da Produção')"
            cmdhelp.ExecuteNonQuery()

            'exportarproposta
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmExportarProposta','0240','Exportar Proposta')"
            cmdhelp.ExecuteNonQuery()

            'AGENDA
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAgenda','0241','Agenda - Compromissos')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConfiguraAgenda','0242','Configurar Agenda')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPermissaoAgenda','0243','Permissão Agenda')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmSelecionarOutroUsuario','0244','Outro Usuário Agenda')"
            cmdhelp.ExecuteNonQuery()

            ''frmClientesEndereco (Address)
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmClientesEndereco','0245','Clientes/Endereço')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEscolhaRelatorio','0246','Escolha de Relatório')"
            cmdhelp.ExecuteNonQuery()

            'Banco de telefones
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmClientesFones','0247','Clientes/Fones')"
            cmdhelp.ExecuteNonQuery()

            ''frmClientesInternet (Address)
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmClientesInternet','0248','Clientes/Internet')"
            cmdhelp.ExecuteNonQuery()

            'tipo de utilizacao
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmUsoVeiculoManutencao','0249','Tipo de Utilização')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmUsoVeiculos','0249','Tipo de Utilização')"
            cmdhelp.ExecuteNonQuery()


            ''frmCadastrodeRecibos - Reabilitado para gerar recibos com Parcelas seguradoras atreladas com notas e PDVs
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastrodeRecibos','0251','Cadastro de Recibos')"
            ' Both recibo forms share '0251', and the next row uses '0253', so '0252' has no form.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCadastrodeRecibosManutencao','0251','Cadastro de Recibo - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            ''frmReciboParcela - Reabilitado visualizar e imprimir o recibo de pagamento das Parcelas seguradoras atrelado com notas e PDVs
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmReciboParcela','0253','Recibo de Parcela')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImportarRelacionamento','0254','Importar Relacionamento')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmImportarCliente','0255','Importar Cliente')"
            cmdhelp.ExecuteNonQuery()


            'frmEndercosdoClienteRelacionamento    enderecos (rotinas para pasta  de extratodo cliente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEndercosdoClienteRelacionamento','0256','Importar Endereços de Clientes')"
            cmdhelp.ExecuteNonQuery()

            'rateio comissao 100% da fatura
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRateioComissao100','0257','Rateio Fatura 100%')"
            cmdhelp.ExecuteNonQuery()

            'por grupos conta corrente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmGruposProposta','0258','Grupos de Proposta')"
            cmdhelp.ExecuteNonQuery()

            'contagem
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmPropostasProdutor','0259','Contagem de Propostas')"
            cmdhelp.ExecuteNonQuery()

            'STATUS DE TELEMARKETING
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmStatusTelemarketing','0260','Status de Telemarketing')"
            cmdhelp.ExecuteNonQuery()

            'status do atendimento
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmStatusAtendimento','0261','Status Atendimento')"
            cmdhelp.ExecuteNonQuery()

            'tiposatendimento
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTiposAtendimento','0262','Tipo de Atendimento')"
            cmdhelp.ExecuteNonQuery()

            'atendimento
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtenderCliente','0263','Atender Cliente')"
            cmdhelp.ExecuteNonQuery()

            'historicodo atendimento
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtendimentosCliente','0264','Atendimentos ao Cliente')"
            cmdhelp.ExecuteNonQuery()

            'status do sinistro
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmStatusSinistro','0265','Status do Sinistro')"
            cmdhelp.ExecuteNonQuery()

            'profissao
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProfissao','0266','Profissões')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmProfissaoManutencao','0266','Profissões - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'ramoatividade
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtividade','0267','Ramos de Atividade')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtividadeManutencao','0267','Ramos de Atividade - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            'agenda de telefone sem cliente
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAgendaTelefone','0268','Agenda  - Telefone')"
            ' Four agenda forms share '0268' and the same obs text.
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAltearExcluirTelefone','0268','Agenda  - Telefone')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmContatoManutencao','0268','Agenda  - Telefone')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmIncluirTelefoneAgenda','0268','Agenda  - Telefone')"
            cmdhelp.ExecuteNonQuery()

            'EDITA TÓPICOS
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEditarTopico','0269','Editar Tópico')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAltearExcluirHistorico','0270','Alterar/Excluir Histórico')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCartao','0271','Cartão de Crédito do Cliente')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmEnvioEmail','0272','Envio de Email')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaEmissao','0273','Aviso de emissão de apólice')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadrao','0274','Notificações via email')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPadraoI','0275','Notificações impressas')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPersonalizada','0276','Notificações via email - Personalizado')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMalaPersonalizadaI','0277','Notificações impressas - Personalizado')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmParcelasSeguro','0278','Parcelas do Seguro')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaLancamento','0279','Consultar lançamentos')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaPagar','0280','Consultar Contas a Pagar')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmConsultaPagas','0281','Consultar Conas Pagas')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmMultiplos','0282','Pagamentos Múltiplos')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAjustedePremio','0283','Ajuste de Prêmio')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmInstalaRed','0284','Instalção em rede')"
            cmdhelp.ExecuteNonQuery()

            'calculadora de premio seguro
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCalculadoraPremio','0285','Calcular Prêmio')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmCalculadoraPremioRestituicao','0286','Calcular Prêmio - Restituição')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmComissaoLivre','0288','Lançamento Livre de Comissão')"
            cmdhelp.ExecuteNonQuery()


            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmRateioComissaoTrabalhada','0289','Rateio sobre comissão trabalhada')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmTrocaQuestionario','0290','Selecionar Questionário')"
            cmdhelp.ExecuteNonQuery()

            'SINISTRO RE
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAberturaSinistroRE','0291','Sinistro RE - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmNaturezadoSinistro','0292','Natureza do Sinistro')"
            cmdhelp.ExecuteNonQuery()
            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmNaturezadoSinistroManutencao','0292','Natureza do Sinistro - Manutenção')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmAtalhosRapidos','0293','Atalhos Rápidos do Cliente')"
            cmdhelp.ExecuteNonQuery()

            cmdhelp.CommandText = "insert into help (nomeformulario,nomehtm,obs) values ('frmApoioManutencao','0295','Manutenção Cadastro de Apoio')"
            ' This is the last help insert. Only the version update and Commit follow, so the
            ' version changes only after the help table has been fully reloaded.
            cmdhelp.ExecuteNonQuery()


            ' The version row is written last, just before Commit. It is reached only when every
            ' earlier statement succeeded, so a failed run never records the new version.
            cmdalterversao.ExecuteNonQuery()

            ' Commit happens before cn is closed, so every change, the version row included, is
            ' kept together.
            transacao.Commit()
            cn.Close()

            Return True

        Catch ex As Exception
            ' Reached on any failure in any step. The transaction is rolled back, the version row
            ' was never written, and cn is closed only if still open. The exception is dropped, so
            ' the caller sees only False.
            transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            Return False
        End Try

    End Function

End Class
