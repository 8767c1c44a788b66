' Copies data from a separate .mdb file into the database behind cn. The parameter row goes first.
' Then each source client becomes a client row with its e-mail and addresses, and each of that
' client's policies becomes a folder, a proposal and one item whose table depends on the line of
' business. Every target command is built once with its parameters and reused by overwriting
' parameter values for each row. A new row's key is read back with a top-1 descending select and
' chains the inserts: client key into folder, folder into proposal, proposal into item, and item
' into coverages, accessories and clauses. Insurer and producer codes are translated through the
' dbgSeguradoras and dbgProdutores grids, which grow as unmapped codes are inserted, and a final
' pass reassigns each client's producer where all of its proposals agree.
Imports System.Data.OleDb

Partial Public Class frmMigrarWinseg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies one source Access database into the target database held by cn. Every write runs
    ''' inside the single transaction t_migra, so a failure anywhere in the client loop or in the
    ''' later steps rolls back all inserted clients, policies, insurers and producers, as well as
    ''' the parameters and control updates. The function returns True only after the commit. It
    ''' returns False when the source tables cannot be loaded, when a connection cannot be opened,
    ''' or when any exception occurs inside the main Try.
    ''' </summary>
    Public Function iniciar_migracao()
        Dim wc_mensagemerro As String
        ' Set per client in the final producer pass: it starts True and turns False as soon as one
        ' proposal of that client names a different producer than the first.
        Dim wl_mesmoprodutor As Boolean
        ' Collects the proposal observation text (branch, identification and renewal codes, free
        ' notes) for one policy; it is reset before each policy.
        Dim wc_syswin_prop As String
        ' Collects the observation text for one auto item (inspection, clauses, invoice, exit
        ' date, dealer, endorsements); it is reset before each auto item.
        Dim wc_obs As String
        ' Holds the producer code read from a client's first proposal during the final pass, to be
        ' compared with the rest.
        Dim wn_produtor As Integer
        ' Person type of the current client, used only by the life and accident branches (6, 7, 8)
        ' to choose between the client's own data and the policy text for the insured person.
        Dim tp_pessoa As String = "F"
        ' Accumulates the client observation field; reset at the start of each client so text from
        ' one client never carries into the next.
        Dim wc_obs_clie As String = ""
        'essa area é para controlar as conexões dos bancos de dados

        Dim ccn As OleDbConnection = New OleDbConnection()
        ' The source is the dados.mdb file inside the folder held in wc_pasta, opened through the
        ' Jet OLE DB provider; this connection is separate from cn, which is the destination.
        ccn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + wc_pasta + "\dados.mdb"

        'AREA DE COMANDOS DO DATABASE WINSEG
        Try
            ' The source connection is opened only long enough to load the four support tables
            ' into dsWinSeg; it is closed afterwards and reopened later because the per-client
            ' policy loads need it again.
            ccn.Open()
            ' Loads all source clients; the main loop walks this table row by row, so its row
            ' count also decides how far the progress bar advances.
            carrega_tabela_suporte("clientes", "clientes", "codigo", dsWinSeg, ccn)
            ' Source producers are kept in memory so that a producer code missing from
            ' dbgProdutores can be inserted into the destination with its names and documents.
            carrega_tabela_suporte("produtores", "produtores", "codigo", dsWinSeg, ccn)
            ' Source insurers are kept in memory for the same reason: an insurer code missing from
            ' dbgSeguradoras is inserted using its name from this table.
            carrega_tabela_suporte("seguradoras", "seguradoras", "codigo", dsWinSeg, ccn)
            ' Only the first row of this table is read later, to fill the company parameters in
            ' the destination.
            carrega_tabela_suporte("parametros", "parametros", "nome", dsWinSeg, ccn)
            ccn.Close()
        Catch ex As Exception
            ' Close is called even if Open failed, which the OleDb connection accepts. The
            ' function then returns before anything touches the destination.
            ccn.Close()
            erro_comum()
            Return False
        End Try

        'AREA DE COMANDOS DO NOVO BANCO DO RENSARA

        'area de tratamento dos cadastros de clientes
        Dim cmd_cli_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_cli_grava.Connection = cn
        ' Inserts one client. The contato, status and produtor columns are fixed in the SQL ('' ,
        ' 1, 1), so every migrated client starts with producer 1 until the final pass may replace
        ' it.
        cmd_cli_grava.CommandText = "insert into clientes (nome,cpf,cnpj,pessoa,tipodoc,numdoc,datadoc,orgaodoc,nascimento,obs,contato,sexo,ecivil,status,produtor,datacadastro) values (@pnome,@pcpf,@pcnpj,@ppessoa,@ptipodoc,@pnumdoc,@pdatadoc,@porgaodoc,@pnascimento,@pobs,'',@psexo,@pecivil,1,1,@pdatacadastro)"
        ' OleDb binds these parameters by position, not by name, so the Add calls must stay in the
        ' same order as the placeholders in the values list; reordering either side silently
        ' shifts data into the wrong columns.
        cmd_cli_grava.Parameters.Add("pnome", OleDbType.VarChar)
        cmd_cli_grava.Parameters.Add("pcpf", OleDbType.VarChar)
        cmd_cli_grava.Parameters.Add("pcnpj", OleDbType.VarChar)
        cmd_cli_grava.Parameters.Add("ppessoa", OleDbType.VarChar)
        cmd_cli_grava.Parameters.Add("ptipodoc", OleDbType.Integer)
        cmd_cli_grava.Parameters.Add("pnumdoc", OleDbType.VarChar)
        cmd_cli_grava.Parameters.Add("pdatadoc", OleDbType.Date)
        cmd_cli_grava.Parameters.Add("porgaodoc", OleDbType.VarChar)
        cmd_cli_grava.Parameters.Add("pnascimento", OleDbType.Date)
        ' The observation is sent as LongVarChar because the concatenated client notes (phones,
        ' licence data, profession, e-mail, free text and footer) can be long.
        cmd_cli_grava.Parameters.Add("pobs", OleDbType.LongVarChar)
        cmd_cli_grava.Parameters.Add("psexo", OleDbType.VarChar)
        cmd_cli_grava.Parameters.Add("pecivil", OleDbType.Integer)
        cmd_cli_grava.Parameters.Add("pdatacadastro", OleDbType.Date)

        Dim cmd_cli_codigo As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_cli_codigo.Connection = cn
        ' Returns the highest client key. Because it runs inside the same transaction right after
        ' the insert, the value taken is the key of the row just written, and it is needed before
        ' the client's other rows can be linked.
        cmd_cli_codigo.CommandText = "select top 1 codcli from clientes order by codcli desc"

        Dim cmd_cli_finaliza As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_cli_finaliza.Connection = cn
        ' The client code column is filled only after the insert, because it is derived from the
        ' generated codcli, which does not exist until the row is written.
        cmd_cli_finaliza.CommandText = "update clientes set codigocliente=@pcodigocliente where codcli=@pcodcli"
        cmd_cli_finaliza.Parameters.Add("pcodigocliente", OleDbType.VarChar)
        cmd_cli_finaliza.Parameters.Add("pcodcli", OleDbType.Integer)

        'area de internet do cliente
        Dim cmd_cli_grava_net As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_cli_grava_net.Connection = cn
        ' E-mail rows are written with type 1, an empty note and padrao 'S', so the single
        ' migrated address becomes the client's default internet contact.
        cmd_cli_grava_net.CommandText = "insert into internetcliente (codcli,codtipointernet,internet,obs,padrao) values (@pcodcli,1,@pinternet,'','S')"
        cmd_cli_grava_net.Parameters.Add("pcodcli", OleDbType.Integer)
        cmd_cli_grava_net.Parameters.Add("pinternet", OleDbType.VarChar)

        'area de endereço do cliente
        Dim cmd_cli_grava_end As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_cli_grava_end.Connection = cn
        ' Number and complement are written as empty strings because the source keeps a whole
        ' address in one text, which is only split into street type and street name.
        cmd_cli_grava_end.CommandText = "insert into enderecoscliente (codcli,codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,padrao) values (@pcodcli,@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,'','',@pbairro,@pcidade,@pestado,@ppadrao)"
        cmd_cli_grava_end.Parameters.Add("pcodcli", OleDbType.VarChar)
        cmd_cli_grava_end.Parameters.Add("pcodtipoendereco", OleDbType.VarChar)
        cmd_cli_grava_end.Parameters.Add("pcep", OleDbType.VarChar)
        cmd_cli_grava_end.Parameters.Add("ptipologradouro", OleDbType.VarChar)
        cmd_cli_grava_end.Parameters.Add("plogradouro", OleDbType.VarChar)
        cmd_cli_grava_end.Parameters.Add("pbairro", OleDbType.VarChar)
        cmd_cli_grava_end.Parameters.Add("pcidade", OleDbType.VarChar)
        cmd_cli_grava_end.Parameters.Add("pestado", OleDbType.VarChar)
        cmd_cli_grava_end.Parameters.Add("ppadrao", OleDbType.VarChar)

        'area de pastas de seguros
        Dim cmd_pasta_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_pasta_grava.Connection = cn
        ' Each policy gets its own folder row linking the branch code to the client; the folder
        ' key is then read back with the next command.
        cmd_pasta_grava.CommandText = "insert into seg_pasta (codramo,codcli) values (@pcodramo,@pcodcli)"
        cmd_pasta_grava.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_pasta_grava.Parameters.Add("pcodcli", OleDbType.Integer)

        Dim cmd_pasta_codigo As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_pasta_codigo.Connection = cn
        ' Highest folder key, used right after each folder insert to link the proposal to it.
        cmd_pasta_codigo.CommandText = "select top 1 chavepasta from seg_pasta order by chavepasta desc"

        'area de proposta de seguros
        Dim cmd_prop_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_prop_grava.Connection = cn
        ' Inserts one proposal. codigogrupo is fixed at 1 in the SQL, so only 28 parameters exist
        ' for the 29 columns, and they follow the column order exactly.
        cmd_prop_grava.CommandText = "insert into seg_proposta (chavepasta,codseg,codprod,tipoproposta,tipoendosso,cmpendosso,automatica,dtemissao,dtiniciovig,dtfinalvig,nproposta,napolice,nendosso,desccorretor,emitido,frota,obs,tipomovimento,premioliquido,comissaotrab,impostoretido,qtdparccomissao,dtparccomissao,qtdparcseguro,tipovencimento,status,motivonaorenova,codigogrupo,datacadastroproposta) values (@pchavepasta,@pcodseg,@pcodprod,@ptipoproposta,@ptipoendosso,@pcmpendosso,@pautomatica,@pdtemissao,@pdtiniciovig,@pdtfinalvig,@pnproposta,@pnapolice,@pnendosso,@pdesccorretor,@pemitido,@pfrota,@pobs,@ptipomovimento,@ppremioliquido,@pcomissaotrab,@pimpostoretido,@pqtdparccomissao,@pdtparccomissao,@pqtdparcseguro,@ptipovencimento,@pstatus,@pmotivonaorenova,1,@pdatacadastroproposta)"
        cmd_prop_grava.Parameters.Add("pchavepasta", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("pcodseg", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("pcodprod", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("ptipoproposta", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("ptipoendosso", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("pcmpendosso", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pautomatica", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pdtemissao", OleDbType.Date)
        cmd_prop_grava.Parameters.Add("pdtiniciovig", OleDbType.Date)
        cmd_prop_grava.Parameters.Add("pdtfinalvig", OleDbType.Date)
        cmd_prop_grava.Parameters.Add("pnproposta", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pnapolice", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pnendosso", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pdesccorretor", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pemitido", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("pfrota", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pobs", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("ptipomovimento", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("ppremioliquido", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pcomissaotrab", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pimpostoretido", OleDbType.VarChar)
        cmd_prop_grava.Parameters.Add("pqtdparccomissao", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("pdtparccomissao", OleDbType.Date)
        cmd_prop_grava.Parameters.Add("pqtdparcseguro", OleDbType.Integer)
        cmd_prop_grava.Parameters.Add("ptipovencimento", OleDbType.Integer)
        ' Status and non-renewal reason are TinyInt parameters; the loop stores enumStatusProposta
        ' values and 0 or 6 in them.
        cmd_prop_grava.Parameters.Add("pstatus", OleDbType.TinyInt)
        cmd_prop_grava.Parameters.Add("pmotivonaorenova", OleDbType.TinyInt)
        cmd_prop_grava.Parameters.Add("pdatacadastroproposta", OleDbType.Date)

        Dim cmd_prop_codigo As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_prop_codigo.Connection = cn
        ' Highest proposal key, read right after each proposal insert. It becomes the parent key
        ' of the item and the value stored in origem.
        cmd_prop_codigo.CommandText = "select top 1 chaveproposta from seg_proposta order by chaveproposta desc"
        Dim cmd_prop_finaliza As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_prop_finaliza.Connection = cn
        ' After insert, each migrated proposal has its origem set to its own key.
        cmd_prop_finaliza.CommandText = "update seg_proposta set origem=@porigem where chaveproposta=@pchaveproposta"
        cmd_prop_finaliza.Parameters.Add("porigem", OleDbType.Integer)
        cmd_prop_finaliza.Parameters.Add("pchaveproposta", OleDbType.Integer)

        'ATUALIZA A TABELA DE CONTROLE PARA INFORMAR A MIGRAÇÃO WINSEG
        Dim cmd_grava_controle As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_grava_controle.Connection = cn
        ' The update has no WHERE clause, so it writes the same counter into every row of
        ' controle.
        cmd_grava_controle.CommandText = "update controle set migrouwinseg=@pmigrouwinseg"
        cmd_grava_controle.Parameters.Add("pmigrouwinseg", OleDbType.Integer)
        ' The value is computed here, before the migration starts, from wn_qtdmigracao plus one.
        ' The update that stores it only runs after all clients have been copied.
        cmd_grava_controle.Parameters("pmigrouwinseg").Value = wn_qtdmigracao + 1

        'area da tabela de seguradoras
        Dim cmd_segnova_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_segnova_grava.Connection = cn
        ' New insurers get calculation type 'P' and a fixed registration code; only the
        ' description comes from the source.
        cmd_segnova_grava.CommandText = "insert into seguradoras (descricao,tipocalculo,codigosusep) values (@pdescricao,'P','00000')"
        cmd_segnova_grava.Parameters.Add("pdescricao", OleDbType.VarChar)

        Dim cmd_segnova_codigo As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_segnova_codigo.Connection = cn
        cmd_segnova_codigo.CommandText = "select top 1 codseg from seguradoras order by codseg desc"
        Dim cmd_seg_finaliza As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_seg_finaliza.Connection = cn
        ' A newly inserted insurer gets its ordering value equal to its own key, so it sorts after
        ' the existing ones.
        cmd_seg_finaliza.CommandText = "update seguradoras set ordem=@pordem where codseg=@pcodseg"
        cmd_seg_finaliza.Parameters.Add("pordem", OleDbType.Integer)
        cmd_seg_finaliza.Parameters.Add("pcodseg", OleDbType.Integer)


        'area da tabela de produtores
        Dim cmd_produtornovo_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_produtornovo_grava.Connection = cn
        ' New producers copy the short name (cut to 20 characters in the loop), full name, person
        ' type and both documents from the source producer row.
        cmd_produtornovo_grava.CommandText = "insert into produtores (nome,nomecompleto,pessoa,cpf,cnpj) values (@pnome,@pnomecompleto,@ppessoa,@pcpf,@pcnpj)"
        cmd_produtornovo_grava.Parameters.Add("pnome", OleDbType.VarChar)
        cmd_produtornovo_grava.Parameters.Add("pnomecompleto", OleDbType.VarChar)
        cmd_produtornovo_grava.Parameters.Add("ppessoa", OleDbType.VarChar)
        cmd_produtornovo_grava.Parameters.Add("pcpf", OleDbType.VarChar)
        cmd_produtornovo_grava.Parameters.Add("pcnpj", OleDbType.VarChar)

        Dim cmd_produtornovo_codigo As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_produtornovo_codigo.Connection = cn
        cmd_produtornovo_codigo.CommandText = "select top 1 codprod from produtores order by codprod desc"
        Dim cmd_produtor_finaliza As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_produtor_finaliza.Connection = cn
        ' Like insurers, a newly inserted producer receives ordem equal to its own generated key.
        cmd_produtor_finaliza.CommandText = "update produtores set ordem=@pordem where codprod=@pcodprod"
        cmd_produtor_finaliza.Parameters.Add("pordem", OleDbType.Integer)
        cmd_produtor_finaliza.Parameters.Add("pcodprod", OleDbType.Integer)


        'area de itensauto do seguro
        Dim cmd_itemauto_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_itemauto_grava.Connection = cn
        ' Inserts the vehicle item of an auto policy. 24 parameters are added below in the same
        ' order as these 24 placeholders.
        cmd_itemauto_grava.CommandText = "insert into seg_itensauto (chaveproposta,nitem,descr,anofab,anomod,zerovf,portas,placa,chassi,renavam,combustivel,cor,uso,passageiros,bonus,tipofranquia,vlfranquia,kitgas,rastreador,blindadovf,chavequest,obsitem,licenciamento,finalplaca) values (@pchaveproposta,@pnitem,@pdescr,@panofab,@panomod,@pzerovf,@pportas,@pplaca,@pchassi,@prenavam,@pcombustivel,@pcor,@puso,@ppassageiros,@pbonus,@ptipofranquia,@pvlfranquia,@pkitgas,@prastreador,@pblindadovf,@pchavequest,@pobsitem,@plicenciamento,@pfinalplaca)"
        cmd_itemauto_grava.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("pnitem", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("pdescr", OleDbType.VarChar)
        cmd_itemauto_grava.Parameters.Add("panofab", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("panomod", OleDbType.Integer)
        ' The two Boolean parameters receive 0 or -1 from the loop rather than True or False.
        cmd_itemauto_grava.Parameters.Add("pzerovf", OleDbType.Boolean)
        cmd_itemauto_grava.Parameters.Add("pportas", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("pplaca", OleDbType.VarChar)
        cmd_itemauto_grava.Parameters.Add("pchassi", OleDbType.VarChar)
        cmd_itemauto_grava.Parameters.Add("prenavam", OleDbType.VarChar)
        cmd_itemauto_grava.Parameters.Add("pcombustivel", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("pcor", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("puso", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("ppassageiros", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("pbonus", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("ptipofranquia", OleDbType.Integer)
        ' The deductible value is sent as text, and the loop copies the raw source value into it.
        cmd_itemauto_grava.Parameters.Add("pvlfranquia", OleDbType.VarChar)
        cmd_itemauto_grava.Parameters.Add("pkitgas", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("prastreador", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("pblindadovf", OleDbType.Boolean)
        cmd_itemauto_grava.Parameters.Add("pchavequest", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("pobsitem", OleDbType.VarChar)
        cmd_itemauto_grava.Parameters.Add("plicenciamento", OleDbType.Integer)
        cmd_itemauto_grava.Parameters.Add("pfinalplaca", OleDbType.VarChar)

        'area do itens residencial do seguro
        Dim cmd_itemre_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_itemre_grava.Connection = cn
        ' Residential and generic items share this insert. For generic branches, the street column
        ' doubles as the place where the policy's model text is kept.
        cmd_itemre_grava.CommandText = "insert into seg_itensre (chaveproposta,nitem,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,obsitem) values (@pchaveproposta,@pnitem,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@pobsitem)"
        cmd_itemre_grava.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itemre_grava.Parameters.Add("pnitem", OleDbType.Integer)
        cmd_itemre_grava.Parameters.Add("pcep", OleDbType.VarChar)
        cmd_itemre_grava.Parameters.Add("ptipologradouro", OleDbType.VarChar)
        cmd_itemre_grava.Parameters.Add("plogradouro", OleDbType.VarChar)
        cmd_itemre_grava.Parameters.Add("pnumero", OleDbType.VarChar)
        cmd_itemre_grava.Parameters.Add("pcomplemento", OleDbType.VarChar)
        cmd_itemre_grava.Parameters.Add("pbairro", OleDbType.VarChar)
        cmd_itemre_grava.Parameters.Add("pcidade", OleDbType.VarChar)
        cmd_itemre_grava.Parameters.Add("pestado", OleDbType.VarChar)
        cmd_itemre_grava.Parameters.Add("pobsitem", OleDbType.VarChar)

        'area de itenspessoas para vida, acidentes e etc
        Dim cmd_itempessoa_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_itempessoa_grava.Connection = cn
        ' Person items for life and accident branches: the mother's name is left empty and the
        ' status is fixed to 'A' in the SQL.
        cmd_itempessoa_grava.CommandText = "insert into seg_itenspessoas (chaveproposta,titular,nascimento,ecivil,sexo,dtinclusao,dtiniciovig,nomemae,status,obsitem) values (@pchaveproposta,@ptitular,@pnascimento,@pecivil,@psexo,@pdtinclusao,@pdtiniciovig,'','A',@pobsitem)"
        cmd_itempessoa_grava.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_itempessoa_grava.Parameters.Add("ptitular", OleDbType.VarChar)
        cmd_itempessoa_grava.Parameters.Add("pnascimento", OleDbType.Date)
        cmd_itempessoa_grava.Parameters.Add("pecivil", OleDbType.Integer)
        cmd_itempessoa_grava.Parameters.Add("psexo", OleDbType.VarChar)
        cmd_itempessoa_grava.Parameters.Add("pdtinclusao", OleDbType.Date)
        cmd_itempessoa_grava.Parameters.Add("pdtiniciovig", OleDbType.Date)
        cmd_itempessoa_grava.Parameters.Add("pobsitem", OleDbType.VarChar)

        'comando para buscar a chave do item, usado para inserir os complementos do item (coberturas, acessorios e clausulas)
        Dim cmd_itemauto_codigo As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_itemauto_codigo.Connection = cn
        ' Highest auto item key, read right after each auto insert. The coverage, accessory and
        ' clause rows for that vehicle hang from this key.
        cmd_itemauto_codigo.CommandText = "select top 1 chaveitem from seg_itensauto order by chaveitem desc"

        'area de itenscobertura do seguro
        Dim cmd_itemcobertura_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_itemcobertura_grava.Connection = cn
        ' Coverage rows link a branch, an item key, a coverage code and an insured amount sent as
        ' Single.
        cmd_itemcobertura_grava.CommandText = "insert into seg_itenscobertura (codramo,chaveitem,chavecobertura,valorsegurado) values (@pcodramo,@pchaveitem,@pchavecobertura,@pvalorsegurado)"
        cmd_itemcobertura_grava.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_itemcobertura_grava.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmd_itemcobertura_grava.Parameters.Add("pchavecobertura", OleDbType.Integer)
        cmd_itemcobertura_grava.Parameters.Add("pvalorsegurado", OleDbType.Single)

        'area de itensacessorios do seguro
        Dim cmd_itemacessorio_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_itemacessorio_grava.Connection = cn
        ' Accessory rows also carry an ordem so that several accessories on one item are numbered
        ' 1, 2 and so on.
        cmd_itemacessorio_grava.CommandText = "insert into seg_itensacessorio (chaveitem,chaveacessorio,valorsegurado,ordem) values (@pchaveitem,@pchaveacessorio,@pvalorsegurado,@pordem)"
        cmd_itemacessorio_grava.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmd_itemacessorio_grava.Parameters.Add("pchaveacessorio", OleDbType.Integer)
        cmd_itemacessorio_grava.Parameters.Add("pvalorsegurado", OleDbType.Single)
        cmd_itemacessorio_grava.Parameters.Add("pordem", OleDbType.Integer)

        'area de camposseguroitens
        Dim cmd_itemcampos_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_itemcampos_grava.Connection = cn
        cmd_itemcampos_grava.CommandText = "insert into camposseguroitem (codorigem,codramo,codcampo,descricao) values (@pcodorigem,1,1,@pdescricao)"
        cmd_itemcampos_grava.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmd_itemcampos_grava.Parameters.Add("pdescricao", OleDbType.VarChar)

        'area de itensclausula do seguro
        Dim cmd_itemclausula_grava As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_itemclausula_grava.Connection = cn
        ' Clause rows link an item to one special clause code; the loop writes at most one per
        ' auto item.
        cmd_itemclausula_grava.CommandText = "insert into seg_itensclausula (codramo,chaveitem,chaveclausula) values (@pcodramo,@pchaveitem,@pchaveclausula)"
        cmd_itemclausula_grava.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_itemclausula_grava.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmd_itemclausula_grava.Parameters.Add("pchaveclausula", OleDbType.Integer)

        'area de parametros
        Dim cmd_parametros_finaliza As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_parametros_finaliza.Connection = cn
        ' Company parameter update with no WHERE clause, so every row of parametros in the
        ' destination receives the values from the source's first parameter row.
        cmd_parametros_finaliza.CommandText = "update parametros set nome=@pnome,endereco=@pendereco,bairro=@pbairro,cidade=@pcidade,estado=@pestado,cep=@pcep,fone=@pfone,fax=@pfax,website=@pwebsite,email=@pemail"
        cmd_parametros_finaliza.Parameters.Add("pnome", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pendereco", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pbairro", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pcidade", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pestado", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pcep", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pfone", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pfax", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pwebsite", OleDbType.VarChar)
        cmd_parametros_finaliza.Parameters.Add("pemail", OleDbType.VarChar)

        'comando para carregar os parametros no datasource, no final do processo serve para atualizar o datasource que alimenta o programa
        Dim cmd_atuaparametrocorretora As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_atuaparametrocorretora.Connection = cn
        ' Reads the destination parameters back after the update, so the shared dsParametros copy
        ' used by the rest of the program matches what was just written.
        cmd_atuaparametrocorretora.CommandText = "select * from parametros"

        'comando para carregar os parametros no datasource, no final do processo serve para atualizar o datasource que alimenta o programa
        Dim cmd_atuacontrole As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_atuacontrole.Connection = cn
        ' Reads the control table back for the same reason, after the migration counter has been
        ' updated.
        cmd_atuacontrole.CommandText = "select * from controle"

        'comando para carregar todos os dados da tabela de clientes, para determinar qual é o produtor do cliente
        Dim cmd_clientes As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_clientes.Connection = cn
        ' Selects all clients in the destination, not only the ones added by this run, so the
        ' producer pass can also change clients that already existed.
        cmd_clientes.CommandText = "select codcli,produtor from clientes"

        'comando para carregar todos os dados da tabela de propostas, para determinar qual é o produtor do cliente
        Dim cmd_produtoresposs As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_produtoresposs.Connection = cn
        ' Lists the producer of every proposal in every folder of one client. Duplicates are kept,
        ' which is all the equality check needs.
        cmd_produtoresposs.CommandText = "select seg_proposta.codprod from seg_proposta inner join seg_pasta on seg_proposta.chavepasta=seg_pasta.chavepasta where seg_pasta.codcli=@pcodcli"
        cmd_produtoresposs.Parameters.Add("pcodcli", OleDbType.Integer)

        'comando para atualizar o produtor na tabela de cliente
        Dim cmd_atuaprodcliente As OleDb.OleDbCommand = New OleDb.OleDbCommand
        cmd_atuaprodcliente.Connection = cn
        ' Writes the single agreed producer into the client row.
        cmd_atuaprodcliente.CommandText = "update clientes set produtor=@pprodutor where codcli=@pcodcli"
        cmd_atuaprodcliente.Parameters.Add("pprodutor", OleDbType.Integer)
        cmd_atuaprodcliente.Parameters.Add("pcodcli", OleDbType.Integer)

        Try
            ' The destination connection cn must be open before BeginTransaction below. If opening
            ' fails, nothing has been written and the function returns False.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Return False
        End Try

        Try
            ' Reopens the source connection, which the per-client policy loads use. On failure the
            ' already open destination connection is closed before returning.
            ccn.Open()
        Catch ex As Exception
            cn.Close()
            erro_comum()
            Return False
        End Try

        Dim t_migra As OleDbTransaction
        ' The transaction starts only after both connections are open. Everything written through
        ' cn from here on either commits together or rolls back together.
        t_migra = cn.BeginTransaction()
        ' An OleDb command that runs on a connection with a pending transaction must have its
        ' Transaction property set, or execution throws. That is why each command built above,
        ' including the selects and the ones used by data adapters, is assigned t_migra.
        cmd_cli_grava.Transaction = t_migra
        cmd_grava_controle.Transaction = t_migra
        cmd_cli_finaliza.Transaction = t_migra
        cmd_cli_codigo.Transaction = t_migra
        cmd_cli_grava_net.Transaction = t_migra
        cmd_cli_grava_end.Transaction = t_migra
        cmd_pasta_grava.Transaction = t_migra
        cmd_pasta_codigo.Transaction = t_migra
        cmd_prop_grava.Transaction = t_migra
        cmd_prop_codigo.Transaction = t_migra
        cmd_prop_finaliza.Transaction = t_migra
        cmd_grava_controle.Transaction = t_migra
        cmd_segnova_grava.Transaction = t_migra
        cmd_segnova_codigo.Transaction = t_migra
        cmd_seg_finaliza.Transaction = t_migra
        cmd_produtornovo_grava.Transaction = t_migra
        cmd_produtornovo_codigo.Transaction = t_migra
        cmd_produtor_finaliza.Transaction = t_migra
        cmd_itemauto_grava.Transaction = t_migra
        cmd_itemauto_codigo.Transaction = t_migra
        cmd_itemcobertura_grava.Transaction = t_migra
        cmd_itemacessorio_grava.Transaction = t_migra
        cmd_itemclausula_grava.Transaction = t_migra
        cmd_itemcampos_grava.Transaction = t_migra
        cmd_itemre_grava.Transaction = t_migra
        cmd_itempessoa_grava.Transaction = t_migra
        cmd_parametros_finaliza.Transaction = t_migra
        cmd_atuaparametrocorretora.Transaction = t_migra
        cmd_atuacontrole.Transaction = t_migra
        cmd_clientes.Transaction = t_migra
        cmd_produtoresposs.Transaction = t_migra
        cmd_atuaprodcliente.Transaction = t_migra

        ' Everything from the parameter copy to the commit shares this Try, so an error in any
        ' client, policy or in the final pass is handled by the rollback in the Catch.
        Try
            'transferencia dos dados da caratcerisitca parametro
            With dsWinSeg.Tables("parametros").Rows(0)
                'transferência da caracteristica nome
                If IsDBNull(.Item("nome")) = True Then
                    ' Rows(0) assumes the source parametros table has at least one row; if it is
                    ' empty, the access throws and the whole migration is rolled back. A null name
                    ' becomes "CORRETORA", while the other null fields become empty strings.
                    cmd_parametros_finaliza.Parameters("pnome").Value = "CORRETORA"
                Else
                    cmd_parametros_finaliza.Parameters("pnome").Value = Trim(.Item("nome"))
                End If
                'transferência da caracteristica ENDEREÇO
                If IsDBNull(.Item("endereco")) = True Then
                    cmd_parametros_finaliza.Parameters("pendereco").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pendereco").Value = Trim(.Item("endereco"))
                End If
                'transferência da caracteristica BAIRRO
                If IsDBNull(.Item("bairro")) = True Then
                    cmd_parametros_finaliza.Parameters("pbairro").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pbairro").Value = Trim(.Item("bairro"))
                End If
                'transferência da caracteristica CIDADE
                If IsDBNull(.Item("cidade")) = True Then
                    cmd_parametros_finaliza.Parameters("pcidade").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pcidade").Value = Trim(.Item("cidade"))
                End If
                'transferência da caracteristica ESTADO
                If IsDBNull(.Item("estado")) = True Then
                    cmd_parametros_finaliza.Parameters("pestado").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pestado").Value = Trim(.Item("estado"))
                End If
                'transferência da caracteristica CEP
                If IsDBNull(.Item("cep")) = True Then
                    cmd_parametros_finaliza.Parameters("pcep").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pcep").Value = Trim(.Item("cep"))
                End If
                'transferência da caracteristica FONE
                If IsDBNull(.Item("fone")) = True Then
                    cmd_parametros_finaliza.Parameters("pfone").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pfone").Value = Trim(.Item("fone"))
                End If
                'transferência da caracteristica FAX
                If IsDBNull(.Item("fax")) = True Then
                    cmd_parametros_finaliza.Parameters("pfax").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pfax").Value = Trim(.Item("fax"))
                End If
                'transferência da caracteristica WEBSITE
                If IsDBNull(.Item("website")) = True Then
                    cmd_parametros_finaliza.Parameters("pwebsite").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pwebsite").Value = Trim(.Item("website"))
                End If
                'transferência da caracteristica EMAIL
                If IsDBNull(.Item("email")) = True Then
                    cmd_parametros_finaliza.Parameters("pemail").Value = ""
                Else
                    cmd_parametros_finaliza.Parameters("pemail").Value = Trim(.Item("email"))
                End If
                ' Runs once, before any client is copied; its effect stays pending inside the
                ' transaction until the final commit.
                cmd_parametros_finaliza.ExecuteNonQuery()
            End With

            'Grava a tabela de Clientes
            Dim wn_cont_cli As Integer
            ' Holds the destination key of the current client, used by its e-mail, address and
            ' folder inserts.
            Dim wn_codcli As Integer
            ' Index into the per-client seguros table; it is reset by the inner For for each
            ' client.
            Dim wn_cont_seg As Integer
            ' Holds the folder key at first, and is later reused for the auto item key once the
            ' item has been inserted.
            Dim wn_segcodigo As Integer
            ' Reused for several purposes: the mapped insurer code, then the mapped producer code,
            ' and in the final pass the loop index over candidate producers. A zero value after a
            ' lookup means no mapping was found.
            Dim wn_cont_veic As Integer
            ' Loop index over the mapping grids and over the source insurer and producer tables.
            Dim wn_cont_cia As Integer
            ' Holds the proposal key for the current policy, used as the parent of whichever item
            ' row is written.
            Dim wn_itemcodigo As Integer

            'area que carrega o rename que identifica o cliente a ser migrado
            For wn_cont_cli = 0 To dsWinSeg.Tables("clientes").Rows.Count - 1
                ' Advances the progress bar once per client. Its Maximum must leave room for the
                ' full client count, because a ProgressBar rejects a Value above Maximum and that
                ' exception would roll back everything.
                barra.Value = barra.Value + 1
                With dsWinSeg.Tables("clientes").Rows(wn_cont_cli)
                    'trecho de programa para migrar cada cliente do winseg para o rensara
                    'comeca a transferencia dos dados para o rensara

                    'Nome (NOME)
                    If IsDBNull(.Item("nome")) = True Then
                        ' Null text columns are written as empty strings rather than NULL, so the
                        ' destination text columns receive no nulls for name, CPF or CNPJ.
                        cmd_cli_grava.Parameters("pnome").Value = ""
                    Else
                        cmd_cli_grava.Parameters("pnome").Value = .Item("nome")
                    End If

                    'CPF (CPF)
                    If IsDBNull(.Item("cpf")) = True Then
                        cmd_cli_grava.Parameters("pcpf").Value = ""
                    Else
                        cmd_cli_grava.Parameters("pcpf").Value = .Item("cpf")
                    End If

                    'CNPJ  (CNPJ)
                    If IsDBNull(.Item("cnpj")) = True Then
                        cmd_cli_grava.Parameters("pcnpj").Value = ""
                    Else
                        cmd_cli_grava.Parameters("pcnpj").Value = .Item("cnpj")
                    End If

                    'PESSOA (PESSOA)
                    If IsDBNull(.Item("pessoa")) = True Then
                        ' A null person type defaults to "F"; any non-null value is copied as it
                        ' is, so the address type test further down sees the same value.
                        cmd_cli_grava.Parameters("ppessoa").Value = "F"
                    Else
                        cmd_cli_grava.Parameters("ppessoa").Value = .Item("pessoa")
                    End If


                    'TIPODOC () 1-CPF 2-OUTROS  WINSEG (TIPODOC) 1-RG 2-Contrato Social 3-Dec. Firma 4-CNH 5-RNE 6-PASSAPORTE
                    If IsDBNull(.Item("tipodoc")) = True Then
                        ' Document type: null or 0 becomes 1, and any other number is copied
                        ' unchanged; for example a source 4 stays 4.
                        cmd_cli_grava.Parameters("ptipodoc").Value = 1
                    Else
                        If .Item("tipodoc") = 0 Then
                            cmd_cli_grava.Parameters("ptipodoc").Value = 1
                        Else
                            cmd_cli_grava.Parameters("ptipodoc").Value = .Item("tipodoc")
                        End If
                    End If

                    'NÚMERO (RGIETC) 
                    If IsDBNull(.Item("numdoc")) = True Then
                        cmd_cli_grava.Parameters("pnumdoc").Value = ""
                    Else
                        cmd_cli_grava.Parameters("pnumdoc").Value = .Item("numdoc")
                    End If

                    'DATADOC ()
                    If IsDBNull(.Item("datadoc")) = True Then
                        ' Unlike the text columns, a missing document date or birth date is passed
                        ' as DBNull so that the date column stays NULL instead of receiving a
                        ' made-up date.
                        cmd_cli_grava.Parameters("pdatadoc").Value = System.DBNull.Value
                    Else
                        cmd_cli_grava.Parameters("pdatadoc").Value = .Item("datadoc")
                    End If

                    'ORGÃOEMISSOR ()
                    If IsDBNull(.Item("orgaodoc")) = True Then
                        cmd_cli_grava.Parameters("porgaodoc").Value = ""
                    Else
                        cmd_cli_grava.Parameters("porgaodoc").Value = .Item("orgaodoc")
                    End If

                    'NASCIMENTO
                    If IsDBNull(.Item("nascimento")) = True Then
                        cmd_cli_grava.Parameters("pnascimento").Value = System.DBNull.Value
                    Else
                        cmd_cli_grava.Parameters("pnascimento").Value = .Item("nascimento")
                    End If

                    ' OBSERVACAO CAMPO (OBS)

                    wc_obs_clie = ""
                    'observações envolvendo a cnh dos clientes
                    If IsDBNull(.Item("fones")) = False Then
                        ' Each part of the observation is appended after a line break only when it
                        ' is present and not blank. For example, phones "1234" and no other data
                        ' give a line break, "FONES: 1234", a line break and the fixed migration
                        ' footer.
                        If Trim(.Item("fones")) <> "" Then
                            wc_obs_clie = wc_obs_clie + vbCrLf + "FONES: " + Trim(.Item("fones"))
                        End If
                    End If

                    If IsDBNull(.Item("cnh")) = False Then
                        If Trim(.Item("cnh")) <> "" Then
                            wc_obs_clie = wc_obs_clie + vbCrLf + "CNH: " + Trim(.Item("cnh"))
                        End If
                    End If

                    If IsDBNull(.Item("exame")) = False Then
                        ' The licence exam date is converted with CDate and then formatted by
                        ' formatdate before being written into the observation text.
                        wc_obs_clie = wc_obs_clie + vbCrLf + "VALIDADE EXAME CNH: " + formatdate(CDate(.Item("exame")))
                    End If

                    If IsDBNull(.Item("primeira")) = False Then
                        wc_obs_clie = wc_obs_clie + vbCrLf + "PRIMEIRA HABILITAÇÃO: " + formatdate(CDate(.Item("primeira")))
                    End If

                    If IsDBNull(.Item("profissao")) = False Then
                        If Trim(.Item("profissao")) <> "" Then
                            wc_obs_clie = wc_obs_clie + vbCrLf + "PROFISSÃO: " + Trim(.Item("profissao"))
                        End If
                    End If

                    If IsDBNull(.Item("obs")) = False Then
                        If Trim(.Item("obs")) <> "" Then
                            ' The free observation text is appended without trimming, unlike the
                            ' other parts.
                            wc_obs_clie = wc_obs_clie + vbCrLf + "OBS: " & .Item("obs")
                        End If
                    End If

                    Dim wl_email_migra As Boolean = False
                    Dim wc_email_grava As String = ""

                    'configurar cliente sem EMAIL para o sistema
                    If IsDBNull(.Item("email")) = False Then
                        If Trim(.Item("email")) <> "" Then
                            ' When valida_email returns text, that text is used and the address
                            ' also gets its own internet row. When it returns an empty string, the
                            ' trimmed raw e-mail is kept, but only as observation text.
                            wc_email_grava = valida_email(Trim(.Item("email")))
                            If wc_email_grava <> "" Then
                                wl_email_migra = True
                            Else
                                wc_email_grava = Trim(.Item("email"))
                            End If
                        End If
                    End If

                    If wc_email_grava <> "" Then
                        ' The e-mail, whether accepted or not, is also written into the
                        ' observation text, without a label.
                        wc_obs_clie = wc_obs_clie + vbCrLf + wc_email_grava
                    End If

                    ' The footer is added to every client, so the observation is never empty even
                    ' when all source fields are null.
                    wc_obs_clie += vbCrLf + "CLIENTE MIGRADO DO SISTEMA WINSEG"

                    cmd_cli_grava.Parameters("pobs").Value = Trim(wc_obs_clie)

                    'SEXO
                    If IsDBNull(.Item("sexo")) = True Then
                        ' Sex defaults to "M" when null or blank; otherwise the trimmed source
                        ' value is written unchanged.
                        cmd_cli_grava.Parameters("psexo").Value = "M"
                    Else
                        If Trim(.Item("sexo")) = "" Then
                            cmd_cli_grava.Parameters("psexo").Value = "M"
                        Else
                            cmd_cli_grava.Parameters("psexo").Value = Trim(.Item("sexo"))
                        End If
                    End If

                    'ECIVIL
                    If IsDBNull(.Item("ecivil")) = True Then
                        ' Null or blank civil status maps to 6, the same value the Case Else below
                        ' uses for unknown codes.
                        cmd_cli_grava.Parameters("pecivil").Value = 6
                    Else
                        If Trim(.Item("ecivil")) = "" Then
                            cmd_cli_grava.Parameters("pecivil").Value = 6
                        Else
                            ' Civil status 1, 2 and 3 keep their value, 4 becomes 5, and a null,
                            ' blank or any other value becomes 6.
                            Select Case .Item("ecivil")
                                Case 1  'casado
                                    cmd_cli_grava.Parameters("pecivil").Value = 1
                                Case 2  'separado
                                    cmd_cli_grava.Parameters("pecivil").Value = 2
                                Case 3  'divorciado
                                    cmd_cli_grava.Parameters("pecivil").Value = 3
                                Case 4  'solteiro
                                    cmd_cli_grava.Parameters("pecivil").Value = 5
                                Case Else
                                    cmd_cli_grava.Parameters("pecivil").Value = 6
                            End Select
                        End If
                    End If

                    ' The registration date is the day the migration runs, not any date taken from
                    ' the source.
                    cmd_cli_grava.Parameters("pdatacadastro").Value = Today
                    'transferencia dos dados para o rensara
                    cmd_cli_grava.ExecuteNonQuery()

                    'recupera codigo do rensara para gerar o codigo alternativo para usar nas pastas e clientes
                    wn_codcli = cmd_cli_codigo.ExecuteScalar
                    ' wn_codcli is the key read back with the top-1 query just before. It becomes
                    ' both the client code text built by strzeron and the row selector of this
                    ' update.
                    cmd_cli_finaliza.Parameters("pcodigocliente").Value = strzeron(wn_codcli, 5)
                    cmd_cli_finaliza.Parameters("pcodcli").Value = wn_codcli
                    cmd_cli_finaliza.ExecuteNonQuery()

                    'transfere o registro de NET do cliente
                    If wl_email_migra Then
                        ' Only e-mails that valida_email accepted reach this insert; the address
                        ' is stored in lower case.
                        cmd_cli_grava_net.Parameters("pcodcli").Value = wn_codcli
                        cmd_cli_grava_net.Parameters("pinternet").Value = LCase(wc_email_grava)
                        cmd_cli_grava_net.ExecuteNonQuery()
                    End If

                    ' These keep the client's first usable address, trimmed. Residential items of
                    ' this client later copy it, so they must be reset for each client, which the
                    ' declaration inside the loop does.
                    Dim tl_tipologradouro As String = ""
                    Dim tl_logradouro As String = ""
                    Dim tl_bairro As String = ""
                    Dim tl_cidade As String = ""
                    Dim tl_estado As String = ""
                    Dim tl_cep As String = ""

                    'transfere o registro de ENDEREÇO do cliente
                    If IsDBNull(.Item("endereco")) = False Then
                        ' A null or blank main address writes no address row and leaves the tl_
                        ' values empty.
                        If Trim(.Item("endereco")) <> "" Then

                            ' The same address command is reused for the main address and for the
                            ' second address, so every parameter is assigned again before each
                            ' execution.
                            cmd_cli_grava_end.Parameters("pcodcli").Value = wn_codcli
                            ' When separa_endereco returns True, wc_endparte1 is taken as the
                            ' street type and wc_endparte2 as the street name. Otherwise the type
                            ' defaults to "RUA" and the whole trimmed text goes into the street
                            ' name.
                            If separa_endereco(.Item("endereco")) = True Then
                                cmd_cli_grava_end.Parameters("ptipologradouro").Value = Trim(wc_endparte1)
                                cmd_cli_grava_end.Parameters("plogradouro").Value = Trim(wc_endparte2)
                                tl_tipologradouro = Trim(wc_endparte1)
                                tl_logradouro = Trim(wc_endparte2)
                            Else
                                cmd_cli_grava_end.Parameters("ptipologradouro").Value = "RUA"
                                cmd_cli_grava_end.Parameters("plogradouro").Value = Trim(.Item("endereco"))
                                tl_tipologradouro = "RUA"
                                tl_logradouro = Trim(.Item("endereco"))
                            End If

                            'aqui a situacao, queria garantir que o tipo do endereco, x fisica e x juridica esteja batendo certinho
                            If IsDBNull(.Item("pessoa")) = True Then
                                ' Address type 1 is used when the person type is null or exactly
                                ' "F". Any other value, such as "J", gives type 2.
                                cmd_cli_grava_end.Parameters("pcodtipoendereco").Value = 1
                            Else
                                If .Item("pessoa") = "F" Then
                                    cmd_cli_grava_end.Parameters("pcodtipoendereco").Value = 1
                                Else
                                    cmd_cli_grava_end.Parameters("pcodtipoendereco").Value = 2
                                End If
                            End If

                            ' Both the main and the second address are written with padrao "S".
                            cmd_cli_grava_end.Parameters("ppadrao").Value = "S"

                            ' A missing district, city, state or postcode is written as an empty
                            ' string and leaves the matching tl_ value empty.
                            If IsDBNull(.Item("bairro")) = False Then
                                cmd_cli_grava_end.Parameters("pbairro").Value = Trim(.Item("bairro"))
                                tl_bairro = Trim(.Item("bairro"))
                            Else
                                cmd_cli_grava_end.Parameters("pbairro").Value = ""
                            End If

                            If IsDBNull(.Item("cidade")) = False Then
                                cmd_cli_grava_end.Parameters("pcidade").Value = Trim(.Item("cidade"))
                                tl_cidade = Trim(.Item("cidade"))
                            Else
                                cmd_cli_grava_end.Parameters("pcidade").Value = ""
                            End If

                            If IsDBNull(.Item("estado")) = False Then
                                cmd_cli_grava_end.Parameters("pestado").Value = Trim(.Item("estado"))
                                tl_estado = Trim(.Item("estado"))
                            Else
                                cmd_cli_grava_end.Parameters("pestado").Value = ""
                            End If

                            If IsDBNull(.Item("cep")) = False Then
                                cmd_cli_grava_end.Parameters("pcep").Value = Trim(.Item("cep"))
                                tl_cep = Trim(.Item("cep"))
                            Else
                                cmd_cli_grava_end.Parameters("pcep").Value = ""
                            End If

                            ' This inserts the main address only when the source address text was
                            ' non-blank.
                            cmd_cli_grava_end.ExecuteNonQuery()
                        End If
                    End If

                    'caso o cliente possua mais de um endereço ----------------
                    If IsDBNull(.Item("oendereco")) = False Then
                        If Trim(.Item("oendereco")) <> "" Then

                            ' The second address feeds the tl_ values only when the main address
                            ' produced no street. For example, a blank endereco and a filled
                            ' oendereco make the residential item use the second address.
                            Dim wl_sem_endereco As Boolean = (tl_logradouro = "")
                            cmd_cli_grava_end.Parameters("pcodcli").Value = wn_codcli
                            If separa_endereco(.Item("oendereco")) = True Then
                                cmd_cli_grava_end.Parameters("ptipologradouro").Value = Trim(wc_endparte1)
                                cmd_cli_grava_end.Parameters("plogradouro").Value = Trim(wc_endparte2)
                                If wl_sem_endereco Then
                                    tl_tipologradouro = Trim(wc_endparte1)
                                    tl_logradouro = Trim(wc_endparte2)
                                End If

                            Else
                                cmd_cli_grava_end.Parameters("ptipologradouro").Value = "RUA"
                                cmd_cli_grava_end.Parameters("plogradouro").Value = Trim(.Item("oendereco"))
                                If wl_sem_endereco Then
                                    tl_tipologradouro = "RUA"
                                    tl_logradouro = Trim(.Item("oendereco"))
                                End If
                            End If

                            'aqui a situacao, queria garantir que o tipo do endereco, x fisica e x juridica esteja batendo certinho
                            If IsDBNull(.Item("pessoa")) = True Then
                                ' Same rule as the main address: a null person type or "F" gives
                                ' type 1, anything else gives type 2.
                                cmd_cli_grava_end.Parameters("pcodtipoendereco").Value = 1
                            Else
                                If .Item("pessoa") = "F" Then
                                    cmd_cli_grava_end.Parameters("pcodtipoendereco").Value = 1
                                Else
                                    cmd_cli_grava_end.Parameters("pcodtipoendereco").Value = 2
                                End If
                            End If

                            cmd_cli_grava_end.Parameters("ppadrao").Value = "S"

                            ' The second address reads its district, city, state and postcode from
                            ' the o-prefixed source columns.
                            If IsDBNull(.Item("obairro")) = False Then
                                cmd_cli_grava_end.Parameters("pbairro").Value = Trim(.Item("obairro"))
                                If wl_sem_endereco Then
                                    tl_bairro = Trim(.Item("obairro"))
                                End If
                            Else
                                cmd_cli_grava_end.Parameters("pbairro").Value = ""
                            End If

                            If IsDBNull(.Item("ocidade")) = False Then
                                cmd_cli_grava_end.Parameters("pcidade").Value = Trim(.Item("ocidade"))
                                If wl_sem_endereco Then
                                    tl_cidade = Trim(.Item("ocidade"))
                                End If
                            Else
                                cmd_cli_grava_end.Parameters("pcidade").Value = ""
                            End If

                            If IsDBNull(.Item("oestado")) = False Then
                                cmd_cli_grava_end.Parameters("pestado").Value = Trim(.Item("oestado"))
                                If wl_sem_endereco Then
                                    tl_estado = Trim(.Item("oestado"))
                                End If
                            Else
                                cmd_cli_grava_end.Parameters("pestado").Value = ""
                            End If

                            If IsDBNull(.Item("ocep")) = False Then
                                cmd_cli_grava_end.Parameters("pcep").Value = Trim(.Item("ocep"))
                                If wl_sem_endereco Then
                                    tl_cep = Trim(.Item("ocep"))
                                End If
                            Else
                                cmd_cli_grava_end.Parameters("pcep").Value = ""
                            End If

                            ' A client can end up with two address rows, both marked as default,
                            ' when both source address texts are filled.
                            cmd_cli_grava_end.ExecuteNonQuery()
                        End If
                    End If

                    'buscar a informação dos seguros do cliente no winseg para transferir para o rensara
                    carrega_tabela_pint_conexao("seguros", "seguros", "codigo", dsWinSeg, "cliente", .Item("codigo"), ccn)

                    'rotina que grava os seguros de cada cliente
                    For wn_cont_seg = 0 To dsWinSeg.Tables("seguros").Rows.Count - 1
                        'micro-rotina para transferir o seguro
                        'transfere o registro de segurop

                        'INSERE A PASTA
                        Select Case dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("ramo")
                            ' Branch mapping for the folder: 1, 2 and 3 keep their code, 5 to 8
                            ' shift down by one (5 becomes 4, 8 becomes 7), and 4 or any other
                            ' code becomes 21.
                            Case 1
                                cmd_pasta_grava.Parameters("pcodramo").Value = 1
                            Case 2
                                cmd_pasta_grava.Parameters("pcodramo").Value = 2
                            Case 3
                                cmd_pasta_grava.Parameters("pcodramo").Value = 3
                            Case 4
                                cmd_pasta_grava.Parameters("pcodramo").Value = 21
                            Case 5
                                cmd_pasta_grava.Parameters("pcodramo").Value = 4
                            Case 6
                                cmd_pasta_grava.Parameters("pcodramo").Value = 5
                            Case 7
                                cmd_pasta_grava.Parameters("pcodramo").Value = 6
                            Case 8
                                cmd_pasta_grava.Parameters("pcodramo").Value = 7
                            Case Else
                                cmd_pasta_grava.Parameters("pcodramo").Value = 21
                        End Select
                        ' Every folder of this client points at wn_codcli, the key read back after
                        ' the client insert.
                        cmd_pasta_grava.Parameters("pcodcli").Value = wn_codcli
                        cmd_pasta_grava.ExecuteNonQuery()
                        ' The new folder key is read back and placed at once into the proposal's
                        ' folder parameter.
                        wn_segcodigo = cmd_pasta_codigo.ExecuteScalar
                        cmd_prop_grava.Parameters("pchavepasta").Value = wn_segcodigo

                        'INSERE A PROPOSTA

                        'configura a chave da seguradora
                        wn_cont_veic = 0
                        ' Linear search of the insurer mapping grid, comparing the source code in
                        ' CODSEGWW with the policy's insurer and taking CODSEGSS from the first
                        ' match. If nothing matches, wn_cont_veic stays 0.
                        For wn_cont_cia = 0 To dbgSeguradoras.Rows.Count - 1
                            If CInt(dbgSeguradoras.Item("CODSEGWW", wn_cont_cia).Value) = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("seguradora") Then
                                wn_cont_veic = dbgSeguradoras.Item("CODSEGSS", wn_cont_cia).Value
                                Exit For
                            End If
                        Next
                        If wn_cont_veic <> 0 Then
                            ' A mapped insurer is used directly. Otherwise the proposal gets
                            ' insurer 1 unless the source insurer is found and inserted below.
                            cmd_prop_grava.Parameters("pcodseg").Value = wn_cont_veic
                        Else
                            cmd_prop_grava.Parameters("pcodseg").Value = 1
                            'se seguradora nao cadastrada, incluir a seguradora
                            For wn_cont_cia = 0 To dsWinSeg.Tables("seguradoras").Rows.Count - 1
                                ' When the policy's insurer code is found in the source insurers,
                                ' its name is cut to 20 characters and inserted, the new key is
                                ' read back, and a grid row is added. Later policies with the same
                                ' insurer then hit the mapping instead of inserting again.
                                If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("seguradora") = dsWinSeg.Tables("seguradoras").Rows(wn_cont_cia).Item("codigo") Then
                                    cmd_segnova_grava.Parameters("pdescricao").Value = Mid(dsWinSeg.Tables("seguradoras").Rows(wn_cont_cia).Item("nome"), 1, 20)
                                    cmd_segnova_grava.ExecuteNonQuery()
                                    wn_cont_veic = cmd_segnova_codigo.ExecuteScalar
                                    cmd_seg_finaliza.Parameters("pordem").Value = wn_cont_veic
                                    cmd_seg_finaliza.Parameters("pcodseg").Value = wn_cont_veic
                                    cmd_seg_finaliza.ExecuteNonQuery()
                                    Me.dbgSeguradoras.Rows.Add()
                                    dbgSeguradoras.Item("CODSEGWW", dbgSeguradoras.Rows.Count - 1).Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("seguradora")
                                    dbgSeguradoras.Item("CODSEGSS", dbgSeguradoras.Rows.Count - 1).Value = wn_cont_veic
                                    cmd_prop_grava.Parameters("pcodseg").Value = wn_cont_veic
                                End If
                            Next
                        End If

                        ' Same lookup for producers, comparing PRODW with the policy's producer
                        ' and taking PRODS from the first match.
                        wn_cont_veic = 0
                        For wn_cont_cia = 0 To dbgProdutores.Rows.Count - 1
                            If CInt(dbgProdutores.Item("PRODW", wn_cont_cia).Value) = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("produtor") Then
                                wn_cont_veic = dbgProdutores.Item("PRODS", wn_cont_cia).Value
                                Exit For
                            End If
                        Next

                        If wn_cont_veic <> 0 Then
                            cmd_prop_grava.Parameters("pcodprod").Value = wn_cont_veic
                        Else
                            ' Producer 1 is the fallback when the producer code exists neither in
                            ' the grid nor in the source producers table.
                            cmd_prop_grava.Parameters("pcodprod").Value = 1
                            'se produtor nao cadastrado, incluir o produtor
                            For wn_cont_cia = 0 To dsWinSeg.Tables("produtores").Rows.Count - 1
                                ' An unmapped source producer is inserted with its short name cut
                                ' to 20 characters and its other fields copied as they are, then
                                ' registered in dbgProdutores so that it is reused.
                                If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("produtor") = dsWinSeg.Tables("produtores").Rows(wn_cont_cia).Item("codigo") Then
                                    cmd_produtornovo_grava.Parameters("pnome").Value = Mid(dsWinSeg.Tables("produtores").Rows(wn_cont_cia).Item("nome"), 1, 20)
                                    cmd_produtornovo_grava.Parameters("pnomecompleto").Value = dsWinSeg.Tables("produtores").Rows(wn_cont_cia).Item("nomecompleto")
                                    cmd_produtornovo_grava.Parameters("ppessoa").Value = dsWinSeg.Tables("produtores").Rows(wn_cont_cia).Item("pessoa")
                                    cmd_produtornovo_grava.Parameters("pcpf").Value = dsWinSeg.Tables("produtores").Rows(wn_cont_cia).Item("cpf")
                                    cmd_produtornovo_grava.Parameters("pcnpj").Value = dsWinSeg.Tables("produtores").Rows(wn_cont_cia).Item("cnpj")


                                    cmd_produtornovo_grava.ExecuteNonQuery()
                                    wn_cont_veic = cmd_produtornovo_codigo.ExecuteScalar
                                    cmd_produtor_finaliza.Parameters("pordem").Value = wn_cont_veic
                                    cmd_produtor_finaliza.Parameters("pcodprod").Value = wn_cont_veic
                                    cmd_produtor_finaliza.ExecuteNonQuery()
                                    Me.dbgProdutores.Rows.Add()
                                    dbgProdutores.Item("PRODW", dbgProdutores.Rows.Count - 1).Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("produtor")
                                    dbgProdutores.Item("PRODS", dbgProdutores.Rows.Count - 1).Value = wn_cont_veic
                                    cmd_prop_grava.Parameters("pcodprod").Value = wn_cont_veic
                                End If
                            Next
                        End If

                        ' Every migrated proposal is recorded as proposal type 1 with no
                        ' endorsement.
                        cmd_prop_grava.Parameters("ptipoproposta").Value = 1
                        cmd_prop_grava.Parameters("ptipoendosso").Value = 0
                        cmd_prop_grava.Parameters("pcmpendosso").Value = ""
                        ' A naorenova value of 0 gives automatic renewal "N"; any other value
                        ' gives "S".
                        If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("naorenova") = 0 Then
                            cmd_prop_grava.Parameters("pautomatica").Value = "N"
                        Else
                            cmd_prop_grava.Parameters("pautomatica").Value = "S"
                        End If

                        ' The emission date is set to the start of validity, because only start
                        ' and end dates are taken from the source policy.
                        cmd_prop_grava.Parameters("pdtemissao").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("inicio")
                        cmd_prop_grava.Parameters("pdtiniciovig").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("inicio")
                        cmd_prop_grava.Parameters("pdtfinalvig").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("final")
                        cmd_prop_grava.Parameters("pnproposta").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("proposta")
                        cmd_prop_grava.Parameters("pnapolice").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("apolice")
                        cmd_prop_grava.Parameters("pnendosso").Value = ""
                        ' Commission, premium, tax and instalment fields are zeroed. Commission
                        ' instalments get no date, and the policy is treated as one instalment
                        ' with maturity type 1 and movement type 4.
                        cmd_prop_grava.Parameters("pdesccorretor").Value = 0
                        cmd_prop_grava.Parameters("pemitido").Value = 1
                        cmd_prop_grava.Parameters("pfrota").Value = "N"
                        cmd_prop_grava.Parameters("ptipomovimento").Value = 4
                        cmd_prop_grava.Parameters("ppremioliquido").Value = 0
                        cmd_prop_grava.Parameters("pcomissaotrab").Value = 0
                        cmd_prop_grava.Parameters("pimpostoretido").Value = 0
                        cmd_prop_grava.Parameters("pqtdparccomissao").Value = 0
                        cmd_prop_grava.Parameters("pdtparccomissao").Value = System.DBNull.Value
                        cmd_prop_grava.Parameters("pqtdparcseguro").Value = 1
                        cmd_prop_grava.Parameters("ptipovencimento").Value = 1
                        ' Only ativo equal to 1 produces an active proposal with no non-renewal
                        ' reason. Any other value inactivates it with reason 6.
                        If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("ativo") = 1 Then
                            cmd_prop_grava.Parameters("pstatus").Value = enumStatusProposta.Ativa
                            cmd_prop_grava.Parameters("pmotivonaorenova").Value = 0
                        Else
                            cmd_prop_grava.Parameters("pstatus").Value = enumStatusProposta.Inativada
                            cmd_prop_grava.Parameters("pmotivonaorenova").Value = 6
                        End If

                        'obs da migração
                        wc_syswin_prop = ""
                        'sucursas, codigo de identficacao, codigo da renovacao
                        If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("sucursal")) = False Then
                            ' Branch office, identification code, renewal code and free
                            ' observation are each appended after a line break, and only when not
                            ' null or blank.
                            If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("sucursal")) <> "" Then
                                wc_syswin_prop += vbCrLf + "SUCURSAL: " + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("sucursal"))
                            End If
                        End If


                        If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("ci")) = False Then
                            If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("ci")) <> "" Then
                                wc_syswin_prop += vbCrLf + "CÓDIGO IDENTIFICAÇÃO: " + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("ci"))
                            End If
                        End If

                        If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("cr")) = False Then
                            If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("cr")) <> "" Then
                                wc_syswin_prop += vbCrLf + "CÓDIGO DE RENOVAÇÃO: " + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("cr"))
                            End If
                        End If

                        If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("obs")) = False Then
                            If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("obs")) <> "" Then
                                wc_syswin_prop += vbCrLf + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("obs"))
                            End If
                        End If

                        ' The proposal observation may be an empty string when none of the four
                        ' source fields has text.
                        cmd_prop_grava.Parameters("pobs").Value = wc_syswin_prop
                        cmd_prop_grava.Parameters("pdatacadastroproposta").Value = Today
                        cmd_prop_grava.ExecuteNonQuery()

                        ' The new proposal key is read back. It sets origem on the proposal itself
                        ' and is the parent key of the item inserted next.
                        wn_itemcodigo = cmd_prop_codigo.ExecuteScalar
                        'grava no controle a origem do item
                        cmd_prop_finaliza.Parameters("porigem").Value = wn_itemcodigo
                        cmd_prop_finaliza.Parameters("pchaveproposta").Value = wn_itemcodigo
                        cmd_prop_finaliza.ExecuteNonQuery()
                        'INSERE O ITEM

                        'seguros do tipo automovel
                        Select Case dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("ramo")
                            ' Auto branch: one vehicle item is written. Its key then receives the
                            ' coverages, accessories and at most one clause.
                            Case 1
                                cmd_itemauto_grava.Parameters("pchaveproposta").Value = wn_itemcodigo
                                ' The item number defaults to 1 and is replaced only by a numeric
                                ' source value; for example "2" gives 2, while "A" keeps 1.
                                cmd_itemauto_grava.Parameters("pnitem").Value = 1
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) <> "" Then
                                        If IsNumeric(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) Then
                                            cmd_itemauto_grava.Parameters("pnitem").Value = CInt(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item"))
                                        End If

                                    End If
                                End If

                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo")) = False Then
                                    ' The vehicle description is the upper-cased model, or "NÃO
                                    ' INFORMADO" when the model is null.
                                    cmd_itemauto_grava.Parameters("pdescr").Value = UCase(Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo")))
                                Else
                                    cmd_itemauto_grava.Parameters("pdescr").Value = "NÃO INFORMADO"
                                End If
                                ' Manufacture year, model year, doors, bonus and licensing default
                                ' to 0 (licensing to 1) and are replaced by CInt of the source
                                ' text when it is non-blank. Non-numeric text there makes CInt
                                ' throw, which rolls back the whole migration.
                                cmd_itemauto_grava.Parameters("panofab").Value = 0
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("anofab")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("anofab")) <> "" Then
                                        cmd_itemauto_grava.Parameters("panofab").Value = CInt(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("anofab"))
                                    End If
                                End If

                                cmd_itemauto_grava.Parameters("panomod").Value = 0
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("anomod")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("anomod")) <> "" Then
                                        cmd_itemauto_grava.Parameters("panomod").Value = CInt(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("anomod"))
                                    End If
                                End If

                                ' The new-vehicle flag becomes -1 only when the trimmed source
                                ' value is "1"; any other value, or null, gives 0.
                                cmd_itemauto_grava.Parameters("pzerovf").Value = 0
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("zero")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("zero")) = "1" Then
                                        cmd_itemauto_grava.Parameters("pzerovf").Value = -1
                                    End If
                                End If

                                cmd_itemauto_grava.Parameters("pportas").Value = 0
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("portas")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("portas")) <> "" Then
                                        cmd_itemauto_grava.Parameters("pportas").Value = CInt(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("portas"))
                                    End If
                                End If

                                ' Plate defaults to "   -" with final character "X". A source
                                ' plate whose trimmed length is 8 and which is not one of the two
                                ' placeholder plates is copied, and its 8th character becomes the
                                ' final plate digit; for example "ABC-1234" gives "4".
                                cmd_itemauto_grava.Parameters("pplaca").Value = "   -"
                                cmd_itemauto_grava.Parameters("pfinalplaca").Value = "X"

                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("placa")) = False Then
                                    If Len(Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("placa"))) = 8 Then
                                        If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("placa") <> "AAA-0000" Then
                                            If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("placa") <> "AVI-0000" Then
                                                cmd_itemauto_grava.Parameters("pplaca").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("placa")
                                                cmd_itemauto_grava.Parameters("pfinalplaca").Value = Mid(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("placa"), 8, 1)
                                            End If
                                        End If
                                    End If

                                End If

                                ' A null chassis or RENAVAM becomes an empty string; non-null
                                ' values are copied without trimming.
                                cmd_itemauto_grava.Parameters("pchassi").Value = ""
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("chassi")) = False Then
                                    cmd_itemauto_grava.Parameters("pchassi").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("chassi")
                                End If

                                cmd_itemauto_grava.Parameters("prenavam").Value = ""
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("renavam")) = False Then
                                    cmd_itemauto_grava.Parameters("prenavam").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("renavam")
                                End If

                                ' Fuel, colour, use and passenger count have no source columns and
                                ' are set to fixed codes for every vehicle.
                                cmd_itemauto_grava.Parameters("pcombustivel").Value = 8

                                cmd_itemauto_grava.Parameters("pcor").Value = 1

                                cmd_itemauto_grava.Parameters("puso").Value = 1

                                cmd_itemauto_grava.Parameters("ppassageiros").Value = 5

                                cmd_itemauto_grava.Parameters("pbonus").Value = 0
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("bonus")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("bonus")) <> "" Then
                                        cmd_itemauto_grava.Parameters("pbonus").Value = CInt(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("bonus"))
                                    End If
                                End If

                                cmd_itemauto_grava.Parameters("ptipofranquia").Value = 1

                                ' The deductible is copied as it is; a null source value is passed
                                ' through as DBNull.
                                cmd_itemauto_grava.Parameters("pvlfranquia").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("franquia")

                                ' Gas kit mapping: source 0 and null give 1, source 1 gives 3,
                                ' source 2 stays 2, and any other value keeps the default 1.
                                cmd_itemauto_grava.Parameters("pkitgas").Value = 1
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("kitgas")) = False Then
                                    Select Case dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("kitgas")
                                        Case 0
                                            cmd_itemauto_grava.Parameters("pkitgas").Value = 1
                                        Case 1
                                            cmd_itemauto_grava.Parameters("pkitgas").Value = 3
                                        Case 2
                                            cmd_itemauto_grava.Parameters("pkitgas").Value = 2
                                    End Select
                                End If

                                ' The tracker field is set to Rastreador.NaoFez for every migrated
                                ' vehicle.
                                cmd_itemauto_grava.Parameters("prastreador").Value = Rastreador.NaoFez

                                cmd_itemauto_grava.Parameters("pblindadovf").Value = 0

                                cmd_itemauto_grava.Parameters("pchavequest").Value = 0

                                '1 - AVULSO 2 - GARAGEM CEP DO CLIENT 3 - GARAGEM CEP ESPECIFICO
                                cmd_itemauto_grava.Parameters("plicenciamento").Value = 1
                                ' A non-blank licensing value from the source replaces the default
                                ' 1 through CInt.
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("licenciamento")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("licenciamento")) <> "" Then
                                        cmd_itemauto_grava.Parameters("plicenciamento").Value = CInt(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("licenciamento"))
                                    End If
                                End If


                                ' The item observation starts empty for each auto policy. Each
                                ' piece is added after a line break with its label, so the text
                                ' can start with a line break.
                                wc_obs = ""


                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("vistoria")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("vistoria")) <> "" Then
                                        wc_obs += vbCrLf + "VISTORIA: " + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("vistoria"))
                                    End If
                                End If


                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("clausulas")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("clausulas")) <> "" Then
                                        wc_obs += vbCrLf + "CLÁUSULAS: " + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("clausulas"))
                                    End If
                                End If


                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("nf")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("nf")) <> "" Then
                                        wc_obs += vbCrLf + "NOTA FISCAL: " + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("nf"))
                                    End If
                                End If


                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("valornf")) = False Then
                                    ' The invoice value is added only when it is not zero,
                                    ' formatted with two decimals and group separators in the
                                    ' current culture; for example 1234.5 becomes 1,234.50 under
                                    ' an en-US culture.
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("valornf")) <> 0 Then
                                        wc_obs += vbCrLf + "VALOR NOTA FISCAL: " + Format(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("valornf"), "###,###,##0.00")
                                    End If
                                End If


                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dtsaida")) = False Then
                                    wc_obs += vbCrLf + "DATA DE SAÍDA: " + formatdate(CDate(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dtsaida")))
                                End If

                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("concessionaria")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("concessionaria")) <> "" Then
                                        wc_obs += vbCrLf + "CONCESSIONÁRIA: " + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("concessionaria"))
                                    End If
                                End If

                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("endossos")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("endossos")) <> "" Then
                                        ' Endorsement text goes on its own line after the label,
                                        ' because endorsements can span several lines.
                                        wc_obs += vbCrLf + "ENDOSSOS: " + vbCrLf + Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("endossos"))
                                    End If
                                End If

                                'áreas de migração do finaliza da tabela seg_itensauto
                                cmd_itemauto_grava.Parameters("pobsitem").Value = wc_obs
                                'transferencia dos dados para o rensara
                                cmd_itemauto_grava.ExecuteNonQuery()

                                ' wn_segcodigo now holds the vehicle item's key, no longer the
                                ' folder key, and is used by every coverage, accessory and clause
                                ' row below.
                                wn_segcodigo = cmd_itemauto_codigo.ExecuteScalar
                                cmd_itemcobertura_grava.Parameters("pcodramo").Value = 1
                                cmd_itemcobertura_grava.Parameters("pchaveitem").Value = wn_segcodigo
                                'carrega a cobertura principal
                                If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("cobertura") <> 3 Then
                                    ' A main coverage row is written only when the coverage type
                                    ' is not 3 and the insured sum is non-null and non-zero. Type
                                    ' 1 with IS type 1 gives key 1, 1 with 2 gives 2, 2 with 1
                                    ' gives 3, and 2 with 2 gives 4.
                                    If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("is")) = False Then
                                        If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("is") <> 0 Then
                                            If (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("cobertura") = 1) And (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("tipois") = 1) Then
                                                cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 1
                                            End If
                                            If (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("cobertura") = 1) And (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("tipois") = 2) Then
                                                cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 2
                                            End If
                                            If (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("cobertura") = 2) And (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("tipois") = 1) Then
                                                cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 3
                                            End If
                                            If (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("cobertura") = 2) And (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("tipois") = 2) Then
                                                cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 4
                                            End If
                                            cmd_itemcobertura_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("is")
                                            cmd_itemcobertura_grava.ExecuteNonQuery()
                                        End If
                                    End If
                                End If

                                'areas para transferencia das coberturas adicionais ao item
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dm")) = False Then
                                    ' Each additional cover with a non-zero value becomes its own
                                    ' coverage row on the same item: dm is 5, dc 6, appmorte 7,
                                    ' appinv 8, appdmh 9 and dmorais 10.
                                    If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dm") <> 0 Then
                                        cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 5
                                        cmd_itemcobertura_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dm")
                                        cmd_itemcobertura_grava.ExecuteNonQuery()
                                    End If
                                End If


                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dc")) = False Then
                                    If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dc") <> 0 Then
                                        cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 6
                                        cmd_itemcobertura_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dc")
                                        cmd_itemcobertura_grava.ExecuteNonQuery()
                                    End If
                                End If

                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appmorte")) = False Then
                                    If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appmorte") <> 0 Then
                                        cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 7
                                        cmd_itemcobertura_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appmorte")
                                        cmd_itemcobertura_grava.ExecuteNonQuery()
                                    End If
                                End If


                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appinv")) = False Then
                                    If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appinv") <> 0 Then
                                        cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 8
                                        cmd_itemcobertura_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appinv")
                                        cmd_itemcobertura_grava.ExecuteNonQuery()
                                    End If
                                End If


                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appdmh")) = False Then
                                    If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appdmh") <> 0 Then
                                        cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 9
                                        cmd_itemcobertura_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("appdmh")
                                        cmd_itemcobertura_grava.ExecuteNonQuery()
                                    End If
                                End If

                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dmorais")) = False Then
                                    If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dmorais") <> 0 Then
                                        cmd_itemcobertura_grava.Parameters("pchavecobertura").Value = 10
                                        cmd_itemcobertura_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("dmorais")
                                        cmd_itemcobertura_grava.ExecuteNonQuery()
                                    End If
                                End If

                                'areas para transferencia dos equipamentos ao item
                                'kit gas (compara kitgas)

                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("kitgas")) = False Then
                                    ' The gas kit becomes accessory 32 with ordem 1, and only when
                                    ' kitgas is 2 and its value is not zero.
                                    If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("kitgas") = 2 Then
                                        If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("valorkitgas") <> 0 Then
                                            cmd_itemacessorio_grava.Parameters("pchaveitem").Value = wn_segcodigo
                                            cmd_itemacessorio_grava.Parameters("pchaveacessorio").Value = 32
                                            cmd_itemacessorio_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("valorkitgas")
                                            cmd_itemacessorio_grava.Parameters("pordem").Value = 1

                                            cmd_itemacessorio_grava.ExecuteNonQuery()
                                        End If
                                    End If
                                End If


                                'carroceria
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("carroceria")) = False Then
                                    ' The body becomes accessory 104. Its ordem is 2 when the gas
                                    ' kit accessory above was written and 1 otherwise; for example
                                    ' kitgas 2 with a value of 3000 and a body value of 5000 give
                                    ' ordem 1 and 2.
                                    If dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("carroceria") <> 0 Then
                                        cmd_itemacessorio_grava.Parameters("pchaveitem").Value = wn_segcodigo
                                        cmd_itemacessorio_grava.Parameters("pchaveacessorio").Value = 104
                                        cmd_itemacessorio_grava.Parameters("pvalorsegurado").Value = dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("carroceria")
                                        If (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("kitgas") = 2) And (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("valorkitgas") <> 0) Then
                                            cmd_itemacessorio_grava.Parameters("pordem").Value = 2
                                        Else
                                            cmd_itemacessorio_grava.Parameters("pordem").Value = 1
                                        End If
                                        cmd_itemacessorio_grava.ExecuteNonQuery()
                                    End If
                                End If

                                'areas de transferencia das clausulas especiias ao item
                                'lanternas (codigo da clausula e 5)
                                cmd_itemclausula_grava.Parameters("pcodramo").Value = 1
                                ' At most one clause is written, checked in priority order:
                                ' lanterns give clause 5, else mirrors give 4, else glass gives 3.
                                ' A policy with both lanterns and glass only gets clause 5.
                                cmd_itemclausula_grava.Parameters("pchaveitem").Value = wn_segcodigo
                                If (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("lanternas")) <> 0 Then
                                    cmd_itemclausula_grava.Parameters("pchaveclausula").Value = 5
                                    cmd_itemclausula_grava.ExecuteNonQuery()
                                Else
                                    If (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("retrovisores")) <> 0 Then
                                        cmd_itemclausula_grava.Parameters("pchaveclausula").Value = 4
                                        cmd_itemclausula_grava.ExecuteNonQuery()
                                    Else
                                        If (dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("vidros")) <> 0 Then
                                            cmd_itemclausula_grava.Parameters("pchaveclausula").Value = 3
                                            cmd_itemclausula_grava.ExecuteNonQuery()
                                        End If

                                    End If

                                End If

                            ' Source branches 2, 3 and 5 write a residential item instead of a
                            ' vehicle, with the item number taken the same way as for auto.
                            Case 2, 3, 5
                                ' residencia vai entrar como igual auto mas com um traçado a parte
                                cmd_itemre_grava.Parameters("pchaveproposta").Value = wn_itemcodigo
                                cmd_itemre_grava.Parameters("pnitem").Value = 1
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) <> "" Then
                                        If IsNumeric(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) Then
                                            cmd_itemre_grava.Parameters("pnitem").Value = CInt(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item"))
                                        End If
                                    End If
                                End If
                                ' When the client had a usable address, the residential item
                                ' copies the first address kept in the tl_ values and puts the
                                ' model text into the item observation. For example, a client with
                                ' only a second address gets that second address here.
                                If tl_logradouro <> "" Then
                                    cmd_itemre_grava.Parameters("pcep").Value = tl_cep
                                    cmd_itemre_grava.Parameters("ptipologradouro").Value = tl_tipologradouro
                                    cmd_itemre_grava.Parameters("plogradouro").Value = tl_logradouro
                                    cmd_itemre_grava.Parameters("pnumero").Value = ""
                                    cmd_itemre_grava.Parameters("pcomplemento").Value = ""
                                    cmd_itemre_grava.Parameters("pbairro").Value = tl_bairro
                                    cmd_itemre_grava.Parameters("pcidade").Value = tl_cidade
                                    cmd_itemre_grava.Parameters("pestado").Value = tl_estado
                                    If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo")) = False Then
                                        cmd_itemre_grava.Parameters("pobsitem").Value = Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo"))
                                    Else
                                        cmd_itemre_grava.Parameters("pobsitem").Value = ""
                                    End If
                                Else
                                    ' Without any client address, the address fields are blank and
                                    ' the model text, or "NÃO INFORMADO", is stored as the street
                                    ' so that it is not lost.
                                    cmd_itemre_grava.Parameters("pcep").Value = ""
                                    cmd_itemre_grava.Parameters("ptipologradouro").Value = ""
                                    cmd_itemre_grava.Parameters("pnumero").Value = ""
                                    cmd_itemre_grava.Parameters("pcomplemento").Value = ""
                                    cmd_itemre_grava.Parameters("pbairro").Value = ""
                                    cmd_itemre_grava.Parameters("pcidade").Value = ""
                                    cmd_itemre_grava.Parameters("pestado").Value = ""
                                    If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo")) = False Then
                                        cmd_itemre_grava.Parameters("plogradouro").Value = Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo"))
                                    Else
                                        cmd_itemre_grava.Parameters("plogradouro").Value = "NÃO INFORMADO"
                                    End If

                                    cmd_itemre_grava.Parameters("pobsitem").Value = ""
                                End If
                                cmd_itemre_grava.ExecuteNonQuery()
                            ' Branches 6, 7 and 8 write a person item. The person type is read
                            ' again from the client row, with null treated as "F".
                            Case 6, 7, 8
                                If IsDBNull(.Item("pessoa")) = True Then
                                    tp_pessoa = "F"
                                Else
                                    tp_pessoa = .Item("pessoa")
                                End If
                                cmd_itempessoa_grava.Parameters("pchaveproposta").Value = wn_itemcodigo
                                ' For an individual, the insured person is the client: upper-cased
                                ' name, birth date (today when null), sex defaulting to "M", and
                                ' the same civil status mapping as the client insert.
                                If tp_pessoa = "F" Then
                                    cmd_itempessoa_grava.Parameters("ptitular").Value = UCase(Trim(.Item("nome")))
                                    If IsDBNull(.Item("nascimento")) = True Then
                                        cmd_itempessoa_grava.Parameters("pnascimento").Value = Today
                                    Else
                                        cmd_itempessoa_grava.Parameters("pnascimento").Value = .Item("nascimento")
                                    End If

                                    If IsDBNull(.Item("sexo")) = True Then
                                        cmd_itempessoa_grava.Parameters("psexo").Value = "M"
                                    Else

                                        If Trim(.Item("sexo")) = "" Then
                                            cmd_itempessoa_grava.Parameters("psexo").Value = "M"
                                        Else
                                            cmd_itempessoa_grava.Parameters("psexo").Value = Trim(.Item("sexo"))
                                        End If
                                    End If

                                    If IsDBNull(.Item("ecivil")) = True Then
                                        cmd_itempessoa_grava.Parameters("pecivil").Value = 6
                                    Else
                                        If Trim(.Item("ecivil")) = "" Then
                                            cmd_itempessoa_grava.Parameters("pecivil").Value = 6
                                        Else
                                            Select Case .Item("ecivil")
                                                Case 1  'casado
                                                    cmd_itempessoa_grava.Parameters("pecivil").Value = 1
                                                Case 2  'separado
                                                    cmd_itempessoa_grava.Parameters("pecivil").Value = 2
                                                Case 3  'divorciado
                                                    cmd_itempessoa_grava.Parameters("pecivil").Value = 3
                                                Case 4  'solteiro
                                                    cmd_itempessoa_grava.Parameters("pecivil").Value = 5
                                                Case Else
                                                    cmd_itempessoa_grava.Parameters("pecivil").Value = 6
                                            End Select
                                        End If
                                    End If

                                    ' Inclusion and start-of-validity dates are the migration day,
                                    ' not the policy's start date.
                                    cmd_itempessoa_grava.Parameters("pdtinclusao").Value = Today
                                    cmd_itempessoa_grava.Parameters("pdtiniciovig").Value = Today
                                    If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo")) = False Then
                                        cmd_itempessoa_grava.Parameters("pobsitem").Value = Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo"))
                                    Else
                                        cmd_itempessoa_grava.Parameters("pobsitem").Value = ""
                                    End If
                                Else
                                    ' For a non-individual client, the model text, or "NÃO
                                    ' INFORMADO", becomes the insured person's name, with fixed
                                    ' defaults for birth date, civil status and sex.
                                    If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo")) = False Then
                                        cmd_itempessoa_grava.Parameters("ptitular").Value = Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo"))
                                    Else
                                        cmd_itempessoa_grava.Parameters("ptitular").Value = "NÃO INFORMADO"
                                    End If
                                    cmd_itempessoa_grava.Parameters("pnascimento").Value = Today
                                    cmd_itempessoa_grava.Parameters("pecivil").Value = 1
                                    cmd_itempessoa_grava.Parameters("psexo").Value = "M"
                                    cmd_itempessoa_grava.Parameters("pdtinclusao").Value = Today
                                    cmd_itempessoa_grava.Parameters("pdtiniciovig").Value = Today
                                    cmd_itempessoa_grava.Parameters("pobsitem").Value = ""
                                End If

                                cmd_itempessoa_grava.ExecuteNonQuery()
                            ' Every other branch, including source branch 4 and unknown codes
                            ' whose folder got branch 21, writes a generic item into the
                            ' residential table with blank address fields and the model text as
                            ' the street.
                            Case Else
                                cmd_itemre_grava.Parameters("pchaveproposta").Value = wn_itemcodigo
                                cmd_itemre_grava.Parameters("pnitem").Value = 1
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) = False Then
                                    If Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) <> "" Then
                                        If IsNumeric(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item")) Then
                                            cmd_itemre_grava.Parameters("pnitem").Value = CInt(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("item"))
                                        End If
                                    End If
                                End If
                                cmd_itemre_grava.Parameters("pcep").Value = ""
                                cmd_itemre_grava.Parameters("ptipologradouro").Value = ""
                                cmd_itemre_grava.Parameters("pnumero").Value = ""
                                cmd_itemre_grava.Parameters("pcomplemento").Value = ""
                                cmd_itemre_grava.Parameters("pbairro").Value = ""
                                cmd_itemre_grava.Parameters("pcidade").Value = ""
                                cmd_itemre_grava.Parameters("pestado").Value = ""
                                If IsDBNull(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo")) = False Then
                                    cmd_itemre_grava.Parameters("plogradouro").Value = Trim(dsWinSeg.Tables("seguros").Rows(wn_cont_seg).Item("modelo"))
                                Else
                                    cmd_itemre_grava.Parameters("plogradouro").Value = "NÃO INFORMADO"
                                End If

                                cmd_itemre_grava.Parameters("pobsitem").Value = ""
                                cmd_itemre_grava.ExecuteNonQuery()

                        End Select

                    Next 'transferencia dos seguros

                End With
            Next
            'atualiza o controle de migração
            cmd_grava_controle.ExecuteNonQuery()

            'lê os parametros
            VariaveisPublicas.dsParametros.Tables("parametros").Clear()
            ' Both in-memory tables are cleared and refilled from the destination inside the
            ' transaction, so they already show the updated parameters and the new migration
            ' counter before the commit.
            VariaveisPublicas.dsParametros.Tables("controle").Clear()
            ' The adapters run through commands bound to t_migra on the already open cn, so Fill
            ' reads uncommitted changes and leaves the connection open.
            Dim da_tabela As New OleDbDataAdapter(cmd_atuaparametrocorretora)
            da_tabela.Fill(VariaveisPublicas.dsParametros.Tables("parametros"))
            da_tabela = New OleDbDataAdapter(cmd_atuacontrole)
            da_tabela.Fill(VariaveisPublicas.dsParametros.Tables("controle"))

            'area de rotina que corrige o produtor nas tabelas de cliente
            da_tabela = New OleDbDataAdapter(cmd_clientes)
            ' Loads codcli and produtor of every client now in the destination into the
            ' regularizaprodutor table.
            da_tabela.Fill(dsWinSeg.Tables("regularizaprodutor"))
            For wn_cont_cli = 0 To dsWinSeg.Tables("regularizaprodutor").Rows.Count - 1
                With dsWinSeg.Tables("regularizaprodutor").Rows(wn_cont_cli)
                    ' The candidate table is emptied before each client, so the equality check
                    ' only sees that client's proposals.
                    dsWinSeg.Tables("produtorespossiveis").Rows.Clear()
                    cmd_produtoresposs.Parameters("pcodcli").Value = .Item("codcli")
                    da_tabela = New OleDbDataAdapter(cmd_produtoresposs)
                    da_tabela.Fill(dsWinSeg.Tables("produtorespossiveis"))
                    ' A client with no proposals keeps whatever producer it already has; migrated
                    ' clients keep the 1 fixed by the insert.
                    If dsWinSeg.Tables("produtorespossiveis").Rows.Count <> 0 Then

                        wl_mesmoprodutor = True
                        ' The first proposal's producer is compared with the rest. For example,
                        ' producers 3, 3 and 3 set the client's producer to 3, while 3, 4 and 3
                        ' leave it unchanged.
                        wn_produtor = dsWinSeg.Tables("produtorespossiveis").Rows(0).Item("codprod")
                        For wn_cont_veic = 0 To dsWinSeg.Tables("produtorespossiveis").Rows.Count - 1
                            If wn_produtor <> dsWinSeg.Tables("produtorespossiveis").Rows(wn_cont_veic).Item("codprod") Then
                                wl_mesmoprodutor = False
                                Exit For
                            End If
                        Next
                        If wl_mesmoprodutor Then
                            cmd_atuaprodcliente.Parameters("pprodutor").Value = wn_produtor
                            cmd_atuaprodcliente.Parameters("pcodcli").Value = .Item("codcli")
                            cmd_atuaprodcliente.ExecuteNonQuery()
                        End If
                    End If
                End With
            Next

            ' Only after the commit are both connections closed; a failure before this point
            ' reaches the rollback instead.
            t_migra.Commit()
            cn.Close()
            ccn.Close()

            'rotina que executa após a migração
            MsgBox("Processo de migração realizado com sucesso!")
            ' The shared flag is set and the form disposed before returning True, so callers must
            ' not use this form instance after a successful migration.
            VariaveisPublicas.wl_confirma = True
            Me.Dispose()
            Return True
        Catch ex As Exception
            ' t_migra is declared outside the Try and assigned before it starts, so the rollback
            ' here reaches every write made since BeginTransaction, including the new insurer and
            ' producer rows. The grid rows added in memory are not undone by it.
            wc_mensagemerro = ""
            t_migra.Rollback()
            ' cn is closed only if still open, while ccn.Close is called without a check because
            ' closing an already closed OleDb connection is allowed.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            ccn.Close()
            ' The user message has a fixed support text followed by the description of the caught
            ' exception, which VB exposes through Err inside the Catch.
            wc_mensagemerro = "Não foi possível fazer a migração dos dados. Entre em contato com nosso suporte via email (suporte@empresa.example) ou pelo nosso chat em www.empresa.example que estaremos a disposição para fazer a migração em nosso servidor."
            wc_mensagemerro += vbCrLf + vbCrLf + "O erro gerado pelo sistema foi:" + vbCrLf + vbCrLf + Err.Description

            ' The combined message is shown through mensagem and the function reports failure,
            ' leaving the destination as it was before the transaction.
            mensagem(wc_mensagemerro)
            Return False

        End Try
    End Function

End Class
