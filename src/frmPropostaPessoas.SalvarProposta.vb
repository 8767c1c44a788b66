' Saves a people-insurance proposal from the form's datasets into the database in one OleDb
' transaction. The click handler validates, asks for confirmation and pushes pending grid edits
' into the rows. It then builds every command with its parameters up front and binds all of them
' to a single transaction. The commands run in a fixed order: folder, proposal, origin link,
' installment renewal, cancellation, cover fields and item deletions, then each item with its
' coverages, clauses, dependents, beneficiaries, movements and custom fields. wn_auxtipoproposta
' chooses which steps run: value 2 edits an existing proposal and every other value inserts a new
' one.
Partial Public Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is executed against the database until the transaction begins, so an early exit from
    ''' a check or a No answer leaves the tables untouched. On success the form disposes itself with
    ''' wl_confirma set True. On any exception the whole transaction is rolled back, erro_comum is
    ''' called, and the form stays open with wl_confirma False.
    ''' </summary>
    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        Dim ctrl_linhaproposta As DataRow
        Dim ctrl_item As DataRow
        Dim ctrl_campo As DataRow
        ' wi indexes the outer loops over cover fields, deleted items and people items. wi2
        ' indexes the inner loops over each item's child tables, and every For resets it.
        Dim wi As Int32
        Dim wi2 As Int32
        'VERIFICAR SE PODE SALVAR NOVOS DADOS
        If Not consiste_campos_proposta() Then Exit Sub
        'CONFIRMAR PARA SALVAR
        If MsgBox("Pode salvar proposta ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then Exit Sub
        'GRAVAR REGISTROS NO BANCO DE DADOS
        PropostasBindingSource.EndEdit()
        ' EndEdit on both binding sources pushes any value still being edited in a bound control
        ' into its DataRow, so the rows read below hold what the user sees.
        ' consiste_novas_inclusoes runs after this step so that it checks those committed values.
        SegitenspessoasBindingSource.EndEdit()
        ' If this check fails, the method returns before any command is built, but the EndEdit
        ' calls above have already written the edits into the dataset rows.
        If Not consiste_novas_inclusoes() Then Exit Sub
        '
        '********************************COMANDOS DE GRAVACAO***************************************
        '
        'pastas -PASSO 1
        Dim sPastaCommandinsert As New OleDb.OleDbCommand
        ' The folder insert runs only when wn_auxtipoproposta is 1. It stores the branch code from
        ' stRamo and the client code held in wn_codcli.
        sPastaCommandinsert.Connection = cn
        sPastaCommandinsert.CommandText = "insert into seg_pasta (codramo,codcli) values (@pcodramo,@pcodcli)"
        sPastaCommandinsert.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sPastaCommandinsert.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)
        sPastaCommandinsert.Parameters("pcodramo").Value = stRamo.codramo
        sPastaCommandinsert.Parameters("pcodcli").Value = wn_codcli
        '
        Dim sPastaCommandquery As New OleDb.OleDbCommand
        sPastaCommandquery.Connection = cn
        ' Reads back the folder just inserted by taking the highest chavepasta for the branch. The
        ' new row must therefore get the largest key within that codramo, and this query must run
        ' after the insert inside the same transaction so it sees the uncommitted row.
        sPastaCommandquery.CommandText = "select top 1 chavepasta from seg_pasta where codramo=@pcodramo order by chavepasta desc"
        sPastaCommandquery.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sPastaCommandquery.Parameters("pcodramo").Value = stRamo.codramo
        'fim pastas
        'proposta -PASSO 2
        Dim sPropostaCommandinsert As New OleDb.OleDbCommand
        sPropostaCommandinsert.Connection = cn
        Dim scommand As String
        ' In mode 2 the proposal row wn_auxchaveproposta is rewritten in place and its folder is
        ' left unchanged. Every other mode inserts a new proposal row, which needs a folder key.
        If wn_auxtipoproposta <> 2 Then
            sPropostaCommandinsert.CommandText = "insert into seg_proposta (chavepasta,codseg,codprod,tipoproposta,tipoendosso,cmpendosso,dtemissao,dtiniciovig,dtfinalvig,nproposta,napolice,nendosso,emitido,frota,obs,tipomovimento,numeropasta,codigogrupo,datacadastroproposta,status,automatica) values (@pchavepasta,@pcodseg,@pcodprod,@ptipoproposta,@ptipoendosso,@pcmpendosso,@pdtemissao,@pdtiniciovig,@pdtfinalvig,@pnproposta,@pnapolice,@pnendosso,@pemitido,@pfrota,@pobs,@ptipomovimento,@pnumeropasta,@pcodigogrupo,@pdatacadastroproposta,@pstatus,@pautomatica)"
            ' OleDb binds parameters by the order they are added, not by their names. pchavepasta
            ' is added here first so it matches the first placeholder of the insert. The update
            ' text has no folder placeholder, so that branch skips this parameter.
            sPropostaCommandinsert.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        Else
            scommand = "update seg_proposta set "
            scommand = scommand + "codseg=@pcodseg,codprod=@pcodprod,tipoproposta=@ptipoproposta,tipoendosso=@ptipoendosso,cmpendosso=@pcmpendosso,"
            scommand = scommand + "dtemissao=@pdtemissao,dtiniciovig=@pdtiniciovig,dtfinalvig=@pdtfinalvig,nproposta=@pnproposta,"
            scommand = scommand + "napolice=@pnapolice,nendosso=@pnendosso,emitido=@pemitido,frota=@pfrota,obs=@pobs,"
            scommand = scommand + "tipomovimento=@ptipomovimento,numeropasta=@pnumeropasta,codigogrupo=@pcodigogrupo,datacadastroproposta=@pdatacadastroproposta,status=@pstatus,automatica=@pautomatica"
            scommand = scommand + " where chaveproposta=@pchaveproposta"
            sPropostaCommandinsert.CommandText = scommand
        End If
        ' These twenty parameters follow the same order as the insert's column list after
        ' chavepasta and as the update's SET list. That shared order is what lets one command
        ' object serve both statements.
        sPropostaCommandinsert.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        sPropostaCommandinsert.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)
        sPropostaCommandinsert.Parameters.Add("ptipoproposta", OleDb.OleDbType.Integer)
        sPropostaCommandinsert.Parameters.Add("ptipoendosso", OleDb.OleDbType.Integer)
        sPropostaCommandinsert.Parameters.Add("pcmpendosso", OleDb.OleDbType.VarChar)
        sPropostaCommandinsert.Parameters.Add("pdtemissao", OleDb.OleDbType.Date)
        sPropostaCommandinsert.Parameters.Add("pdtiniciovig", OleDb.OleDbType.Date)
        sPropostaCommandinsert.Parameters.Add("pdtfinalvig", OleDb.OleDbType.Date)
        sPropostaCommandinsert.Parameters.Add("pnproposta", OleDb.OleDbType.VarChar)
        sPropostaCommandinsert.Parameters.Add("pnapolice", OleDb.OleDbType.VarChar)
        sPropostaCommandinsert.Parameters.Add("pnendosso", OleDb.OleDbType.VarChar)
        sPropostaCommandinsert.Parameters.Add("pemitido", OleDb.OleDbType.Integer)
        sPropostaCommandinsert.Parameters.Add("pfrota", OleDb.OleDbType.VarChar)
        sPropostaCommandinsert.Parameters.Add("pobs", OleDb.OleDbType.VarChar)
        sPropostaCommandinsert.Parameters.Add("ptipomovimento", OleDb.OleDbType.Integer)
        sPropostaCommandinsert.Parameters.Add("pnumeropasta", OleDb.OleDbType.VarChar)
        sPropostaCommandinsert.Parameters.Add("pcodigogrupo", OleDb.OleDbType.Integer)
        sPropostaCommandinsert.Parameters.Add("pdatacadastroproposta", OleDb.OleDbType.Date)
        sPropostaCommandinsert.Parameters.Add("pstatus", OleDb.OleDbType.Integer)
        sPropostaCommandinsert.Parameters.Add("pautomatica", OleDb.OleDbType.VarChar)
        '
        If wn_auxtipoproposta = 2 Then
            ' In the update the key placeholder comes last in the text, so pchaveproposta is added
            ' after all the shared fields to keep the positional order.
            sPropostaCommandinsert.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
            sPropostaCommandinsert.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End If
        '
        'setar parametros
        ctrl_linhaproposta = DsetPropostas.proposta.Rows(0)
        sPropostaCommandinsert.Parameters("pcodseg").Value = ctrl_linhaproposta("codseg")
        sPropostaCommandinsert.Parameters("pcodprod").Value = ctrl_linhaproposta("codprod")
        sPropostaCommandinsert.Parameters("ptipoproposta").Value = ctrl_linhaproposta("tipoproposta")
        '
        Select Case ctrl_linhaproposta("tipoproposta")
            Case 3
                sPropostaCommandinsert.Parameters("ptipoendosso").Value = ctrl_linhaproposta("tipoendosso")
                sPropostaCommandinsert.Parameters("pcmpendosso").Value = ctrl_linhaproposta("cmpendosso")
            Case 4
                sPropostaCommandinsert.Parameters("ptipoendosso").Value = ctrl_linhaproposta("tipoendosso")
                sPropostaCommandinsert.Parameters("pcmpendosso").Value = ctrl_linhaproposta("cmpendosso")
            Case Else
                sPropostaCommandinsert.Parameters("ptipoendosso").Value = 0
                sPropostaCommandinsert.Parameters("pcmpendosso").Value = ""
        End Select
        '
        sPropostaCommandinsert.Parameters("pdtemissao").Value = ctrl_linhaproposta("dtemissao")
        sPropostaCommandinsert.Parameters("pdtiniciovig").Value = ctrl_linhaproposta("dtiniciovig")
        ' When chkAutomatica is checked, dtiniciovig is written to both date columns and the row's
        ' dtfinalvig is ignored. Otherwise the row's own end date is stored.
        sPropostaCommandinsert.Parameters("pdtfinalvig").Value = IIf(chkAutomatica.Checked, ctrl_linhaproposta("dtiniciovig"), ctrl_linhaproposta("dtfinalvig"))
        sPropostaCommandinsert.Parameters("pnproposta").Value = ctrl_linhaproposta("nproposta")
        sPropostaCommandinsert.Parameters("pnapolice").Value = ctrl_linhaproposta("napolice")
        sPropostaCommandinsert.Parameters("pnendosso").Value = ctrl_linhaproposta("nendosso")
        ' The check boxes and option buttons become stored codes. emitido is 1 when chkEmitido is
        ' checked and 0 otherwise. frota is N when optIndividual is checked and S otherwise.
        If chkEmitido.Checked Then
            sPropostaCommandinsert.Parameters("pemitido").Value = 1
        Else
            sPropostaCommandinsert.Parameters("pemitido").Value = 0
        End If
        If optIndividual.Checked = True Then
            sPropostaCommandinsert.Parameters("pfrota").Value = "N"
        Else
            sPropostaCommandinsert.Parameters("pfrota").Value = "S"
        End If
        sPropostaCommandinsert.Parameters("pobs").Value = ctrl_linhaproposta("obs")
        ' tipomovimento is always written as 0. status comes from wn_statusproposta rather than
        ' from the row.
        sPropostaCommandinsert.Parameters("ptipomovimento").Value = 0
        sPropostaCommandinsert.Parameters("pnumeropasta").Value = ctrl_linhaproposta("numeropasta")
        sPropostaCommandinsert.Parameters("pcodigogrupo").Value = ctrl_linhaproposta("codigogrupo")
        sPropostaCommandinsert.Parameters("pdatacadastroproposta").Value = ctrl_linhaproposta("datacadastroproposta")
        sPropostaCommandinsert.Parameters("pstatus").Value = wn_statusproposta
        If chkAutomatica.Checked Then
            sPropostaCommandinsert.Parameters("pautomatica").Value = "S"
        Else
            sPropostaCommandinsert.Parameters("pautomatica").Value = "N"
        End If
        ' Clearing this reference leaves the row itself unchanged. Later steps read origem
        ' directly from DsetPropostas.proposta.Rows(0).
        ctrl_linhaproposta = Nothing
        'fim proposta
        '
        'altera proposta
        '
        Dim sPropostaCommandupdatecompl As New OleDb.OleDbCommand
        ' Runs after a new proposal is inserted, to fill its origem column. Modes 1, 3 and 4 point
        ' origem at the new proposal itself. Modes 5 and 6 copy origem from the dataset row, so
        ' the new proposal joins an existing chain.
        sPropostaCommandupdatecompl.Connection = cn
        sPropostaCommandupdatecompl.CommandText = "update seg_proposta set origem=@porigem where chaveproposta=@pchaveproposta"
        sPropostaCommandupdatecompl.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        sPropostaCommandupdatecompl.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        '
        'cancelar proposta origem - automatica
        '
        Dim sPropostaCommandupdateorigem As New OleDb.OleDbCommand
        sPropostaCommandupdateorigem.Connection = cn
        ' Used only in mode 6. It sets status 3 on every proposal whose origem equals that of the
        ' dataset row.
        sPropostaCommandupdateorigem.CommandText = "update seg_proposta set status=3 where origem=@porigem"
        sPropostaCommandupdateorigem.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        '
        'cancelar proposta anterior
        Dim sPropostaCommandcancela As New OleDb.OleDbCommand
        sPropostaCommandcancela.Connection = cn
        ' Sets status 2 on the proposal in wn_auxchaveproposta, unless that proposal already has
        ' status 3, which is then kept. It runs in modes 4 and 5 only. The key is bound while the
        ' command is built because it does not change during the save.
        sPropostaCommandcancela.CommandText = "update seg_proposta set status=2 where chaveproposta=@pchaveproposta and status<>3"
        sPropostaCommandcancela.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        sPropostaCommandcancela.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        '
        'localizar proposta
        Dim sPropostaCommandquery As New OleDb.OleDbCommand
        sPropostaCommandquery.Connection = cn
        ' Finds the new proposal's key as the highest chaveproposta in its folder. It must run
        ' after the proposal insert and inside the same transaction so it sees the uncommitted
        ' row.
        sPropostaCommandquery.CommandText = "select top 1 chaveproposta from seg_proposta where chavepasta=@pchavepasta order by chaveproposta desc"
        sPropostaCommandquery.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        '
        'campos customizados da capa
        Dim sCommandexcluirco As New OleDb.OleDbCommand
        sCommandexcluirco.Connection = cn
        ' Mode 2 deletes all cover fields of the edited proposal, and the later loop reinserts
        ' them from campos_capa. Removed fields therefore disappear, and changed ones are
        ' replaced.
        sCommandexcluirco.CommandText = "delete from campossegurocapa where codorigem=@pcodorigem"
        sCommandexcluirco.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
        sCommandexcluirco.Parameters("pcodorigem").Value = wn_auxchaveproposta
        '
        Dim sCommandinsertca As New OleDb.OleDbCommand
        sCommandinsertca.Connection = cn
        sCommandinsertca.CommandText = "insert into campossegurocapa (codorigem,codcampo,descricao,data) values (@pcodorigem,@pcodcampo,@pdescricao,@pdata)"
        sCommandinsertca.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
        sCommandinsertca.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer)
        sCommandinsertca.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        sCommandinsertca.Parameters.Add("pdata", OleDb.OleDbType.Date)
        '
        'itens pessoas
        Dim sCommandinsertitem As New OleDb.OleDbCommand
        sCommandinsertitem.Connection = cn
        ' An inserted item is attached to wi_chaveproposta. Items that already exist in mode 2 go
        ' through sCommandalteritem instead, which leaves chaveproposta unchanged.
        sCommandinsertitem.CommandText = "insert into seg_itenspessoas (chaveproposta,titular,nascimento,ecivil,sexo,dtinclusao,dtiniciovig,status,dtexclusao,dtfinalvig,nomemae,ci,cpftitular,obsitem) values (@pchaveproposta,@ptitular,@pnascimento,@pecivil,@psexo,@pdtinclusao,@pdtiniciovig,@pstatus,@pdtexclusao,@pdtfinalvig,@pnomemae,@pci,@pcpftitular,@pobsitem)"
        sCommandinsertitem.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        sCommandinsertitem.Parameters.Add("ptitular", OleDb.OleDbType.VarChar)
        sCommandinsertitem.Parameters.Add("pnascimento", OleDb.OleDbType.Date)
        sCommandinsertitem.Parameters.Add("pecivil", OleDb.OleDbType.Integer)
        sCommandinsertitem.Parameters.Add("psexo", OleDb.OleDbType.VarChar)
        sCommandinsertitem.Parameters.Add("pdtinclusao", OleDb.OleDbType.Date)
        sCommandinsertitem.Parameters.Add("pdtiniciovig", OleDb.OleDbType.Date)
        sCommandinsertitem.Parameters.Add("pstatus", OleDb.OleDbType.VarChar)
        sCommandinsertitem.Parameters.Add("pdtexclusao", OleDb.OleDbType.Date)
        sCommandinsertitem.Parameters.Add("pdtfinalvig", OleDb.OleDbType.Date)
        sCommandinsertitem.Parameters.Add("pnomemae", OleDb.OleDbType.VarChar)
        sCommandinsertitem.Parameters.Add("pci", OleDb.OleDbType.VarChar)
        sCommandinsertitem.Parameters.Add("pcpftitular", OleDb.OleDbType.VarChar)
        sCommandinsertitem.Parameters.Add("pobsitem", OleDb.OleDbType.VarChar)
        '
        Dim sCommandalteritem As New OleDb.OleDbCommand
        sCommandalteritem.Connection = cn
        scommand = "update seg_itenspessoas set "
        scommand = scommand + "titular=@ptitular,nascimento=@pnascimento,ecivil=@pecivil,sexo=@psexo,dtinclusao=@pdtinclusao,dtiniciovig=@pdtiniciovig,status=@pstatus,dtexclusao=@pdtexclusao,dtfinalvig=@pdtfinalvig,nomemae=@pnomemae,ci=@pci,cpftitular=@pcpftitular,obsitem=@pobsitem"
        scommand = scommand + " where chaveitem=@pchaveitem"
        sCommandalteritem.CommandText = scommand
        sCommandalteritem.Parameters.Add("ptitular", OleDb.OleDbType.VarChar)
        sCommandalteritem.Parameters.Add("pnascimento", OleDb.OleDbType.Date)
        sCommandalteritem.Parameters.Add("pecivil", OleDb.OleDbType.Integer)
        sCommandalteritem.Parameters.Add("psexo", OleDb.OleDbType.VarChar)
        sCommandalteritem.Parameters.Add("pdtinclusao", OleDb.OleDbType.Date)
        sCommandalteritem.Parameters.Add("pdtiniciovig", OleDb.OleDbType.Date)
        sCommandalteritem.Parameters.Add("pstatus", OleDb.OleDbType.VarChar)
        sCommandalteritem.Parameters.Add("pdtexclusao", OleDb.OleDbType.Date)
        sCommandalteritem.Parameters.Add("pdtfinalvig", OleDb.OleDbType.Date)
        sCommandalteritem.Parameters.Add("pnomemae", OleDb.OleDbType.VarChar)
        sCommandalteritem.Parameters.Add("pci", OleDb.OleDbType.VarChar)
        sCommandalteritem.Parameters.Add("pcpftitular", OleDb.OleDbType.VarChar)
        sCommandalteritem.Parameters.Add("pobsitem", OleDb.OleDbType.VarChar)
        sCommandalteritem.Parameters.Add("pchaveitem", OleDb.OleDbType.Double)
        '
        Dim sCommandlocalitem As New OleDb.OleDbCommand
        sCommandlocalitem.Connection = cn
        ' Reads back the key of the item just inserted as the highest chaveitem of the proposal.
        ' It has to run right after each item insert, before the next item is inserted.
        sCommandlocalitem.CommandText = "select top 1 chaveitem from seg_itenspessoas where chaveproposta=@pchaveproposta order by chaveitem desc"
        sCommandlocalitem.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        '
        'coberturas
        Dim sCommandexcluircob As New OleDb.OleDbCommand
        sCommandexcluircob.Connection = cn
        ' Coverage and clause rows are deleted by the branch in stRamo as well as by the item.
        ' Rows of another branch on the same item are left alone.
        sCommandexcluircob.CommandText = "delete from seg_itenscobertura where codramo=@pcodramo and chaveitem=@pchaveitem"
        sCommandexcluircob.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sCommandexcluircob.Parameters("pcodramo").Value = stRamo.codramo
        sCommandexcluircob.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        '
        Dim sCommandinsertcob As New OleDb.OleDbCommand
        sCommandinsertcob.Connection = cn
        sCommandinsertcob.CommandText = "insert into seg_itenscobertura (codramo,chaveitem,chavecobertura,valorsegurado,contribuicao) values (@pcodramo,@pchaveitem,@pchavecobertura,@pvalorsegurado,@pcontribuicao)"
        sCommandinsertcob.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sCommandinsertcob.Parameters("pcodramo").Value = stRamo.codramo
        sCommandinsertcob.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        sCommandinsertcob.Parameters.Add("pchavecobertura", OleDb.OleDbType.Integer)
        sCommandinsertcob.Parameters.Add("pvalorsegurado", OleDb.OleDbType.Double)
        sCommandinsertcob.Parameters.Add("pcontribuicao", OleDb.OleDbType.Single)
        '
        'clausulas
        Dim sCommandexcluirclau As New OleDb.OleDbCommand
        sCommandexcluirclau.Connection = cn
        sCommandexcluirclau.CommandText = "delete from seg_itensclausula where codramo=@pcodramo and chaveitem=@pchaveitem"
        sCommandexcluirclau.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sCommandexcluirclau.Parameters("pcodramo").Value = stRamo.codramo
        sCommandexcluirclau.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        '
        Dim sCommandinsertclau As New OleDb.OleDbCommand
        sCommandinsertclau.Connection = cn
        sCommandinsertclau.CommandText = "insert into seg_itensclausula (codramo,chaveitem,chaveclausula) values (@pcodramo,@pchaveitem,@pchaveclausula)"
        sCommandinsertclau.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sCommandinsertclau.Parameters("pcodramo").Value = stRamo.codramo
        sCommandinsertclau.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        sCommandinsertclau.Parameters.Add("pchaveclausula", OleDb.OleDbType.Integer)
        '
        'campos customizados do item
        Dim sCommandexcluirca As New OleDb.OleDbCommand
        sCommandexcluirca.Connection = cn
        ' Item custom fields are deleted using stRamo.codramo. The reinsert writes whatever
        ' codramo each camposseguroitemPessoas row holds.
        sCommandexcluirca.CommandText = "delete from camposseguroitem where codorigem=@pcodorigem and codramo=@pcodramo"
        sCommandexcluirca.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
        sCommandexcluirca.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sCommandexcluirca.Parameters("pcodramo").Value = stRamo.codramo
        '
        'dependentes, beneficiarios e movimentos
        Dim sCommandexcluirdep As New OleDb.OleDbCommand
        sCommandexcluirdep.Connection = cn
        ' These three deletes clear an item's dependents, beneficiaries and movements. They are
        ' used when an item is removed and, in mode 2, before the item's rows are rewritten from
        ' the dataset.
        sCommandexcluirdep.CommandText = "delete from seg_dependentes where chaveitem=@pchaveitem"
        sCommandexcluirdep.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        '
        Dim sCommandexcluirben As New OleDb.OleDbCommand
        sCommandexcluirben.Connection = cn
        sCommandexcluirben.CommandText = "delete from seg_beneficiarios where chaveitem=@pchaveitem"
        sCommandexcluirben.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        '
        Dim sCommandexcluirmov As New OleDb.OleDbCommand
        sCommandexcluirmov.Connection = cn
        sCommandexcluirmov.CommandText = "delete from seg_movimento where chaveitem=@pchaveitem"
        sCommandexcluirmov.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        '
        Dim sCommandinsertdep As New OleDb.OleDbCommand
        sCommandinsertdep.Connection = cn
        sCommandinsertdep.CommandText = "insert into seg_dependentes (chaveitem,dependente,nascimento,ecivil,sexo,dtinclusao,dtiniciovig,dtexclusao,dtfinalvig,status,relacao,nomemae,valor) values (@pchaveitem,@pdependente,@pnascimento,@pecivil,@psexo,@pdtinclusao,@pdtiniciovig,@pdtexclusao,@pdtfinalvig,@pstatus,@prelacao,@pnomemae,@pvalor)"
        sCommandinsertdep.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        sCommandinsertdep.Parameters.Add("pdependente", OleDb.OleDbType.VarChar)
        sCommandinsertdep.Parameters.Add("pnascimento", OleDb.OleDbType.Date)
        sCommandinsertdep.Parameters.Add("pecivil", OleDb.OleDbType.Integer)
        sCommandinsertdep.Parameters.Add("psexo", OleDb.OleDbType.VarChar)
        sCommandinsertdep.Parameters.Add("pdtinclusao", OleDb.OleDbType.Date)
        sCommandinsertdep.Parameters.Add("pdtiniciovig", OleDb.OleDbType.Date)
        sCommandinsertdep.Parameters.Add("pdtexclusao", OleDb.OleDbType.Date)
        sCommandinsertdep.Parameters.Add("pdtfinalvig", OleDb.OleDbType.Date)
        sCommandinsertdep.Parameters.Add("pstatus", OleDb.OleDbType.VarChar)
        sCommandinsertdep.Parameters.Add("prelacao", OleDb.OleDbType.Integer)
        sCommandinsertdep.Parameters.Add("pnomemae", OleDb.OleDbType.VarChar)
        sCommandinsertdep.Parameters.Add("pvalor", OleDb.OleDbType.Single)
        '
        Dim sCommandinsertben As New OleDb.OleDbCommand
        sCommandinsertben.Connection = cn
        sCommandinsertben.CommandText = "insert into seg_beneficiarios (chaveitem,beneficiario,nascimento,relacao,percentual) values (@pchaveitem,@pbeneficiario,@pnascimento,@prelacao,@ppercentual)"
        sCommandinsertben.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        sCommandinsertben.Parameters.Add("pbeneficiario", OleDb.OleDbType.VarChar)
        sCommandinsertben.Parameters.Add("pnascimento", OleDb.OleDbType.Date)
        sCommandinsertben.Parameters.Add("prelacao", OleDb.OleDbType.Integer)
        sCommandinsertben.Parameters.Add("ppercentual", OleDb.OleDbType.Single)
        '
        Dim sCommandinsertmov As New OleDb.OleDbCommand
        sCommandinsertmov.Connection = cn
        sCommandinsertmov.CommandText = "insert into seg_movimento (chaveitem,datamovimento,descricaomovimento) values (@pchaveitem,@pdatamovimento,@pdescricaomovimento)"
        sCommandinsertmov.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        sCommandinsertmov.Parameters.Add("pdatamovimento", OleDb.OleDbType.Date)
        sCommandinsertmov.Parameters.Add("pdescricaomovimento", OleDb.OleDbType.VarChar)
        '
        Dim sCommandinsertci As New OleDb.OleDbCommand
        sCommandinsertci.Connection = cn
        sCommandinsertci.CommandText = "insert into camposseguroitem (codorigem,codramo,codcampo,descricao,data) values (@pcodorigem,@pcodramo,@pcodcampo,@pdescricao,@pdata)"
        sCommandinsertci.Parameters.Add("pcodorigem", OleDb.OleDbType.Integer)
        sCommandinsertci.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sCommandinsertci.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer)
        sCommandinsertci.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        sCommandinsertci.Parameters.Add("pdata", OleDb.OleDbType.Date)
        '
        'renovar anteriores automaticas
        Dim sPropostaCommandsql As New OleDb.OleDbCommand
        sPropostaCommandsql.Connection = cn
        ' Lists every proposal that shares the origem of the dataset row. The value is bound here,
        ' before the transaction starts, and the command is run only in mode 6.
        sPropostaCommandsql.CommandText = "select chaveproposta from seg_proposta where origem=@porigem"
        sPropostaCommandsql.Parameters.Add("porigem", OleDb.OleDbType.Integer)
        sPropostaCommandsql.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0)("origem")
        Dim drAuxproposta As OleDb.OleDbDataReader
        '
        Dim sCommandupdatepc As New OleDb.OleDbCommand
        sCommandupdatepc.Connection = cn
        ' For each proposal found, every open installment (status 0) in com_parcelas is set to
        ' status 2 and tagged with the new proposal's key in propostacancela.
        sCommandupdatepc.CommandText = "update com_parcelas set status=2,propostacancela=@ppropostacancela where chaveproposta=@pchaveproposta and status=0"
        sCommandupdatepc.Parameters.Add("ppropostacancela", OleDb.OleDbType.Integer)
        sCommandupdatepc.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        'renovar parcelas automaticas
        Dim sCommandespecupdatep As New OleDb.OleDbCommand
        sCommandespecupdatep.Connection = cn
        ' seg_parcelas gets the same change, but only for open installments due after the date in
        ' dteInicio. Installments due on or before that date stay open.
        sCommandespecupdatep.CommandText = "update seg_parcelas set status=2,propostacancela=@ppropostacancela where chaveproposta=@pchaveproposta and status=0 and vencimento > @pdata"
        sCommandespecupdatep.Parameters.Add("ppropostacancela", OleDb.OleDbType.Integer)
        sCommandespecupdatep.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        sCommandespecupdatep.Parameters.Add("pdata", OleDb.OleDbType.Date)
        '
        ' EXCLUIR possiveis coberturas removidas do questionario (item com sinistro aberto)
        Dim sCoberturapjCommanddelete As New OleDb.OleDbCommand
        sCoberturapjCommanddelete.Connection = cn
        ' Deletes claim-loss rows whose coverage is no longer listed for the item in
        ' seg_itenscobertura. It must run after that item's coverages are rewritten, so the
        ' subquery sees the new coverage list.
        sCoberturapjCommanddelete.CommandText = "delete from sinistro_prejuizo where codramo=@pcodramo and chaveitem=@pchaveitem and chavecobertura not in (select chavecobertura from seg_itenscobertura where codramo=@pcodramo and chaveitem=@pchaveitem)"
        sCoberturapjCommanddelete.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        sCoberturapjCommanddelete.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        sCoberturapjCommanddelete.Parameters("pcodramo").Value = stRamo.codramo
        'excluir sinistro e historico
        Dim sSinistroCommandselect As New OleDb.OleDbCommand
        sSinistroCommandselect.Connection = cn
        ' These three commands remove the claims of an item being deleted. The select lists the
        ' item's claim keys, history rows are deleted per key, and then the claim process rows
        ' themselves are deleted.
        sSinistroCommandselect.CommandText = "select chavesinistro from sinistro_processo where chaveproposta=@pchaveproposta and chaveitem=@pchaveitem"
        sSinistroCommandselect.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        sSinistroCommandselect.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        sSinistroCommandselect.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        Dim sSinistroCommanddeleteprocesso As New OleDb.OleDbCommand
        sSinistroCommanddeleteprocesso.Connection = cn
        sSinistroCommanddeleteprocesso.CommandText = "delete from sinistro_processo where chaveproposta=@pchaveproposta and chaveitem=@pchaveitem"
        sSinistroCommanddeleteprocesso.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        sSinistroCommanddeleteprocesso.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        sSinistroCommanddeleteprocesso.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        Dim sSinistroCommanddeletehistoric As New OleDb.OleDbCommand
        sSinistroCommanddeletehistoric.Connection = cn
        sSinistroCommanddeletehistoric.CommandText = "delete from sinistro_historico where chavesinistro=@pchavesinistro"
        sSinistroCommanddeletehistoric.Parameters.Add("pchavesinistro", OleDb.OleDbType.Integer)
        '
        '*****************ITENS SEGUROS************************
        '
        Dim sCommandexcluiritem As New OleDb.OleDbCommand
        sCommandexcluiritem.Connection = cn
        ' The item row is deleted last, after every row that refers to it by chaveitem.
        sCommandexcluiritem.CommandText = "delete from seg_itenspessoas where chaveitem=@pchaveitem"
        sCommandexcluiritem.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        '********************************FIM COMANDOS DE GRAVACAO***************************************
        '
        '
        Dim sTransacao As OleDb.OleDbTransaction
        Call abrir_cn()
        ' abrir_cn is called first because BeginTransaction needs an open connection. Every
        ' command built above is then tied to this single transaction.
        sTransacao = cn.BeginTransaction 'INICIO DA TRANSACAO
        '
        sPastaCommandinsert.Transaction = sTransacao
        sPastaCommandquery.Transaction = sTransacao
        sPropostaCommandinsert.Transaction = sTransacao
        sPropostaCommandquery.Transaction = sTransacao
        sCommandinsertca.Transaction = sTransacao
        sCommandexcluirco.Transaction = sTransacao
        sCommandinsertitem.Transaction = sTransacao
        sCommandalteritem.Transaction = sTransacao
        sCommandlocalitem.Transaction = sTransacao
        sCommandinsertcob.Transaction = sTransacao
        sCommandinsertclau.Transaction = sTransacao
        sCommandinsertci.Transaction = sTransacao
        sCommandexcluircob.Transaction = sTransacao
        sCommandexcluirclau.Transaction = sTransacao
        sCommandexcluirca.Transaction = sTransacao
        sPropostaCommandupdatecompl.Transaction = sTransacao
        sPropostaCommandupdateorigem.Transaction = sTransacao
        sPropostaCommandcancela.Transaction = sTransacao
        sCommandupdatepc.Transaction = sTransacao
        sCommandespecupdatep.Transaction = sTransacao
        sPropostaCommandsql.Transaction = sTransacao
        sCoberturapjCommanddelete.Transaction = sTransacao
        sSinistroCommandselect.Transaction = sTransacao
        sSinistroCommanddeleteprocesso.Transaction = sTransacao
        sSinistroCommanddeletehistoric.Transaction = sTransacao
        sCommandexcluiritem.Transaction = sTransacao
        sCommandinsertdep.Transaction = sTransacao
        sCommandinsertben.Transaction = sTransacao
        sCommandinsertmov.Transaction = sTransacao
        sCommandexcluirdep.Transaction = sTransacao
        sCommandexcluirben.Transaction = sTransacao
        sCommandexcluirmov.Transaction = sTransacao
        '
        Try
            '
            '*****************PASTAS**********************
            '
            If wn_auxtipoproposta = 1 Then
                sPastaCommandinsert.ExecuteNonQuery()
            End If
            '
            '*****************PROPOSTA*******************************
            '
            Dim wi_chavepasta As Int32
            ' In mode 1 the folder just inserted is read back, say with key 57, and bound into the
            ' proposal insert. In mode 5 no folder is inserted, and wn_auxchavepasta is bound
            ' instead.
            If wn_auxtipoproposta = 1 Then
                wi_chavepasta = sPastaCommandquery.ExecuteScalar()
            Else
                wi_chavepasta = wn_auxchavepasta
            End If
            '
            If wn_auxtipoproposta <> 2 Then
                sPropostaCommandinsert.Parameters("pchavepasta").Value = wi_chavepasta
            End If
            ' The same command covers all modes: it inserts a proposal in every mode except 2, and
            ' in mode 2 it updates wn_auxchaveproposta.
            sPropostaCommandinsert.ExecuteNonQuery()
            '
            Dim wi_chaveproposta As Int32
            '
            '*****************PROPOSTA COMPLEMENTO / ITEM *******************************
            '
            If wn_auxtipoproposta <> 2 Then
                sPropostaCommandquery.Parameters("pchavepasta").Value = wi_chavepasta
            End If
            ' wi_chaveproposta is the key that every later step writes to. It is either the newly
            ' inserted proposal or, in mode 2, the edited one.
            If wn_auxtipoproposta <> 2 Then
                wi_chaveproposta = sPropostaCommandquery.ExecuteScalar()
            Else
                wi_chaveproposta = wn_auxchaveproposta
            End If
            ' In mode 2 the existing origem is kept. In mode 1 the new proposal's origem becomes
            ' its own new key. In mode 5 or 6 the origem is copied from the dataset row.
            If wn_auxtipoproposta <> 2 Then
                sPropostaCommandupdatecompl.Parameters("pchaveproposta").Value = wi_chaveproposta
                Select Case wn_auxtipoproposta
                    Case 1, 3, 4
                        sPropostaCommandupdatecompl.Parameters("porigem").Value = wi_chaveproposta
                    Case 5, 6
                        sPropostaCommandupdatecompl.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0)("origem")
                End Select
                sPropostaCommandupdatecompl.ExecuteNonQuery()
            End If
            '****************************************************
            '***********RENOVAÇÃO DE PARCELAS*********************
            '****************************************************
            If wn_auxtipoproposta = 6 Then
                sPropostaCommandupdateorigem.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0)("origem")
                sPropostaCommandupdateorigem.ExecuteNonQuery()
                'parcelas
                'query auxiliar
                drAuxproposta = sPropostaCommandsql.ExecuteReader()
                sCommandupdatepc.Parameters("ppropostacancela").Value = wi_chaveproposta
                sCommandespecupdatep.Parameters("ppropostacancela").Value = wi_chaveproposta
                While drAuxproposta.Read()
                    sCommandupdatepc.Parameters("pchaveproposta").Value = drAuxproposta.GetInt32(0)
                    sCommandupdatepc.ExecuteNonQuery()
                    '
                    sCommandespecupdatep.Parameters("pchaveproposta").Value = drAuxproposta.GetInt32(0)
                    sCommandespecupdatep.Parameters("pdata").Value = dteInicio.DateTime
                    sCommandespecupdatep.ExecuteNonQuery()
                End While
                ' Closing the reader frees drAuxproposta, which is reused later to read claim
                ' keys.
                drAuxproposta.Close()
            End If
            '**********************************************************
            '***********CANCELAMENTO DA PROPOSTA ANTERIOR *********************
            '************************************************
            Select Case wn_auxtipoproposta
                ' Modes 4 and 5 mark the proposal in wn_auxchaveproposta with status 2 once the
                ' new proposal exists. Other modes leave that proposal unchanged.
                Case 4, 5
                    sPropostaCommandcancela.ExecuteNonQuery()
            End Select
            '
            '********************CAMPOS DA CAPA*****************
            '
            If wn_auxtipoproposta = 2 Then
                ' In mode 2 the old cover fields are removed first. In every mode each campos_capa
                ' row is then inserted under wi_chaveproposta, so an empty table leaves the
                ' proposal with no cover fields.
                sCommandexcluirco.ExecuteNonQuery()
            End If
            sCommandinsertca.Parameters("pcodorigem").Value = wi_chaveproposta
            For wi = 0 To DsetPropostas.campos_capa.Rows.Count - 1
                ctrl_campo = DsetPropostas.campos_capa.Rows(wi)
                sCommandinsertca.Parameters("pcodcampo").Value = ctrl_campo("codcampo")
                sCommandinsertca.Parameters("pdescricao").Value = ctrl_campo("descricao")
                sCommandinsertca.Parameters("pdata").Value = ctrl_campo("data")
                sCommandinsertca.ExecuteNonQuery()
                ctrl_campo = Nothing
            Next
            '
            '****************************************************
            '***********EXCLUSAO DE ITENS *********************
            '************************************************
            '
            If wn_auxtipoproposta = 2 Then
                '
                For wi = 0 To DsetPropostas.itens_excluir.Rows.Count - 1
                    ' Mode 2 only. For each itens_excluir row below 100000000, the item's
                    ' coverages, clauses, dependents, beneficiaries, movements, custom fields and
                    ' claims are deleted before the item row itself, so no child row is left
                    ' pointing at a missing item. Rows at or above that value are skipped, because
                    ' this save inserts such items under a key read back from the table and never
                    ' writes the dataset key itself.
                    ctrl_item = DsetPropostas.itens_excluir.Rows(wi)
                    If ctrl_item("chaveitem") < 100000000 Then
                        '
                        'coberturas pf
                        sCommandexcluircob.Parameters("pchaveitem").Value = ctrl_item("chaveitem")
                        sCommandexcluircob.ExecuteNonQuery()
                        '
                        'clausulas pf
                        sCommandexcluirclau.Parameters("pchaveitem").Value = ctrl_item("chaveitem")
                        sCommandexcluirclau.ExecuteNonQuery()
                        '
                        'excluir dependentes
                        sCommandexcluirdep.Parameters("pchaveitem").Value = ctrl_item("chaveitem")
                        sCommandexcluirdep.ExecuteNonQuery()
                        '
                        'excluir beneficiario
                        sCommandexcluirben.Parameters("pchaveitem").Value = ctrl_item("chaveitem")
                        sCommandexcluirben.ExecuteNonQuery()
                        '
                        'excluir movimentos
                        sCommandexcluirmov.Parameters("pchaveitem").Value = ctrl_item("chaveitem")
                        sCommandexcluirmov.ExecuteNonQuery()
                        '
                        'excluir campos
                        sCommandexcluirca.Parameters("pcodorigem").Value = ctrl_item("chaveitem")
                        sCommandexcluirca.ExecuteNonQuery()
                        '
                        'excluir sinistro
                        sSinistroCommandselect.Parameters("pchaveitem").Value = ctrl_item("chaveitem")
                        sSinistroCommanddeleteprocesso.Parameters("pchaveitem").Value = ctrl_item("chaveitem")
                        ' History rows are deleted per claim key while the reader is open. The
                        ' reader is closed before the process rows are deleted, so every claim has
                        ' been listed before its rows go.
                        drAuxproposta = sSinistroCommandselect.ExecuteReader()
                        While drAuxproposta.Read()
                            sSinistroCommanddeletehistoric.Parameters("pchavesinistro").Value = drAuxproposta.GetInt32(0)
                            sSinistroCommanddeletehistoric.ExecuteNonQuery()
                        End While
                        drAuxproposta.Close()
                        sSinistroCommanddeleteprocesso.ExecuteNonQuery()
                        '
                        'excluir item
                        sCommandexcluiritem.Parameters("pchaveitem").Value = ctrl_item("chaveitem")
                        sCommandexcluiritem.ExecuteNonQuery()
                    End If
                    ctrl_item = Nothing
                Next
            End If
            '
            Dim ctrl_linha As DataRow
            Dim wi_chaveitem As Int32
            '*****************ITENS PESSOAS SEGUROS************************
            '
            For wi = 0 To DsetPessoas.seg_itenspessoas.Rows.Count - 1
                'incluindo novos itens
                ctrl_linha = DsetPessoas.seg_itenspessoas.Rows(wi)
                ' Items are inserted in every mode except 2. In mode 2 only rows whose chaveitem
                ' is at or above 100000000 are inserted, and the others update the stored row with
                ' that key. For example, an edit holding items 42 and 100000003 updates item 42
                ' and inserts the other, whose real key is then read back.
                If wn_auxtipoproposta <> 2 Or ctrl_linha("chaveitem") >= 100000000 Then
                    sCommandinsertitem.Parameters("pchaveproposta").Value = wi_chaveproposta
                    sCommandinsertitem.Parameters("ptitular").Value = ctrl_linha("titular")
                    sCommandinsertitem.Parameters("pnascimento").Value = ctrl_linha("nascimento")
                    sCommandinsertitem.Parameters("pecivil").Value = ctrl_linha("ecivil")
                    sCommandinsertitem.Parameters("psexo").Value = ctrl_linha("sexo")
                    sCommandinsertitem.Parameters("pdtinclusao").Value = ctrl_linha("dtinclusao")
                    sCommandinsertitem.Parameters("pdtiniciovig").Value = ctrl_linha("dtiniciovig")
                    sCommandinsertitem.Parameters("pstatus").Value = ctrl_linha("status")
                    sCommandinsertitem.Parameters("pdtexclusao").Value = ctrl_linha("dtexclusao")
                    sCommandinsertitem.Parameters("pdtfinalvig").Value = ctrl_linha("dtfinalvig")
                    sCommandinsertitem.Parameters("pnomemae").Value = ctrl_linha("nomemae")
                    sCommandinsertitem.Parameters("pci").Value = ctrl_linha("ci")
                    sCommandinsertitem.Parameters("pcpftitular").Value = ctrl_linha("cpftitular")
                    sCommandinsertitem.Parameters("pobsitem").Value = ctrl_linha("obsitem")
                    sCommandinsertitem.ExecuteNonQuery()
                    'pegando a chave do item
                    sCommandlocalitem.Parameters("pchaveproposta").Value = wi_chaveproposta
                    ' From here on, wi_chaveitem holds the database key of the current item. The
                    ' child loops below write that key but still match child rows by the item's
                    ' dataset key.
                    wi_chaveitem = sCommandlocalitem.ExecuteScalar()
                Else
                    'demais itens pode alterar
                    sCommandalteritem.Parameters("ptitular").Value = ctrl_linha("titular")
                    sCommandalteritem.Parameters("pnascimento").Value = ctrl_linha("nascimento")
                    sCommandalteritem.Parameters("pecivil").Value = ctrl_linha("ecivil")
                    sCommandalteritem.Parameters("psexo").Value = ctrl_linha("sexo")
                    sCommandalteritem.Parameters("pdtinclusao").Value = ctrl_linha("dtinclusao")
                    sCommandalteritem.Parameters("pdtiniciovig").Value = ctrl_linha("dtiniciovig")
                    sCommandalteritem.Parameters("pstatus").Value = ctrl_linha("status")
                    sCommandalteritem.Parameters("pdtexclusao").Value = ctrl_linha("dtexclusao")
                    sCommandalteritem.Parameters("pdtfinalvig").Value = ctrl_linha("dtfinalvig")
                    sCommandalteritem.Parameters("pnomemae").Value = ctrl_linha("nomemae")
                    sCommandalteritem.Parameters("pci").Value = ctrl_linha("ci")
                    sCommandalteritem.Parameters("pcpftitular").Value = ctrl_linha("cpftitular")
                    sCommandalteritem.Parameters("pobsitem").Value = ctrl_linha("obsitem")
                    sCommandalteritem.Parameters("pchaveitem").Value = ctrl_linha("chaveitem")
                    sCommandalteritem.ExecuteNonQuery()
                    ' For an updated item the dataset key and the database key are the same, so it
                    ' is taken straight from the row.
                    wi_chaveitem = ctrl_linha("chaveitem")
                End If
                ctrl_linha = Nothing
                '
                'excluir coberturas
                If wn_auxtipoproposta = 2 Then
                    sCommandexcluircob.Parameters("pchaveitem").Value = wi_chaveitem
                    sCommandexcluircob.ExecuteNonQuery()
                End If
                '*****************ITENS COBERTURAS SEGUROS************************
                '
                For wi2 = 0 To DsetPessoas.seg_itenscobertura.Rows.Count - 1
                    ctrl_linha = DsetPessoas.seg_itenscobertura.Rows(wi2)
                    ' Child rows are matched to the item by its dataset chaveitem and then written
                    ' under wi_chaveitem, which differs from it when the item was just inserted.
                    ' Every coverage row is scanned for every item, so the work grows with items
                    ' times coverages.
                    If ctrl_linha("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wi)("chaveitem") Then
                        sCommandinsertcob.Parameters("pchaveitem").Value = wi_chaveitem
                        sCommandinsertcob.Parameters("pchavecobertura").Value = ctrl_linha("chavecobertura")
                        sCommandinsertcob.Parameters("pvalorsegurado").Value = ctrl_linha("valorsegurado")
                        sCommandinsertcob.Parameters("pcontribuicao").Value = ctrl_linha("contribuicao")
                        sCommandinsertcob.ExecuteNonQuery()
                    End If
                    ctrl_linha = Nothing
                Next
                'excluir prejuizos de coberturas removidas
                If wn_auxtipoproposta = 2 Then
                    ' Runs after the coverages are rewritten, so claim losses are compared against
                    ' the item's current coverage list.
                    sCoberturapjCommanddelete.Parameters("pchaveitem").Value = wi_chaveitem
                    sCoberturapjCommanddelete.ExecuteNonQuery()
                End If

                'excluir clausulas
                If wn_auxtipoproposta = 2 Then
                    ' Clauses follow the same pattern as coverages: cleared in mode 2 only, then
                    ' rebuilt from every seg_itensclausula row of this item.
                    sCommandexcluirclau.Parameters("pchaveitem").Value = wi_chaveitem
                    sCommandexcluirclau.ExecuteNonQuery()
                End If
                '*****************ITENS CLAUSULAS SEGUROS************************
                '
                For wi2 = 0 To DsetPessoas.seg_itensclausula.Rows.Count - 1
                    If DsetPessoas.seg_itensclausula.Rows(wi2)("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wi)("chaveitem") Then
                        sCommandinsertclau.Parameters("pchaveitem").Value = wi_chaveitem
                        sCommandinsertclau.Parameters("pchaveclausula").Value = DsetPessoas.seg_itensclausula.Rows(wi2)("chaveclausula")
                        sCommandinsertclau.ExecuteNonQuery()
                    End If
                Next
                'dependentes
                If wn_auxtipoproposta = 2 Then
                    'excluir dependentes
                    sCommandexcluirdep.Parameters("pchaveitem").Value = wi_chaveitem
                    ' Dependents, beneficiaries and movements each repeat that pattern. They are
                    ' cleared in mode 2, and then every dataset row whose chaveitem matches the
                    ' current item is inserted.
                    sCommandexcluirdep.ExecuteNonQuery()
                End If
                '
                '
                For wi2 = 0 To DsetPessoas.seg_dependentes.Rows.Count - 1
                    If DsetPessoas.seg_dependentes.Rows(wi2)("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wi)("chaveitem") Then
                        sCommandinsertdep.Parameters("pchaveitem").Value = wi_chaveitem
                        sCommandinsertdep.Parameters("pdependente").Value = DsetPessoas.seg_dependentes.Rows(wi2)("dependente")
                        sCommandinsertdep.Parameters("pnascimento").Value = DsetPessoas.seg_dependentes.Rows(wi2)("nascimento")
                        sCommandinsertdep.Parameters("pecivil").Value = DsetPessoas.seg_dependentes.Rows(wi2)("ecivil")
                        sCommandinsertdep.Parameters("psexo").Value = DsetPessoas.seg_dependentes.Rows(wi2)("sexo")
                        sCommandinsertdep.Parameters("pdtinclusao").Value = DsetPessoas.seg_dependentes.Rows(wi2)("dtinclusao")
                        sCommandinsertdep.Parameters("pdtiniciovig").Value = DsetPessoas.seg_dependentes.Rows(wi2)("dtiniciovig")
                        sCommandinsertdep.Parameters("pdtexclusao").Value = DsetPessoas.seg_dependentes.Rows(wi2)("dtexclusao")
                        sCommandinsertdep.Parameters("pdtfinalvig").Value = DsetPessoas.seg_dependentes.Rows(wi2)("dtfinalvig")
                        sCommandinsertdep.Parameters("pstatus").Value = DsetPessoas.seg_dependentes.Rows(wi2)("status")
                        sCommandinsertdep.Parameters("prelacao").Value = DsetPessoas.seg_dependentes.Rows(wi2)("relacao")
                        sCommandinsertdep.Parameters("pnomemae").Value = DsetPessoas.seg_dependentes.Rows(wi2)("nomemae")
                        sCommandinsertdep.Parameters("pvalor").Value = DsetPessoas.seg_dependentes.Rows(wi2)("valor")
                        sCommandinsertdep.ExecuteNonQuery()
                    End If
                Next
                'beneficiarios
                If wn_auxtipoproposta = 2 Then
                    'excluir beneficiarios
                    sCommandexcluirben.Parameters("pchaveitem").Value = wi_chaveitem
                    sCommandexcluirben.ExecuteNonQuery()
                End If
                '
                '
                For wi2 = 0 To DsetPessoas.seg_beneficiarios.Rows.Count - 1
                    If DsetPessoas.seg_beneficiarios.Rows(wi2)("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wi)("chaveitem") Then
                        sCommandinsertben.Parameters("pchaveitem").Value = wi_chaveitem
                        sCommandinsertben.Parameters("pbeneficiario").Value = DsetPessoas.seg_beneficiarios.Rows(wi2)("beneficiario")
                        sCommandinsertben.Parameters("pnascimento").Value = DsetPessoas.seg_beneficiarios.Rows(wi2)("nascimento")
                        sCommandinsertben.Parameters("prelacao").Value = DsetPessoas.seg_beneficiarios.Rows(wi2)("relacao")
                        sCommandinsertben.Parameters("ppercentual").Value = DsetPessoas.seg_beneficiarios.Rows(wi2)("percentual")
                        sCommandinsertben.ExecuteNonQuery()
                    End If
                Next
                'movimentos
                If wn_auxtipoproposta = 2 Then
                    'excluir movimentos
                    sCommandexcluirmov.Parameters("pchaveitem").Value = wi_chaveitem
                    sCommandexcluirmov.ExecuteNonQuery()
                End If
                '
                '
                For wi2 = 0 To DsetPessoas.seg_movimento.Rows.Count - 1
                    If DsetPessoas.seg_movimento.Rows(wi2)("chaveitem") = DsetPessoas.seg_itenspessoas.Rows(wi)("chaveitem") Then
                        sCommandinsertmov.Parameters("pchaveitem").Value = wi_chaveitem
                        sCommandinsertmov.Parameters("pdatamovimento").Value = DsetPessoas.seg_movimento.Rows(wi2)("datamovimento")
                        sCommandinsertmov.Parameters("pdescricaomovimento").Value = DsetPessoas.seg_movimento.Rows(wi2)("descricaomovimento")
                        sCommandinsertmov.ExecuteNonQuery()
                    End If
                Next
                '
                '*************************CAMPOS CUSTOMIZADOS*******************
                '
                If wn_auxtipoproposta = 2 Then
                    ' Custom item fields are cleared by wi_chaveitem and stRamo.codramo. They are
                    ' then rebuilt from camposseguroitemPessoas by matching each row's codorigem
                    ' against the item's dataset key.
                    sCommandexcluirca.Parameters("pcodorigem").Value = wi_chaveitem
                    sCommandexcluirca.ExecuteNonQuery()
                End If
                '
                '
                For wi2 = 0 To DsetPropostas.camposseguroitemPessoas.Rows.Count - 1
                    ctrl_campo = DsetPropostas.camposseguroitemPessoas.Rows(wi2)
                    If ctrl_campo("codorigem") = DsetPessoas.seg_itenspessoas.Rows(wi)("chaveitem") Then
                        sCommandinsertci.Parameters("pcodorigem").Value = wi_chaveitem
                        sCommandinsertci.Parameters("pcodramo").Value = ctrl_campo("codramo")
                        sCommandinsertci.Parameters("pcodcampo").Value = ctrl_campo("codcampo")
                        sCommandinsertci.Parameters("pdescricao").Value = ctrl_campo("descricao")
                        sCommandinsertci.Parameters("pdata").Value = ctrl_campo("data")
                        sCommandinsertci.ExecuteNonQuery()
                    End If
                    ctrl_campo = Nothing
                Next
                '
            Next
            '
            sTransacao.Commit() 'COMMIT NO BANCO DE DADOS
            ' Nothing written by this save is committed until the Commit above. Only after it is
            ' the connection closed, wl_confirma set True and the form disposed.
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' Any failure in any step undoes every insert, update and delete of this save,
            ' including the folder and proposal. The dataset rows keep the user's edits, so the
            ' save can be attempted again from the open form.
            sTransacao.Rollback() 'ROOL BACK NO BANCO DE DADOS
            Call erro_comum()
            wl_confirma = False
        End Try
    End Sub

End Class
