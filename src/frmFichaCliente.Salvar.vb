' Saves the client edited on this form, with all of its child lists (addresses, phones, internet
' contacts, relationships, bank accounts, cards and custom fields), in one OleDb transaction on
' the connection cn. The client's main row is read from the first row of DsetCliente.clientes, and
' each child list comes from its matching DsetCliente table. wn_codcli selects the path: zero
' means a new client to insert, and any other value is the codcli of an existing client to update.
' For an existing client, each child table is emptied for that codcli and refilled from the
' dataset, so the dataset decides the full content of every list. All commands are built and given
' parameters first, then the connection is opened and one transaction is attached to every
' command, and only then do the statements run; a failure while they run rolls everything back.
Partial Public Class frmFichaCliente
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles the Save button in four stages: validate, confirm, build every command, then run
    ''' them all in one transaction and close the form on success. No SQL statement runs before the
    ''' transaction starts, so every early Exit Sub leaves the database untouched.
    ''' </summary>
    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click

        ' Com isto forço colocar registro em modo de alteração
        clientesBindingSource.EndEdit()

        ' Se não predo a consistencia não grava

        If consiste_campos() = False Then
            ' Stops before any command is created, so a failed consiste_campos check leaves the
            ' database exactly as it was.
            Exit Sub
        End If

        ' confirma gravação
        ' Verifica Se o Usuario Confimou
        If MsgBox("Confirma Gravação do Dados?", vbYesNo, "Salvar") = vbNo Then
            ' Answering No cancels the save and leaves the form open with the user's input still
            ' in place.
            Exit Sub
        End If

        ' cmd is the statement for the clients table itself. It is an INSERT or an UPDATE
        ' depending on wn_codcli.
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn

        ' Used only when the typed client code collides with an existing one, to find the highest
        ' numeric code in use.
        Dim cmdClientePegaCod As New OleDb.OleDbCommand

        ' Looks for another client that already uses the codigocliente typed on the form.
        Dim SQLConsisteCodCli As New OleDb.OleDbCommand
        SQLConsisteCodCli.Connection = cn

        ' Each child table gets one insert command. That command runs once per dataset row, and
        ' its parameter values are overwritten on every pass.
        Dim sqlendereco, sqlfone, sqlinternet, sqlrelacao, sqlconta, sqlcartao, sqlcampos As New OleDb.OleDbCommand

        Dim sqlclientedeleteconta, sqlclientedeletecartao, sqlClientedeletecampos As New OleDb.OleDbCommand


        ' These delete commands remove all existing child rows of wn_codcli. They only run when an
        ' existing client is being edited.
        Dim sqlClientedeleteendereco, sqlClientedeletefone, sqlClientedeleteinternet, sqlClientedeleterelacao As New OleDb.OleDbCommand

        Dim leitorConsisteCod As OleDb.OleDbDataReader
        Dim leitorCliente As OleDb.OleDbDataReader

        ' ultimocli is the codcli that every child row is attached to. It is the new row's key
        ' after an insert, or wn_codcli after an update.
        Dim ultimocli As Integer
        ' ultimocodcli holds the highest numeric codigocliente found when the typed code collides,
        ' and stays 0 otherwise.
        Dim ultimocodcli As Integer

        ' Reads the largest codcli in the table. After a new client is inserted, that value is
        ' taken as the new row's key.
        Dim sqlClientePegaCodCU As New OleDb.OleDbCommand
        '------------------------------------------------------------------------------------------


        Dim trans As OleDb.OleDbTransaction
        ' Set when the typed code was replaced, so the user can be told the new code after the
        ' commit.
        Dim wl_consiste_cod As Boolean
        Dim i As Integer


        ' Any exception while building the main command stops the save with a message about the
        ' client code, before the connection is opened. Examples are DsetCliente.clientes having
        ' no row, or a missing column.
        Try

            cmd.CommandText = ""

            ' wn_codcli = 0 marks a client that does not exist in the database yet.
            If wn_codcli = 0 Then
                ' codcli is not supplied here. The child rows later take the largest codcli in the
                ' table as this row's key.
                cmd.CommandText = "insert into clientes (nome,cpf,cnpj,pessoa," & _
                                  "tipodoc,numdoc,datadoc,orgaodoc,nascimento," & _
                                  "obs,contato,sexo,ecivil,status,produtor,datacadastro," & _
                                  "numerocnh,validadecnh,categoriacnh,primeiracnh,profissao," & _
                                  "ramoatividade,codigocliente,renda" & _
                                  ") values (" & _
                                  "@pnome,@pcpf,@pcnpj,@ppessoa,@ptipodoc,@pnumdoc,@pdatadoc,@porgaodoc,@pnascimento,@pobs,@pcontato,@psexo,@pecivil,@pstatus,@pprodutor,@pdatacadastro," & _
                                  "@pnumerocnh,@pvalidadecnh,@pcategoriacnh,@pprimeiracnh,@pprofissao,@pramoatividade,@pcodigocliente,@prenda" & _
                                  ")"
            Else
                ' Rewrites every column of the client identified by wn_codcli. The @pcodcli
                ' placeholder comes last in the text, after all the field placeholders.
                cmd.CommandText = "update clientes set nome=@pNome,cpf=@pCPF,cnpj=@pCNPJ,pessoa=@pPessoa,tipodoc=@pTipodoc,numdoc=@pNumdoc," & _
                                  "datadoc=@pDatadoc,orgaodoc=@pOrgaodoc,nascimento=pNacimento,obs=@pObs,contato=@pContato,sexo=@pSexo,ecivil=@pEcivil," & _
                                  "status=@pStatus,produtor=@pProdutor,datacadastro=@pDatacadastro," & _
                                 "numerocnh=@pnumerocnh,validadecnh=@pvalidadecnh,categoriacnh=@pcategoriacnh,primeiracnh=@pprimeiracnh," & _
                                 "profissao=@pprofissao,ramoatividade=@pramoatividade,codigocliente=@pcodigocliente,renda=@prenda where codcli=@pcodcli"

            End If

            ' OleDb binds parameters by position, not by name. These Add calls must therefore
            ' follow the exact placeholder order of both the INSERT and the UPDATE; changing the
            ' order in one place silently shifts values into the wrong columns.
            cmd.Parameters.Add("pnome", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pcpf", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pcnpj", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("ppessoa", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("ptipodoc", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pnumdoc", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pdatadoc", Data.OleDb.OleDbType.Date)
            cmd.Parameters.Add("porgaodoc", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pnascimento", Data.OleDb.OleDbType.Date)
            cmd.Parameters.Add("pobs", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pcontato", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("psexo", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pecivil", Data.OleDb.OleDbType.Integer)
            cmd.Parameters.Add("pstatus", Data.OleDb.OleDbType.Integer)
            cmd.Parameters.Add("pprodutor", Data.OleDb.OleDbType.Integer)
            cmd.Parameters.Add("pdatacadastro", Data.OleDb.OleDbType.Date)

            cmd.Parameters.Add("pnumerocnh", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pvalidadecnh", Data.OleDb.OleDbType.Date)
            cmd.Parameters.Add("pcategoriacnh", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pprimeiracnh", Data.OleDb.OleDbType.Date)
            cmd.Parameters.Add("pprofissao", Data.OleDb.OleDbType.Integer)
            cmd.Parameters.Add("pramoatividade", Data.OleDb.OleDbType.Integer)
            cmd.Parameters.Add("pcodigocliente", Data.OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("prenda", Data.OleDb.OleDbType.Integer)
            ' Values come from the first row of the bound clients table, which the EndEdit call
            ' above has brought up to date with the form's current input.
            Dim row As DataRow = DsetCliente.clientes.Rows(0)
            ' se verdadeiro é alteração; Cria o Parametro
            If wn_codcli <> 0 Then
                ' Added after every field parameter, so that by position it binds to the WHERE
                ' codcli placeholder at the end of the UPDATE.
                cmd.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
                cmd.Parameters("pCodcli").Value = wn_codcli
            End If

            cmd.Parameters("pnome").Value = row("nome")

            ' Only one of CPF and CNPJ is stored, chosen by the person-type option; the other is
            ' saved as an empty string, and pessoa becomes F or J. The dataset row may hold both
            ' values, but the option button decides which one is kept.
            If optFisica.Checked Then
                cmd.Parameters("pcpf").Value = row("cpf")
                cmd.Parameters("pcnpj").Value = ""
                cmd.Parameters("ppessoa").Value = "F"
            Else
                cmd.Parameters("pcpf").Value = ""
                cmd.Parameters("pcnpj").Value = row("cnpj")
                cmd.Parameters("ppessoa").Value = "J"
            End If
            cmd.Parameters("ptipodoc").Value = row("tipodoc")
            cmd.Parameters("pnumdoc").Value = row("numdoc")
            cmd.Parameters("pdatadoc").Value = row("datadoc")
            cmd.Parameters("porgaodoc").Value = row("orgaodoc")
            cmd.Parameters("pnascimento").Value = row("nascimento")
            cmd.Parameters("pobs").Value = row("obs")
            cmd.Parameters("pcontato").Value = row("contato")
            ' Sex comes from the option button, not from the row: M when optMasculino is checked,
            ' and F in every other case.
            cmd.Parameters("psexo").Value = IIf(optMasculino.Checked, "M", "F")
            cmd.Parameters("pecivil").Value = row("ecivil")
            cmd.Parameters("pstatus").Value = row("status")
            cmd.Parameters("pprodutor").Value = row("produtor")
            cmd.Parameters("pdatacadastro").Value = row("datacadastro")

            cmd.Parameters("pnumerocnh").Value = row("numerocnh")
            cmd.Parameters("pvalidadecnh").Value = row("validadecnh")
            cmd.Parameters("pcategoriacnh").Value = row("categoriacnh")
            cmd.Parameters("pprimeiracnh").Value = row("primeiracnh")
            cmd.Parameters("pprofissao").Value = row("profissao")
            cmd.Parameters("pramoatividade").Value = row("ramoatividade")
            cmd.Parameters("pcodigocliente").Value = row("codigocliente")
            cmd.Parameters("prenda").Value = row("renda")
            row = Nothing

            ' When editing, the check leaves out the client's own row, so saving an unchanged code
            ' does not count as a collision.
            If wn_codcli <> 0 Then
                SQLConsisteCodCli.CommandText = "select top 1 codigocliente from clientes where codigocliente=@pcodigocliente and codcli<>@pcodcli"
                SQLConsisteCodCli.Parameters.Add("pcodigocliente", Data.OleDb.OleDbType.VarChar)
                SQLConsisteCodCli.Parameters.Add("pcodcli", Data.OleDb.OleDbType.VarChar)
                SQLConsisteCodCli.Parameters("pcodigocliente").Value = DsetCliente.clientes.Rows(0).Item("codigocliente")
                SQLConsisteCodCli.Parameters("pcodcli").Value = wn_codcli
            Else
                ' For a new client, any existing row with the same code is a collision.
                SQLConsisteCodCli.CommandText = "select top 1 codigocliente from clientes where codigocliente=@pcodigocliente"
                SQLConsisteCodCli.Parameters.Add("pcodigocliente", Data.OleDb.OleDbType.VarChar)
                SQLConsisteCodCli.Parameters("pcodigocliente").Value = DsetCliente.clientes.Rows(0).Item("codigocliente")
            End If


        Catch ex As Exception
            mensagem("Falta informações para o cadastro do cliente. Verifique se foi informado o CÓDIGO DO CLIENTE.")
            Exit Sub
        End Try

        ' This runs inside the transaction right after the INSERT, so it sees the new row. The
        ' code relies on the new row holding the largest codcli.
        sqlClientePegaCodCU.Connection = cn
        sqlClientePegaCodCU.CommandText = "select top 1 codcli from clientes order by codcli desc"

        cmdClientePegaCod.Connection = cn
        ' The code is stored as text, so ordering by it would be by characters, not by number.
        ' Every stored code is read instead, and the numeric maximum is taken below.
        cmdClientePegaCod.CommandText = "select codigocliente from clientes where codigocliente is not null"
        '------------------------------------------------------------------------------------------------------------

        'DELETE E  INSERT: ENDEREÇO--------------------------------------------
        sqlClientedeleteendereco.Connection = cn
        ' Child rows are replaced as a whole: every row of the client is deleted, then the
        ' dataset's rows are inserted again. Rows removed in the grids disappear, and edited rows
        ' are rewritten.
        sqlClientedeleteendereco.CommandText = "delete from enderecoscliente where codcli=@pcodcli"
        sqlClientedeleteendereco.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        ' wn_codcli is bound now because these deletes only run for an existing client, where it
        ' is the real key.
        sqlClientedeleteendereco.Parameters("pcodcli").Value = wn_codcli

        sqlendereco.Connection = cn
        ' One command serves every address row; only its parameter values change between runs, and
        ' their Add order must match the column list.
        sqlendereco.CommandText = "insert into enderecoscliente (codcli,codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,padrao) values (@pcodcli,@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@ppadrao)"
        sqlendereco.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlendereco.Parameters.Add("pcodtipoendereco", Data.OleDb.OleDbType.Integer)
        sqlendereco.Parameters.Add("pcep", Data.OleDb.OleDbType.VarChar)
        sqlendereco.Parameters.Add("ptipologradouro", Data.OleDb.OleDbType.VarChar)
        sqlendereco.Parameters.Add("plogradouro", Data.OleDb.OleDbType.VarChar)
        sqlendereco.Parameters.Add("pnumero", Data.OleDb.OleDbType.VarChar)
        sqlendereco.Parameters.Add("pcomplemento", Data.OleDb.OleDbType.VarChar)
        sqlendereco.Parameters.Add("pbairro", Data.OleDb.OleDbType.VarChar)
        sqlendereco.Parameters.Add("pcidade", Data.OleDb.OleDbType.VarChar)
        sqlendereco.Parameters.Add("pestado", Data.OleDb.OleDbType.VarChar)
        sqlendereco.Parameters.Add("ppadrao", Data.OleDb.OleDbType.VarChar)
        '----------------------------------------------------------------------------

        'DELETE E  INSERT: TELEFONE-----------------------------------------------
        sqlClientedeletefone.Connection = cn
        ' Phones follow the same delete-then-reinsert pattern, keyed by the client's codcli.
        sqlClientedeletefone.CommandText = "delete from fonescliente where codcli=@pcodcli"
        sqlClientedeletefone.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlClientedeletefone.Parameters("pcodcli").Value = wn_codcli


        sqlfone.Connection = cn
        ' Four positional placeholders, added below in the same order.
        sqlfone.CommandText = "insert into fonescliente (codcli,codtipotelefone,telefone,obs) " & _
                              "values (@pcodcli,@pcodtipotelefone,@ptelefone,@pobs)"
        sqlfone.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlfone.Parameters.Add("pcodtipotelefone", Data.OleDb.OleDbType.Integer)
        sqlfone.Parameters.Add("ptelefone", Data.OleDb.OleDbType.VarChar)
        sqlfone.Parameters.Add("pobs", Data.OleDb.OleDbType.VarChar)
        '-------------------------------------------------------------------------

        'DELETE E  INSERT: INTERNET-----------------------------------------------
        sqlClientedeleteinternet.Connection = cn
        ' Internet contacts are replaced the same way as addresses and phones.
        sqlClientedeleteinternet.CommandText = "delete from internetcliente where codcli=@pcodcli"
        sqlClientedeleteinternet.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlClientedeleteinternet.Parameters("pcodcli").Value = wn_codcli

        sqlinternet.Connection = cn
        ' padrao receives S or N from the grid's check column, as for addresses.
        sqlinternet.CommandText = "insert into internetcliente (codcli,codtipointernet,internet,obs,padrao) values (@pcodcli,@pcodtipointernet,@pinternet,@pobs,@ppadrao)"
        sqlinternet.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlinternet.Parameters.Add("pcodtipointernet", Data.OleDb.OleDbType.Integer)
        sqlinternet.Parameters.Add("pinternet", Data.OleDb.OleDbType.VarChar)
        sqlinternet.Parameters.Add("pobs", Data.OleDb.OleDbType.VarChar)
        sqlinternet.Parameters.Add("ppadrao", Data.OleDb.OleDbType.VarChar)
        '-------------------------------------------------------------------------

        'DELETE E  INSERT: RELACIONAMENTO----------------------------------------
        sqlClientedeleterelacao.Connection = cn
        ' Relationships are replaced as a whole, like the other child lists.
        sqlClientedeleterelacao.CommandText = "delete from relacaocliente where codcli=@pcodcli"
        sqlClientedeleterelacao.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlClientedeleterelacao.Parameters("pcodcli").Value = wn_codcli


        sqlrelacao.Connection = cn
        Dim strsql As String
        ' Each relationship row carries its own address, two phones, an email, CNH data and
        ' document fields. The text has 31 placeholders, and the 31 Add calls below follow the
        ' same order.
        strsql = "insert into relacaocliente (codcli,codtiporelacionamento,nome,nascimento,sexo" & _
                 ",codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado" & _
                 ",codtipotelefone1,telefone1,codtipotelefone2,telefone2,email,numerocnh,validadecnh,categoriacnh" & _
                 ",primeiracnh,avisocnh,avisoaniv,cpfrel,tipodocrel,numdocrel,datadocrel,orgaodocrel,ecivilrel" & _
                 ") values (@pcodcli,@pcodtiporelacionamento,@pnome,@pnascimento,@psexo" & _
                 ",@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado" & _
                 ",@pcodtipotelefone1,@ptelefone1,@pcodtipotelefone2,@ptelefone2,@pemail,@pnumerocnh,@pvalidadecnh,@pcategoriacnh" & _
                 ",@pprimeiracnh,@pavisocnh,@pavisoaniv,@pcpfrel,@ptipodocrel,@pnumdocrel,@pdatadocrel,@porgaodocrel,@pecivilrel" & _
                 ")"


        sqlrelacao.CommandText = strsql
        sqlrelacao.Parameters.Add("pCodcli", Data.OleDb.OleDbType.Integer)
        sqlrelacao.Parameters.Add("pcodtiporelacionamento", Data.OleDb.OleDbType.Integer)
        sqlrelacao.Parameters.Add("pNome", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pnascimento", Data.OleDb.OleDbType.Date)
        sqlrelacao.Parameters.Add("psexo", Data.OleDb.OleDbType.Char)
        sqlrelacao.Parameters.Add("pcodtipoendereco", Data.OleDb.OleDbType.Integer)
        sqlrelacao.Parameters.Add("pcep", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("ptipologradouro", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("plogradouro", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pnumero", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pcomplemento", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pbairro", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pcidade", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pestado", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pcodtipotelefone1", Data.OleDb.OleDbType.Integer)
        sqlrelacao.Parameters.Add("ptelefone1", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pcodtipotelefone2", Data.OleDb.OleDbType.Integer)
        sqlrelacao.Parameters.Add("ptelefone2", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pemail", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pnumerocnh", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pvalidadecnh", Data.OleDb.OleDbType.Date)
        sqlrelacao.Parameters.Add("pcategoriacnh", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pprimeiracnh", Data.OleDb.OleDbType.Date)
        sqlrelacao.Parameters.Add("pavisocnh", Data.OleDb.OleDbType.Integer)
        sqlrelacao.Parameters.Add("pavisoaniv", Data.OleDb.OleDbType.Integer)
        sqlrelacao.Parameters.Add("pcpfrel", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("ptipodocrel", Data.OleDb.OleDbType.Integer)
        sqlrelacao.Parameters.Add("pnumdocrel", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pdatadocrel", Data.OleDb.OleDbType.Date)
        sqlrelacao.Parameters.Add("porgaodocrel", Data.OleDb.OleDbType.VarChar)
        sqlrelacao.Parameters.Add("pecivilrel", Data.OleDb.OleDbType.Integer)

        '------------------------------------------------------------------------

        'DELETE E INSERT: AS CONTAS BANCARIAS--------------------------------------
        sqlClientedeleteconta.Connection = cn
        ' Bank accounts are replaced as a whole for an existing client.
        sqlClientedeleteconta.CommandText = "delete from contascliente where codcli=@pcodcli"
        sqlClientedeleteconta.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlClientedeleteconta.Parameters("pcodcli").Value = wn_codcli

        sqlconta.Connection = cn
        ' Eight positional placeholders. The pessoa, cpf and cnpj values are filled per row by the
        ' same F-or-other rule used for the client.
        sqlconta.CommandText = "insert into contascliente (codcli,codbanco,agencia,conta,pessoa,cpf,cnpj,obs) " & _
                                  "values (@pcodcli,@pcodbanco,@pagencia,@pconta,@ppessoa,@pcpf,@pcnpj,@pobs)"


        sqlconta.Parameters.Add("pCodcli", Data.OleDb.OleDbType.Integer)
        sqlconta.Parameters.Add("pcodbanco", Data.OleDb.OleDbType.Integer)
        sqlconta.Parameters.Add("pagencia", Data.OleDb.OleDbType.VarChar)
        sqlconta.Parameters.Add("pconta", Data.OleDb.OleDbType.VarChar)
        sqlconta.Parameters.Add("ppessoa", Data.OleDb.OleDbType.VarChar)
        sqlconta.Parameters.Add("pcpf", Data.OleDb.OleDbType.VarChar)
        sqlconta.Parameters.Add("pcnpj", Data.OleDb.OleDbType.VarChar)
        sqlconta.Parameters.Add("pobs", Data.OleDb.OleDbType.VarChar)
        '-------------------------------------------------------------------------


        'DELETE E INSERT: cartoes-----------------------------------------------------
        sqlClientedeletecartao.Connection = cn
        ' Cards are deleted and reinserted like the other child lists.
        sqlClientedeletecartao.CommandText = "delete from cartoescliente where codcli=@pcodcli"
        sqlClientedeletecartao.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlClientedeletecartao.Parameters("pcodcli").Value = wn_codcli


        sqlcartao.Connection = cn
        sqlcartao.CommandText = "insert into cartoescliente (codcli,codbandeira,ncartao,validade,obs) " & _
                                "values (@pcodcli,@pcodbandeira,@pncartao,@pvalidade,@pobs)"

        sqlcartao.Parameters.Add("pCodcli", Data.OleDb.OleDbType.Integer)
        sqlcartao.Parameters.Add("pcodbandeira", Data.OleDb.OleDbType.Integer)
        sqlcartao.Parameters.Add("pncartao", Data.OleDb.OleDbType.VarChar)
        ' validade is sent as VarChar rather than Date, so the card expiry is stored as the
        ' dataset's text value.
        sqlcartao.Parameters.Add("pvalidade", Data.OleDb.OleDbType.VarChar)
        sqlcartao.Parameters.Add("pobs", Data.OleDb.OleDbType.VarChar)
        '-------------------------------------------------------------------------------


        'DELETE E INSERT: CAMPOS DO CLIENTE------------------------------------------
        sqlClientedeletecampos.Connection = cn
        ' Custom fields are the last child list replaced in the transaction.
        sqlClientedeletecampos.CommandText = "delete from camposcliente where codcli=@pcodcli"
        sqlClientedeletecampos.Parameters.Add("pcodcli", Data.OleDb.OleDbType.Integer)
        sqlClientedeletecampos.Parameters("pcodcli").Value = wn_codcli

        sqlcampos.Connection = cn
        ' Each custom field row stores a field code, a description and a date.
        sqlcampos.CommandText = "insert into camposcliente (codcli,codcampo,descricao,data) values (@pcodcli,@pcodcampo,@pdescricao,@pdata)"
        sqlcampos.Parameters.Add("pCodcli", Data.OleDb.OleDbType.Integer)
        sqlcampos.Parameters.Add("pcodcampo", Data.OleDb.OleDbType.Integer)
        sqlcampos.Parameters.Add("pdescricao", Data.OleDb.OleDbType.VarChar)
        sqlcampos.Parameters.Add("pdata", Data.OleDb.OleDbType.Date)
        '-----------------------------------------------------------------------------

        'abre a conexão
        Try
            ' If opening the connection fails, erro_comum is called and the save stops. No
            ' transaction exists yet, so there is nothing to undo.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        '----------------------------------------------------------------------------

        'Pega a transaction
        '-------------------------------------------------------------------------------------------
        trans = cn.BeginTransaction
        ' Every command that runs from here on must carry this transaction. OleDb refuses to
        ' execute a command on a connection with a pending transaction unless its Transaction
        ' property is set.
        cmd.Transaction = trans
        sqlClientePegaCodCU.Transaction = trans

        sqlendereco.Transaction = trans
        sqlClientedeleteendereco.Transaction = trans
        sqlfone.Transaction = trans
        sqlClientedeletefone.Transaction = trans

        sqlinternet.Transaction = trans
        sqlClientedeleteinternet.Transaction = trans

        sqlrelacao.Transaction = trans
        sqlClientedeleterelacao.Transaction = trans


        sqlconta.Transaction = trans
        sqlClientedeleteconta.Transaction = trans

        sqlcartao.Transaction = trans
        sqlClientedeletecartao.Transaction = trans

        sqlcampos.Transaction = trans
        sqlClientedeletecampos.Transaction = trans

        SQLConsisteCodCli.Transaction = trans
        cmdClientePegaCod.Transaction = trans

        '--------------------------------------------------------------------------------------------

        ' Consiste codcli
        '---------------------------------------------------------------------------------------------
        wl_consiste_cod = False


        ' Reset before the check, so the replacement code and the final message are both computed
        ' from a fresh maximum.
        ultimocodcli = 0


        Try

            ' Any row returned means the typed code is already in use by another client.
            leitorConsisteCod = SQLConsisteCodCli.ExecuteReader

            If leitorConsisteCod.Read Then
                wl_consiste_cod = True

                leitorCliente = cmdClientePegaCod.ExecuteReader

                While leitorCliente.Read
                    ' Val reads the leading number of each code. With codes '00007', '00012' and
                    ' 'A1', the values are 7, 12 and 0, so ultimocodcli ends at 12; codes with no
                    ' leading digits never raise the maximum.
                    If Val(leitorCliente.GetString(0)) > ultimocodcli Then
                        ultimocodcli = Val(leitorCliente.GetString(0))
                    End If
                End While
                leitorCliente.Close()

                ' Replaces the typed code with the next number after the maximum; in the example
                ' above, strzero receives 13 and 5. Only the saved row gets the new code, while
                ' the dataset row still holds the typed one.
                cmd.Parameters("pcodigocliente").Value = strzero(ultimocodcli + 1, 5)

            End If

            ' Closed before the client row is written and the child statements run.
            leitorConsisteCod.Close()
            '--------------------------------------------------------------------------------------------

            cmd.ExecuteNonQuery()

            ' A new client's key is read back as the largest codcli inside the same transaction.
            ' For an existing client, the known key is reused.
            If wn_codcli = 0 Then
                ultimocli = sqlClientePegaCodCU.ExecuteScalar
            Else
                ultimocli = wn_codcli
            End If

            'DELETE E INSERT ENDEREÇO---- --------------------------------------------------------------------
            If wn_codcli <> 0 Then
                ' Skipped for a new client, who has no child rows to remove yet.
                sqlClientedeleteendereco.ExecuteNonQuery()
            End If
            '-------------------------------------------------------------------------

            For i = 0 To DsetCliente.enderecoscliente.Rows.Count - 1
                ' Every row in the dataset's address table is inserted with ultimocli as its
                ' owner.
                Dim rowende As DataRow = DsetCliente.enderecoscliente.Rows(i)
                sqlendereco.Parameters("pcodcli").Value = ultimocli
                sqlendereco.Parameters("pcodtipoendereco").Value = rowende("CODTIPOENDERECO")
                sqlendereco.Parameters("pcep").Value = rowende("CEP")
                ' Mid keeps at most the first N characters. A 75-character street name becomes its
                ' first 60 characters; the other limits are 10, 10, 20, 40, 40 and 2, as passed in
                ' each call.
                sqlendereco.Parameters("ptipologradouro").Value = Mid(rowende("TIPOLOGRADOURO"), 1, 10)
                sqlendereco.Parameters("plogradouro").Value = Mid(rowende("LOGRADOURO"), 1, 60)
                sqlendereco.Parameters("pnumero").Value = Mid(rowende("NUMERO"), 1, 10)
                sqlendereco.Parameters("pcomplemento").Value = Mid(rowende("COMPLEMENTO"), 1, 20)
                sqlendereco.Parameters("pbairro").Value = Mid(rowende("BAIRRO"), 1, 40)
                sqlendereco.Parameters("pcidade").Value = Mid(rowende("CIDADE"), 1, 40)
                sqlendereco.Parameters("pestado").Value = Mid(rowende("ESTADO"), 1, 2)
                ' The grid's check column marks the default address and is stored as S when
                ' checked, N otherwise.
                sqlendereco.Parameters("ppadrao").Value = IIf(rowende("unb_check") = True, "S", "N")


                sqlendereco.ExecuteNonQuery()
            Next
            '---------------------------------------------------------------------------------------


            'DELETE E INSERT TELEFONE---------------------------------------------------------------------
            If wn_codcli <> 0 Then
                ' Old phones are removed only for an existing client. The loop below then inserts
                ' every phone row of the dataset.
                sqlClientedeletefone.ExecuteNonQuery()
            End If

            For i = 0 To DsetCliente.fonescliente.Rows.Count - 1
                Dim rowfone As DataRow = DsetCliente.fonescliente.Rows(i)
                sqlfone.Parameters("pcodcli").Value = ultimocli
                sqlfone.Parameters("pcodtipotelefone").Value = rowfone("CODTIPOTELEFONE")
                sqlfone.Parameters("ptelefone").Value = rowfone("TELEFONE")
                sqlfone.Parameters("pobs").Value = rowfone("OBS")


                sqlfone.ExecuteNonQuery()
            Next

            '--------------------------------------------------------------------------------------------------------

            'DELETE insert internet-----------------------
            If wn_codcli <> 0 Then
                sqlClientedeleteinternet.ExecuteNonQuery()
            End If

            For i = 0 To DsetCliente.internetcliente.Rows.Count - 1
                Dim rowinternet As DataRow = DsetCliente.internetcliente.Rows(i)
                sqlinternet.Parameters("pcodcli").Value = ultimocli
                sqlinternet.Parameters("pcodtipointernet").Value = rowinternet("CODTIPOINTERNET")
                sqlinternet.Parameters("pinternet").Value = rowinternet("INTERNET")
                sqlinternet.Parameters("pobs").Value = rowinternet("OBS")
                ' The default-contact flag is stored as S or N, the same way as for addresses.
                sqlinternet.Parameters("ppadrao").Value = IIf(rowinternet("unb_check") = True, "S", "N")

                sqlinternet.ExecuteNonQuery()
            Next
            '---------------------------------------------------------------------------
            'DELETE E INSERT RELACIONAMENTO----------------------------------------------
            If wn_codcli <> 0 Then
                sqlClientedeleterelacao.ExecuteNonQuery()
            End If

            For i = 0 To DsetCliente.relacao_cliente.Rows.Count - 1
                Dim rowrelacao As DataRow = DsetCliente.relacao_cliente.Rows(i)
                sqlrelacao.Parameters("pcodcli").Value = ultimocli
                sqlrelacao.Parameters("pcodtiporelacionamento").Value = rowrelacao("codtiporelacionamento")
                ' The relationship name comes from the dataset column relacaocliente_nome, not
                ' from a column called nome.
                sqlrelacao.Parameters("pNome").Value = rowrelacao("relacaocliente_nome")
                sqlrelacao.Parameters("pnascimento").Value = rowrelacao("NASCIMENTO")
                sqlrelacao.Parameters("psexo").Value = rowrelacao("sexo")
                sqlrelacao.Parameters("pcodtipoendereco").Value = rowrelacao("codtipoendereco")
                sqlrelacao.Parameters("pcep").Value = rowrelacao("cep")
                sqlrelacao.Parameters("ptipologradouro").Value = rowrelacao("tipologradouro")
                sqlrelacao.Parameters("plogradouro").Value = rowrelacao("logradouro")
                sqlrelacao.Parameters("pnumero").Value = rowrelacao("numero")
                sqlrelacao.Parameters("pcomplemento").Value = rowrelacao("complemento")
                sqlrelacao.Parameters("pbairro").Value = rowrelacao("bairro")
                sqlrelacao.Parameters("pcidade").Value = rowrelacao("cidade")
                sqlrelacao.Parameters("pestado").Value = rowrelacao("estado")
                sqlrelacao.Parameters("pcodtipotelefone1").Value = rowrelacao("codtipotelefone1")
                sqlrelacao.Parameters("ptelefone1").Value = rowrelacao("telefone1")
                sqlrelacao.Parameters("pcodtipotelefone2").Value = rowrelacao("codtipotelefone2")
                sqlrelacao.Parameters("ptelefone2").Value = rowrelacao("telefone2")
                sqlrelacao.Parameters("pemail").Value = rowrelacao("email")
                sqlrelacao.Parameters("pnumerocnh").Value = rowrelacao("numerocnh")
                sqlrelacao.Parameters("pvalidadecnh").Value = rowrelacao("validadecnh")
                sqlrelacao.Parameters("pcategoriacnh").Value = rowrelacao("categoriacnh")
                sqlrelacao.Parameters("pprimeiracnh").Value = rowrelacao("primeiracnh")
                sqlrelacao.Parameters("pavisocnh").Value = rowrelacao("avisocnh")
                sqlrelacao.Parameters("pavisoaniv").Value = rowrelacao("avisoaniv")
                sqlrelacao.Parameters("pcpfrel").Value = rowrelacao("cpfrel")
                sqlrelacao.Parameters("ptipodocrel").Value = rowrelacao("tipodocrel")
                sqlrelacao.Parameters("pnumdocrel").Value = rowrelacao("numdocrel")
                sqlrelacao.Parameters("pdatadocrel").Value = rowrelacao("datadocrel")
                sqlrelacao.Parameters("porgaodocrel").Value = rowrelacao("orgaodocrel")
                sqlrelacao.Parameters("pecivilrel").Value = rowrelacao("ecivilrel")


                sqlrelacao.ExecuteNonQuery()
            Next

            '----------------------------------------------------------------------------------------------------

            'DELETA E INSERI AS CONTAS DO CLIENTE---------------------------------------------------------------
            If wn_codcli <> 0 Then
                ' Old accounts are removed before the dataset's accounts are inserted again.
                sqlClientedeleteconta.ExecuteNonQuery()
            End If

            For i = 0 To DsetCliente.contasdocliente.Rows.Count - 1
                Dim rowconta As DataRow = DsetCliente.contasdocliente.Rows(i)
                sqlconta.Parameters("pcodcli").Value = ultimocli
                sqlconta.Parameters("pcodbanco").Value = rowconta("CODBANCO")
                sqlconta.Parameters("pagencia").Value = rowconta("agencia")
                sqlconta.Parameters("pconta").Value = rowconta("conta")
                sqlconta.Parameters("ppessoa").Value = rowconta("pessoa")
                ' Same rule as for the client: pessoa F keeps only the CPF, and any other value
                ' keeps only the CNPJ, with the other one stored as an empty string.
                If rowconta("pessoa") = "F" Then
                    sqlconta.Parameters("pcpf").Value = rowconta("CPF")
                    sqlconta.Parameters("pcnpj").Value = ""
                Else
                    sqlconta.Parameters("pcpf").Value = ""
                    sqlconta.Parameters("pcnpj").Value = rowconta("CNPJ")
                End If

                sqlconta.Parameters("pobs").Value = rowconta("OBS")

                sqlconta.ExecuteNonQuery()
            Next

            '----------------------------------------------------------------------------------------------------

            'DELETE E INSERT CARTÕES----------------------------------------------------------------------------
            If wn_codcli <> 0 Then
                ' Old cards are removed only when editing an existing client.
                sqlClientedeletecartao.ExecuteNonQuery()
            End If

            For i = 0 To DsetCliente.cartoescliente.Rows.Count - 1
                Dim rowcartao As DataRow = DsetCliente.cartoescliente.Rows(i)
                sqlcartao.Parameters("pcodcli").Value = ultimocli
                sqlcartao.Parameters("pcodbandeira").Value = rowcartao("codbandeira")
                sqlcartao.Parameters("pncartao").Value = rowcartao("ncartao")
                ' The card expiry is copied as the row holds it; the VarChar parameter takes it as
                ' text.
                sqlcartao.Parameters("pvalidade").Value = rowcartao("validade")
                sqlcartao.Parameters("pobs").Value = rowcartao("OBS")

                sqlcartao.ExecuteNonQuery()
            Next
            '----------------------------------------------------------------------------------------------------

            'DELETE E INSERE CAMPOS DA PESSOA DO CLIENTE-----------------------------------------------------------
            If wn_codcli <> 0 Then
                ' Custom fields are cleared for an existing client before being reinserted.
                sqlClientedeletecampos.ExecuteNonQuery()
            End If

            For i = 0 To DsetCliente.camposcliente.Rows.Count - 1
                Dim rowcampos As DataRow = DsetCliente.camposcliente.Rows(i)
                sqlcampos.Parameters("pcodcli").Value = ultimocli
                sqlcampos.Parameters("pcodcampo").Value = rowcampos("codcampo")
                sqlcampos.Parameters("pdescricao").Value = rowcampos("descricao")
                sqlcampos.Parameters("pdata").Value = rowcampos("data")

                sqlcampos.ExecuteNonQuery()
            Next
            '----------------------------------------------------------------------------------------------------

            trans.Commit()
            ' The connection is closed here only on the success path, after the commit.
            cn.Close()

            ' Shows the saved client's name on frmInicial, taken from the dataset row rather than
            ' from the database.
            frmInicial.txtCliente.Text = DsetCliente.clientes.Rows(0).Item("nome")

            ' Muda a Mensagem de Confirmação
            wl_confirma = True

            ' This message comes after the commit, so it reports a code that was actually stored.
            If wl_consiste_cod = True Then
                mensagem("O código do cliente foi substituído pois o informado já estava em uso. Novo código: " & _
                          strzero(ultimocodcli + 1, 5) & ".")

            End If

            ' Disposing closes the form, so nothing after this point should touch its controls or
            ' dataset.
            Me.Dispose()

        Catch ex As Exception
            ' Undoes the client row and every child delete and insert made so far, so the database
            ' keeps the state it had before the save.
            trans.Rollback()
            erro_comum()
        End Try

    End Sub
End Class
