' Saves the proposal on this form, with its header fields and its RE items, into the OleDb
' database in one transaction. Each item's coverages, clauses and extra fields are saved with it.
' The Save handler validates and asks for confirmation, prepares every command on the shared
' connection cn, then runs them in a fixed order: folder, proposal, origin and status, installment
' cancellation, header fields, item deletions, then the per-item writes. The mode in
' wn_auxtipoproposta chooses insert or update and which steps run. New keys are read back with
' top-1 descending selects right after each insert.
Imports DevExpress.XtraGrid.Views
Imports System.Data.OleDb


Partial Public Class frmPropostaRE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save in one pass and gives its result through wl_confirma: True after a
    ''' commit, False after a rollback. Mode 2 updates the proposal whose key is
    ''' wn_auxchaveproposta, and every other mode inserts a new proposal row. On success the form is
    ''' disposed, so nothing on it may be used after this returns.
    ''' </summary>
    Private Sub cmdSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        ' The header validation runs before the prompt, so the user is only asked to confirm data
        ' that has already passed these checks.
        If consiste_campos_proposta() = False Then
            Exit Sub
        End If

        If MsgBox("Pode salvar proposta ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' EndEdit pushes any pending grid or control edits into DsetPropostas and DsetRE, because
        ' everything below reads the DataSet rows and not the controls.
        PropostasBindingSource.EndEdit()
        SegitensreBindingSource.EndEdit()

        ' The comment below says this check also fills DsetPropostas.itens_excluir, which the
        ' deletion loop later reads in mode 2. It must therefore run after EndEdit and before the
        ' transaction starts.
        If consiste_novas_inclusoes() = False Then
            Exit Sub
        End If

        'vamos guardando as exclusões de itens na coleção itens_excluir
        'que depois irá limpar as coberturas, clausulas, etc
        'montado em modo desbound na funcao consiste_novas_inclusoes
        Dim cmdPasta As New OleDbCommand()
        ' Every command below is built and given its parameters before the transaction opens, and
        ' each is bound to cn and then to the same transaction. A command added later needs both
        ' steps or it will run outside the transaction.
        Dim cmdBuscaPasta As New OleDbCommand()
        Dim cmdProposta As New OleDbCommand()
        Dim cmdBuscaProposta As New OleDbCommand()
        Dim cmdDeletaCampos As New OleDbCommand()
        Dim cmdCampos As New OleDbCommand()
        Dim cmdItensRE As New OleDbCommand()
        Dim cmdAtualizaItensRE As New OleDbCommand()
        Dim cmdBuscaItensRE As New OleDbCommand()
        Dim cmdItensCobertura As New OleDbCommand()
        Dim cmdItensClausulas As New OleDbCommand()
        Dim cmdCamposItem As New OleDbCommand()
        Dim cmdExcluiCoberturas As New OleDbCommand()
        Dim cmdExcluiLigacao As New OleDbCommand()
        Dim cmdExcluiCamposItem As New OleDbCommand()
        Dim cmdAtualizaOrigem As New OleDbCommand()
        Dim cmdAtualizaStatusPropostaOriginal As New OleDbCommand()
        Dim cmdAtualizaStatusEndosso As New OleDbCommand()
        Dim cmdParcelas As New OleDbCommand()
        Dim cmdParcelasSeguro As New OleDbCommand()
        Dim cmdPropostaOriginal As New OleDbCommand()

        cmdPasta.Connection = cn
        cmdBuscaPasta.Connection = cn
        cmdProposta.Connection = cn
        cmdBuscaProposta.Connection = cn
        cmdDeletaCampos.Connection = cn
        cmdCampos.Connection = cn
        cmdItensRE.Connection = cn
        cmdAtualizaItensRE.Connection = cn
        cmdBuscaItensRE.Connection = cn
        cmdItensCobertura.Connection = cn
        cmdItensClausulas.Connection = cn
        cmdCamposItem.Connection = cn
        cmdExcluiCoberturas.Connection = cn
        cmdExcluiLigacao.Connection = cn
        cmdExcluiCamposItem.Connection = cn
        cmdAtualizaOrigem.Connection = cn
        cmdAtualizaStatusPropostaOriginal.Connection = cn
        cmdAtualizaStatusEndosso.Connection = cn
        cmdParcelas.Connection = cn
        cmdParcelasSeguro.Connection = cn
        cmdPropostaOriginal.Connection = cn

        '****************pasta**************************************
        cmdPasta.CommandText = "insert into seg_pasta (codramo,codcli) values (@pcodramo,@pcodcli)"
        ' OleDb binds parameters by position, not by name. The order of each Add must match the
        ' order of the placeholders in the SQL text, here codramo then codcli.
        cmdPasta.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdPasta.Parameters.Add("pcodcli", OleDbType.Integer)

        cmdPasta.Parameters("pcodramo").Value = stRamo.codramo
        cmdPasta.Parameters("pcodcli").Value = wn_codcli

        ' Reads back the folder key just inserted by taking the highest chavepasta for this ramo.
        ' This relies on the new row getting the largest key in that ramo.
        cmdBuscaPasta.CommandText = "select top 1 chavepasta from seg_pasta where codramo=@pcodramo order by chavepasta desc"
        cmdBuscaPasta.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdBuscaPasta.Parameters("pcodramo").Value = stRamo.codramo

        Dim dr As OleDbDataReader
        Dim trans As OleDbTransaction

        '******************************************************************
        '******************************************************************
        '******************proposta************************************
        Dim str_sql As String
        ' Every mode except 2 inserts a new proposal, which is why chavepasta is the first
        ' parameter only in this branch. In mode 2 the folder link already on the row is left
        ' unchanged.
        If wn_auxtipoproposta <> 2 Then
            cmdProposta.CommandText = "insert into seg_proposta " & _
                                       "(chavepasta,codseg,codprod,tipoproposta,tipoendosso,cmpendosso," & _
                                       "dtemissao,dtiniciovig,dtfinalvig,nproposta,napolice,nendosso," & _
                                       "emitido,frota,obs,tipomovimento,numeropasta,codigogrupo," & _
                                       "datacadastroproposta,status) values " & _
                                       "(@pchavepasta,@pcodseg,@pcodprod,@ptipoproposta,@ptipoendosso,@pcmpendosso," & _
                                       "@pdtemissao,@pdtiniciovig,@pdtfinalvig,@pnproposta,@pnapolice,@pnendosso," & _
                                       "@pemitido,@pfrota,@pobs,@ptipomovimento,@pnumeropasta,@pcodigogrupo," & _
                                       "@pdatacadastroproposta,@pstatus)"

            ' Added first because chavepasta is the first placeholder of the insert. Its value is
            ' set only inside the transaction, once the folder key is known.
            cmdProposta.Parameters.Add("pchavepasta", OleDbType.Integer)


        Else
            ' The update sets the same fields as the insert in the same order, so the shared
            ' parameter list added below fits both texts. Only the key is added at the end for the
            ' WHERE clause.
            str_sql = "update seg_proposta set "
            str_sql = str_sql & "codseg=@pcodseg,codprod=@pcodprod,tipoproposta=@ptipoproposta,tipoendosso=@ptipoendosso,cmpendosso=@pcmpendosso,"
            str_sql = str_sql & "dtemissao=@pdtemissao,dtiniciovig=@pdtiniciovig,dtfinalvig=@pdtfinalvig,nproposta=@pnproposta,"
            str_sql = str_sql & "napolice=@pnapolice,nendosso=@pnendosso,emitido=@pemitido,frota=@pfrota,obs=@pobs,"
            str_sql = str_sql & "tipomovimento=@ptipomovimento,numeropasta=@pnumeropasta,codigogrupo=@pcodigogrupo,datacadastroproposta=@pdatacadastroproposta,status=@pstatus"
            str_sql = str_sql & " where chaveproposta=@pchaveproposta"

            cmdProposta.CommandText = str_sql

        End If

        ' This one list serves both the insert and the update. Inserting, removing or reordering a
        ' field means editing both SQL texts in step with it.
        cmdProposta.Parameters.Add("pcodseg", OleDbType.Integer)
        cmdProposta.Parameters.Add("pcodprod", OleDbType.Integer)
        cmdProposta.Parameters.Add("ptipoproposta", OleDbType.Integer)
        cmdProposta.Parameters.Add("ptipoendosso", OleDbType.Integer)
        cmdProposta.Parameters.Add("pcmpendosso", OleDbType.VarChar)
        cmdProposta.Parameters.Add("pdtemissao", OleDbType.Date)
        cmdProposta.Parameters.Add("pdtiniciovig", OleDbType.Date)
        cmdProposta.Parameters.Add("pdtfinalvig", OleDbType.Date)
        cmdProposta.Parameters.Add("pnproposta", OleDbType.VarChar)
        cmdProposta.Parameters.Add("pnapolice", OleDbType.VarChar)
        cmdProposta.Parameters.Add("pnendosso", OleDbType.VarChar)
        cmdProposta.Parameters.Add("pemitido", OleDbType.Integer)
        cmdProposta.Parameters.Add("pfrota", OleDbType.VarChar)
        cmdProposta.Parameters.Add("pobs", OleDbType.VarChar)
        cmdProposta.Parameters.Add("ptipomovimento", OleDbType.Integer)
        cmdProposta.Parameters.Add("pnumeropasta", OleDbType.VarChar)
        cmdProposta.Parameters.Add("pcodigogrupo", OleDbType.Integer)
        cmdProposta.Parameters.Add("pdatacadastroproposta", OleDbType.Date)
        cmdProposta.Parameters.Add("pstatus", OleDbType.Integer)

        ' The key parameter goes last to match the trailing "where chaveproposta=@pchaveproposta".
        ' It exists only in mode 2, the update.
        If wn_auxtipoproposta = 2 Then
            cmdProposta.Parameters.Add("pchaveproposta", OleDbType.Integer)
            cmdProposta.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End If

        ' All proposal values come from the first row of DsetPropostas.proposta, so that table is
        ' expected to hold exactly the proposal being saved.
        With DsetPropostas.proposta.Rows(0)

            cmdProposta.Parameters("pcodseg").Value = .Item("codseg")
            cmdProposta.Parameters("pcodprod").Value = .Item("codprod")
            cmdProposta.Parameters("ptipoproposta").Value = .Item("tipoproposta")
            ' Only tipoproposta 3 or 4 carries an endorsement type and competence. Any other type
            ' stores 0 and an empty string. For example, a row with tipoproposta 3 keeps its
            ' tipoendosso, while tipoproposta 1 writes 0 and "".
            Select Case .Item("tipoproposta")
                Case 3
                    cmdProposta.Parameters("ptipoendosso").Value = .Item("tipoendosso")
                    cmdProposta.Parameters("pcmpendosso").Value = .Item("cmpendosso")
                Case 4
                    cmdProposta.Parameters("ptipoendosso").Value = .Item("tipoendosso")
                    cmdProposta.Parameters("pcmpendosso").Value = .Item("cmpendosso")
                Case Else
                    cmdProposta.Parameters("ptipoendosso").Value = 0
                    cmdProposta.Parameters("pcmpendosso").Value = ""
            End Select
            cmdProposta.Parameters("pdtemissao").Value = .Item("dtemissao")
            cmdProposta.Parameters("pdtiniciovig").Value = .Item("dtiniciovig")
            cmdProposta.Parameters("pdtfinalvig").Value = .Item("dtfinalvig")
            cmdProposta.Parameters("pnproposta").Value = .Item("nproposta")
            cmdProposta.Parameters("pnapolice").Value = .Item("napolice")
            cmdProposta.Parameters("pnendosso").Value = .Item("nendosso")
            ' emitido is stored as an integer flag, 1 when the box is checked and 0 otherwise.
            If chkEmitido.Checked = True Then
                cmdProposta.Parameters("pemitido").Value = 1
            Else
                cmdProposta.Parameters("pemitido").Value = 0
            End If
            ' frota is stored as "N" when the individual option is chosen and "S" for any other
            ' choice.
            If optIndividual.Checked = True Then
                cmdProposta.Parameters("pfrota").Value = "N"
            Else
                cmdProposta.Parameters("pfrota").Value = "S"
            End If
            cmdProposta.Parameters("pobs").Value = .Item("obs")
            ' A newly inserted proposal always gets tipomovimento 4. An update keeps whatever
            ' movement value the row already has.
            If wn_auxtipoproposta <> 2 Then
                cmdProposta.Parameters("ptipomovimento").Value = 4  'inclusão
            Else
                cmdProposta.Parameters("ptipomovimento").Value = .Item("tipomovimento")
            End If

            cmdProposta.Parameters("pnumeropasta").Value = .Item("numeropasta")
            cmdProposta.Parameters("pcodigogrupo").Value = .Item("codigogrupo")
            cmdProposta.Parameters("pdatacadastroproposta").Value = .Item("datacadastroproposta")
            ' status comes from the form field wn_statusproposta, not from the DataSet row.
            cmdProposta.Parameters("pstatus").Value = wn_statusproposta

        End With


        '************************************************
        'proposta origem, passo 6. ajuste endosso de cancelamento alterção

        cmdAtualizaOrigem.CommandText = "update seg_proposta set origem=@porigem where chaveproposta=@pchaveproposta"
        ' porigem and pchaveproposta are filled inside the transaction, after the new proposal key
        ' is known.
        cmdAtualizaOrigem.Parameters.Add("porigem", OleDbType.Integer)
        cmdAtualizaOrigem.Parameters.Add("pchaveproposta", OleDbType.Integer)

        ' Marks with status 3 every proposal that shares the given origem. It is used only for
        ' mode 6.
        cmdAtualizaStatusPropostaOriginal.CommandText = "update seg_proposta set status=3 where origem=@porigem"
        cmdAtualizaStatusPropostaOriginal.Parameters.Add("porigem", OleDbType.Integer)

        ' Sets status 2 on the proposal being edited, but leaves a proposal already at status 3
        ' unchanged. Modes 4 and 5 run it.
        cmdAtualizaStatusEndosso.CommandText = "update seg_proposta set status=2 where chaveproposta=@pchaveproposta and status<>3"
        cmdAtualizaStatusEndosso.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdAtualizaStatusEndosso.Parameters("pchaveproposta").Value = wn_auxchaveproposta


        ' Reads back the new proposal key as the highest chaveproposta in the folder, the same
        ' read-back pattern as the folder lookup.
        cmdBuscaProposta.CommandText = "select top 1 chaveproposta from seg_proposta where chavepasta=@pchavepasta " & _
                                    "order by chaveproposta desc"
        cmdBuscaProposta.Parameters.Add("pchavepasta", OleDbType.Integer)
        '******************************************************************
        '******************************************************************
        '******************************************************************
        'limpar campos capa de proposta
        cmdDeletaCampos.CommandText = "delete from campossegurocapa where codorigem=@pcodorigem"
        ' Header fields are keyed by proposal, so codorigem here is the proposal key. The delete
        ' runs only in mode 2, where that key is wn_auxchaveproposta.
        cmdDeletaCampos.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmdDeletaCampos.Parameters("pcodorigem").Value = wn_auxchaveproposta

        '******************************************************************
        '******************************************************************
        '******************************************************************
        '******************************************************************

        '******************************************************************
        cmdCampos.CommandText = "insert into campossegurocapa (codorigem,codcampo,descricao,data) " & _
                                "values (@pcodorigem,@pcodcampo,@pdescricao,@pdata)"

        ' codorigem is set once to the saved proposal key, and the other three values are set for
        ' each row of campos_capa.
        cmdCampos.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmdCampos.Parameters.Add("pcodcampo", OleDbType.Integer)
        cmdCampos.Parameters.Add("pdescricao", OleDbType.VarChar)
        cmdCampos.Parameters.Add("pdata", OleDbType.Date)

        '******************************************************************
        '******************************************************************
        '******************************************************************
        '******************************************************************
        '******************************************************************
        'ITENS DO RE
        cmdItensRE.CommandText = "insert into seg_itensre " & _
                                "(chaveproposta,nitem,cep,tipologradouro,logradouro,numero,complemento,bairro," & _
                                "cidade,estado,ci,obsitem) values (@pchaveproposta,@pnitem,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro," & _
                                "@pcidade,@pestado,@pci,@pobsitem)"

        ' The order of these parameters follows the column list of the insert, with the proposal
        ' key first.
        cmdItensRE.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdItensRE.Parameters.Add("pnitem", OleDbType.Integer)
        cmdItensRE.Parameters.Add("pcep", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("ptipologradouro", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("plogradouro", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("pnumero", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("pcomplemento", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("pbairro", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("pcidade", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("pestado", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("pci", OleDbType.VarChar)
        cmdItensRE.Parameters.Add("pobsitem", OleDbType.VarChar)

        ' The update covers the same item fields as the insert except the proposal key. It finds
        ' the row through chaveitem, whose parameter is added last.
        str_sql = "update seg_itensre set "
        str_sql = str_sql & "nitem=@pnitem,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,"
        str_sql = str_sql & "bairro=@pbairro,cidade=@pcidade,estado=@pestado,ci=@pci,obsitem=@pobsitem"
        str_sql = str_sql & " where chaveitem=@pchaveitem"

        cmdAtualizaItensRE.CommandText = str_sql

        ' This list has no pchaveproposta, so an existing item keeps its link to its proposal.
        cmdAtualizaItensRE.Parameters.Add("pnitem", OleDbType.Integer)
        cmdAtualizaItensRE.Parameters.Add("pcep", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("ptipologradouro", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("plogradouro", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("pnumero", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("pcomplemento", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("pbairro", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("pcidade", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("pestado", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("pci", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("pobsitem", OleDbType.VarChar)
        cmdAtualizaItensRE.Parameters.Add("pchaveitem", OleDbType.Integer)

        ' Reads back a new item's key as the highest chaveitem under the proposal. It is run right
        ' after each item insert.
        cmdBuscaItensRE.CommandText = "select top 1 chaveitem from seg_itensre where chaveproposta=@pchaveproposta " & _
                                "order by chaveitem desc"
        cmdBuscaItensRE.Parameters.Add("pchaveproposta", OleDbType.Integer)

        '******************************************************************
        'COBERTURAS DO ITEM
        cmdExcluiCoberturas.CommandText = "delete from seg_itenscobertura where codramo=@pcodramo and chaveitem=@pchaveitem"
        ' Both item-level deletes are scoped by the ramo in stRamo.codramo as well as by item key.
        ' The ramo is fixed now, and the item key is set for each item.
        cmdExcluiCoberturas.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdExcluiCoberturas.Parameters("pcodramo").Value = stRamo.codramo
        cmdExcluiCoberturas.Parameters.Add("pchaveitem", OleDbType.Integer)

        ' Coverages are rewritten in full rather than updated row by row. In mode 2 an item's rows
        ' are deleted first, then every dataset coverage row for that item is inserted again.
        cmdItensCobertura.CommandText = "insert into seg_itenscobertura " & _
                                        "(codramo,chaveitem,chavecobertura,valorsegurado,franquiapadrao) " & _
                                        "values (@pcodramo,@pchaveitem,@pchavecobertura,@pvalorsegurado,@pfranquiapadrao)"
        cmdItensCobertura.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdItensCobertura.Parameters("pcodramo").Value = stRamo.codramo
        cmdItensCobertura.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmdItensCobertura.Parameters.Add("pchavecobertura", OleDbType.Integer)
        cmdItensCobertura.Parameters.Add("pvalorsegurado", OleDbType.Double)
        ' franquiapadrao is bound as a single-precision value and valorsegurado as a double.
        cmdItensCobertura.Parameters.Add("pfranquiapadrao", OleDbType.Single)

        '******************************************************************
        'CLAUSULAS DO ITEM
        cmdExcluiLigacao.CommandText = "delete from seg_itensclausula where codramo=@pcodramo and chaveitem=@pchaveitem"
        ' Clauses follow the same delete-then-reinsert pattern as coverages, keyed by ramo and
        ' item.
        cmdExcluiLigacao.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdExcluiLigacao.Parameters("pcodramo").Value = stRamo.codramo
        cmdExcluiLigacao.Parameters.Add("pchaveitem", OleDbType.Integer)

        cmdItensClausulas.CommandText = "insert into seg_itensclausula (codramo,chaveitem,chaveclausula) " & _
                                        "values (@pcodramo,@pchaveitem,@pchaveclausula)"
        cmdItensClausulas.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdItensClausulas.Parameters("pcodramo").Value = stRamo.codramo
        cmdItensClausulas.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmdItensClausulas.Parameters.Add("pchaveclausula", OleDbType.Integer)

        '******************************************************************
        '******************************************************************
        '******************************************************************
        '******************************************************************
        '******************************************************************
        'CAMPOS RE NO PRODUTO
        cmdExcluiCamposItem.CommandText = "delete from camposseguroitem where codorigem=@pcodorigem and codramo=@pcodramo"
        ' For item fields codorigem holds the item key, not the proposal key, as the comment
        ' further down also notes.
        cmdExcluiCamposItem.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmdExcluiCamposItem.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdExcluiCamposItem.Parameters("pcodramo").Value = stRamo.codramo

        cmdCamposItem.CommandText = "insert into camposseguroitem " & _
                                    "(codorigem,codramo,codcampo,descricao,data) " & _
                                    "values (@pcodorigem,@pcodramo,@pcodcampo,@pdescricao,@pdata)"

        ' Unlike the coverage and clause inserts, codramo here comes from each camposseguroitemRE
        ' row rather than from stRamo.
        cmdCamposItem.Parameters.Add("pcodorigem", OleDbType.Integer)
        cmdCamposItem.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdCamposItem.Parameters.Add("pcodcampo", OleDbType.Integer)
        cmdCamposItem.Parameters.Add("pdescricao", OleDbType.VarChar)
        cmdCamposItem.Parameters.Add("pdata", OleDbType.Date)


        '******************************************************************
        '******************************************************************
        '******************************************************************

        '******************************************************************
        'chave da proposta original para endossos de cancelamento
        cmdPropostaOriginal.CommandText = "select chaveproposta from seg_proposta where origem=@porigem"
        ' Lists every proposal sharing the origem of the row being saved. In mode 6 each key found
        ' gets its open installments cancelled.
        cmdPropostaOriginal.Parameters.Add("porigem", OleDbType.Integer)
        cmdPropostaOriginal.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0).Item("origem")

        ' Only installments still at status 0 are moved to status 2, and each is stamped with the
        ' key of the new proposal in propostacancela.
        cmdParcelas.CommandText = "update com_parcelas set status=2,propostacancela=@ppropostacancela " & _
                                    "where chaveproposta=@pchaveproposta and status=0"
        cmdParcelas.Parameters.Add("ppropostacancela", OleDbType.Integer)
        cmdParcelas.Parameters.Add("pchaveproposta", OleDbType.Integer)

        ' Same as the commission update, but it limits the change to installments that fall due
        ' after the start date on the form.
        cmdParcelasSeguro.CommandText = "update seg_parcelas set status=2,propostacancela=@ppropostacancela " & _
                                    "where chaveproposta=@pchaveproposta and status=0 and vencimento > @pdata"
        cmdParcelasSeguro.Parameters.Add("ppropostacancela", OleDbType.Integer)
        cmdParcelasSeguro.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdParcelasSeguro.Parameters.Add("pdata", OleDbType.Date)
        '******************************************************************

        '******************************************************************
        'limpar prejuizos que foram excluidas as coberturas
        Dim cmdLimpaPrejuizos As New OleDbCommand()
        cmdLimpaPrejuizos.Connection = cn
        ' Removes loss records of an item whose coverage key no longer appears among that item's
        ' coverages. It must run after that item's coverages have been rewritten.
        cmdLimpaPrejuizos.CommandText = "delete from sinistro_prejuizo where codramo=@pcodramo and chaveitem=@pchaveitem and chavecobertura not in " & _
                                        "(select chavecobertura from seg_itenscobertura where codramo=@pcodramo and chaveitem=@pchaveitem)"
        cmdLimpaPrejuizos.Parameters.Add("pcodramo", OleDbType.Integer)
        cmdLimpaPrejuizos.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmdLimpaPrejuizos.Parameters("pcodramo").Value = stRamo.codramo


        'cmdBuscaSinistro 
        Dim cmdBuscaSinistro As New OleDbCommand()
        cmdBuscaSinistro.Connection = cn
        ' Finds the claims on an existing item of this proposal so that their history can be
        ' deleted before the claims themselves.
        cmdBuscaSinistro.CommandText = "select chavesinistro from sinistro_processo where chaveproposta=@pchaveproposta and chaveitem=@pchaveitem"
        cmdBuscaSinistro.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdBuscaSinistro.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmdBuscaSinistro.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        'cmdExcluirSinistroItem
        Dim cmdExcluiSinistroItem As New OleDbCommand()
        cmdExcluiSinistroItem.Connection = cn
        ' Deletes the claim rows of one item of this proposal. It runs only after their history
        ' rows are gone.
        cmdExcluiSinistroItem.CommandText = "delete from sinistro_processo where chaveproposta=@pchaveproposta and chaveitem=@pchaveitem"
        cmdExcluiSinistroItem.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmdExcluiSinistroItem.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmdExcluiSinistroItem.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        'cmdExcluirSinistroHistorico
        Dim cmdExcluiSinistroHistorico As New OleDbCommand()
        cmdExcluiSinistroHistorico.Connection = cn
        ' Claim history is deleted one claim key at a time, using the keys returned by
        ' cmdBuscaSinistro.
        cmdExcluiSinistroHistorico.CommandText = "delete from sinistro_historico where chavesinistro=@pchavesinistro"
        cmdExcluiSinistroHistorico.Parameters.Add("pchavesinistro", OleDbType.Integer)

        'cmdExcluiItem
        Dim cmdExcluiSeg_itensre As New OleDbCommand()
        cmdExcluiSeg_itensre.Connection = cn
        ' Deletes the item row itself, the last step after its coverages, clauses, fields, claim
        ' history and claims have been removed.
        cmdExcluiSeg_itensre.CommandText = "delete from seg_itensre where chaveitem=@pchaveitem"
        cmdExcluiSeg_itensre.Parameters.Add("pchaveitem", OleDbType.Integer)


        ' The connection is opened only here, after all commands are prepared, and the transaction
        ' is begun on it at once.
        abrir_cn()
        trans = cn.BeginTransaction
        cmdPasta.Transaction = trans
        cmdBuscaPasta.Transaction = trans
        cmdProposta.Transaction = trans
        cmdBuscaProposta.Transaction = trans
        cmdCampos.Transaction = trans
        cmdDeletaCampos.Transaction = trans
        cmdItensRE.Transaction = trans
        cmdAtualizaItensRE.Transaction = trans
        cmdBuscaItensRE.Transaction = trans
        cmdItensCobertura.Transaction = trans
        cmdItensClausulas.Transaction = trans
        cmdCamposItem.Transaction = trans
        cmdExcluiCoberturas.Transaction = trans
        cmdExcluiLigacao.Transaction = trans
        cmdExcluiCamposItem.Transaction = trans
        cmdAtualizaOrigem.Transaction = trans
        cmdAtualizaStatusPropostaOriginal.Transaction = trans
        cmdAtualizaStatusEndosso.Transaction = trans
        cmdParcelas.Transaction = trans
        cmdParcelasSeguro.Transaction = trans
        cmdPropostaOriginal.Transaction = trans
        cmdLimpaPrejuizos.Transaction = trans
        cmdBuscaSinistro.Transaction = trans
        cmdExcluiSinistroItem.Transaction = trans
        cmdExcluiSinistroHistorico.Transaction = trans
        cmdExcluiSeg_itensre.Transaction = trans

        Try

            ' A new folder is created only in mode 1. Every other mode reuses the folder already
            ' linked to the proposal.
            If wn_auxtipoproposta = 1 Then ' inclusão
                cmdPasta.ExecuteNonQuery()
            End If

            Dim wn_chavepasta As Integer
            If wn_auxtipoproposta = 1 Then 'nova inclusao
                ' ExecuteScalar returns an Object, which is converted implicitly to Integer here.
                wn_chavepasta = cmdBuscaPasta.ExecuteScalar
            Else
                ' wn_auxchavepasta must already hold the existing folder key for every mode other
                ' than 1.
                wn_chavepasta = wn_auxchavepasta 'ja existe a pasta por causa de endossos dentro da proposta
            End If

            ' In mode 2 the update has no pchavepasta parameter, so the folder key is only bound
            ' when inserting.
            If wn_auxtipoproposta <> 2 Then
                cmdProposta.Parameters("pchavepasta").Value = wn_chavepasta
            End If

            cmdProposta.ExecuteNonQuery()
            If wn_auxtipoproposta <> 2 Then
                cmdBuscaProposta.Parameters("pchavepasta").Value = wn_chavepasta
            End If

            Dim Novachaveproposta As Integer

            If wn_auxtipoproposta <> 2 Then
                ' For example, after inserting into folder 12 the lookup returns the largest
                ' chaveproposta in folder 12, which is the row just written.
                Novachaveproposta = cmdBuscaProposta.ExecuteScalar
            Else
                ' An update keeps its key, so all the writes below use wn_auxchaveproposta as the
                ' proposal key.
                Novachaveproposta = wn_auxchaveproposta
            End If

            'proposta origem, passo 7. ajuste endosso de cancelamento alterção
            If wn_auxtipoproposta <> 2 Then 'não é alteração
                cmdAtualizaOrigem.Parameters("pchaveproposta").Value = Novachaveproposta

                ' A new proposal or endorsement (modes 1, 3, 4) points origem at its own new key.
                ' A cancellation (modes 5, 6) copies the origem of the row being saved. For
                ' example, a new endorsement with key 80 gets origem 80, while a cancellation
                ' whose row holds origem 50 gets origem 50.
                Select Case wn_auxtipoproposta
                    Case 1, 3, 4 'endosso
                        cmdAtualizaOrigem.Parameters("porigem").Value = Novachaveproposta
                    Case 5, 6 'cancelamento
                        cmdAtualizaOrigem.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0).Item("origem")
                End Select
                cmdAtualizaOrigem.ExecuteNonQuery()

            End If

            'se é cancelamento , atualizar parcelas restantes para cancelada
            If wn_auxtipoproposta = 6 Then
                ' Mode 6 is the only mode that changes the status of other proposals and cancels
                ' their installments.
                cmdAtualizaStatusPropostaOriginal.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0).Item("origem")
                cmdAtualizaStatusPropostaOriginal.ExecuteNonQuery()

                ' The reader walks every proposal with that origem. Both installment commands are
                ' run once per key returned, with the new proposal key as the cancelling proposal.
                dr = cmdPropostaOriginal.ExecuteReader()
                cmdParcelas.Parameters("ppropostacancela").Value = Novachaveproposta
                cmdParcelasSeguro.Parameters("ppropostacancela").Value = Novachaveproposta
                While dr.Read()
                    cmdParcelas.Parameters("pchaveproposta").Value = dr.GetInt32(0)
                    cmdParcelas.ExecuteNonQuery()
                    cmdParcelasSeguro.Parameters("pchaveproposta").Value = dr.GetInt32(0)
                    ' The cutoff is the start date on the form. Only installments that fall due
                    ' strictly after it are cancelled.
                    cmdParcelasSeguro.Parameters("pdata").Value = dteInicio.DateTime
                    cmdParcelasSeguro.ExecuteNonQuery()
                End While
                dr.Close()
            End If


            Dim i As Integer  'contador

            ' Only modes 4 and 5 update the status of the proposal whose key is
            ' wn_auxchaveproposta.
            Select Case wn_auxtipoproposta
                Case 4, 5 ' atualizar status com base na data final da vigencia, info via banco.
                    cmdAtualizaStatusEndosso.ExecuteNonQuery()
            End Select

            'deletar campos capa se for alteração
            If wn_auxtipoproposta = 2 Then
                ' In mode 2 the old header fields are deleted so that the loop below can insert
                ' the current set without duplicates.
                cmdDeletaCampos.ExecuteNonQuery()
            End If

            ' One insert is made for each row in campos_capa. An empty table leaves the proposal
            ' with no header fields in modes that skip the delete above.
            cmdCampos.Parameters("pcodorigem").Value = Novachaveproposta

            'inserir campos dnovo
            For i = 0 To DsetPropostas.campos_capa.Rows.Count - 1

                With DsetPropostas.campos_capa.Rows(i)
                    cmdCampos.Parameters("pcodcampo").Value = .Item("codcampo")
                    cmdCampos.Parameters("pdescricao").Value = .Item("descricao")
                    cmdCampos.Parameters("pdata").Value = .Item("data")
                    cmdCampos.ExecuteNonQuery()
                End With

            Next

            'excluir itens se for alteração
            If wn_auxtipoproposta = 2 Then
                ' Each item the user removed is deleted together with its children and claims,
                ' leaving no row that points to it.
                For i = 0 To DsetPropostas.itens_excluir.Rows.Count - 1
                    With DsetPropostas.itens_excluir.Rows(i)

                        ' Keys of 100000000 or more mark items that were never saved, so they are
                        ' skipped here because no database row exists for them.
                        If .Item("chaveitem") < 100000000 Then
                            cmdExcluiCoberturas.Parameters("pchaveitem").Value = .Item("chaveitem")
                            cmdExcluiCoberturas.ExecuteNonQuery()

                            cmdExcluiLigacao.Parameters("pchaveitem").Value = .Item("chaveitem")
                            cmdExcluiLigacao.ExecuteNonQuery()

                            cmdExcluiCamposItem.Parameters("pcodorigem").Value = .Item("chaveitem")
                            cmdExcluiCamposItem.ExecuteNonQuery()


                            'buscando sinistros existentes no item em referencia
                            cmdBuscaSinistro.Parameters("pchaveitem").Value = .Item("chaveitem")
                            cmdExcluiSinistroItem.Parameters("pchaveitem").Value = .Item("chaveitem")

                            ' The claim reader is closed before the claim rows are deleted, so the
                            ' deletes do not run while it is still open.
                            dr = cmdBuscaSinistro.ExecuteReader


                            While dr.Read

                                'excluir historico de sinistro
                                cmdExcluiSinistroHistorico.Parameters("pchavesinistro").Value = dr.GetInt32(0)
                                cmdExcluiSinistroHistorico.ExecuteNonQuery()

                            End While

                            ' Once the history of each claim is gone, the claims of the item can
                            ' be deleted, and then the item itself.
                            dr.Close()


                            'excluindo sinistro do item
                            cmdExcluiSinistroItem.ExecuteNonQuery()

                            ' The item row is removed last, after everything that refers to it.
                            cmdExcluiSeg_itensre.Parameters("pchaveitem").Value = .Item("chaveitem")
                            cmdExcluiSeg_itensre.ExecuteNonQuery()

                        End If

                    End With
                Next
            End If

            Dim novachaveitem As Integer

            ' Every item in DsetRE.seg_itensre is written, then its coverages, clauses and fields
            ' are written under novachaveitem, the key it has in the database.
            For i = 0 To DsetRE.seg_itensre.Rows.Count - 1
                With DsetRE.seg_itensre.Rows(i)
                    ' Outside mode 2 every item is inserted. In mode 2 only items with a key of
                    ' 100000000 or more are inserted, and the rest are updated in place.
                    If wn_auxtipoproposta <> 2 Or .Item("chaveitem") >= 100000000 Then

                        cmdItensRE.Parameters("pchaveproposta").Value = Novachaveproposta
                        cmdItensRE.Parameters("pnitem").Value = .Item("nitem")
                        cmdItensRE.Parameters("plogradouro").Value = .Item("logradouro")
                        cmdItensRE.Parameters("pci").Value = .Item("ci")
                        cmdItensRE.Parameters("pobsitem").Value = .Item("obsitem")

                        ' Address fields are stored only when the first ramo row has tiporamoitem
                        ' "L". Otherwise they are saved as empty strings.
                        If DsetCadastro.ramos.Rows(0).Item("tiporamoitem") = "L" Then
                            cmdItensRE.Parameters("pcep").Value = .Item("cep")
                            cmdItensRE.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                            cmdItensRE.Parameters("pnumero").Value = .Item("numero")
                            cmdItensRE.Parameters("pcomplemento").Value = .Item("complemento")
                            cmdItensRE.Parameters("pbairro").Value = .Item("bairro")
                            cmdItensRE.Parameters("pcidade").Value = .Item("cidade")
                            cmdItensRE.Parameters("pestado").Value = .Item("estado")
                        Else
                            cmdItensRE.Parameters("pcep").Value = ""
                            cmdItensRE.Parameters("ptipologradouro").Value = ""
                            cmdItensRE.Parameters("pnumero").Value = ""
                            cmdItensRE.Parameters("pcomplemento").Value = ""
                            cmdItensRE.Parameters("pbairro").Value = ""
                            cmdItensRE.Parameters("pcidade").Value = ""
                            cmdItensRE.Parameters("pestado").Value = ""
                        End If

                        cmdItensRE.ExecuteNonQuery()

                        cmdBuscaItensRE.Parameters("pchaveproposta").Value = Novachaveproposta
                        ' For example, a new item held in the grid as 100000003 may be stored as
                        ' chaveitem 512. Its child rows still carry 100000003 and are matched on
                        ' that key below.
                        novachaveitem = cmdBuscaItensRE.ExecuteScalar
                    Else
                        cmdAtualizaItensRE.Parameters("pnitem").Value = .Item("nitem")
                        cmdAtualizaItensRE.Parameters("plogradouro").Value = .Item("logradouro")
                        cmdAtualizaItensRE.Parameters("pci").Value = .Item("ci")
                        cmdAtualizaItensRE.Parameters("pobsitem").Value = .Item("obsitem")

                        If DsetCadastro.ramos.Rows(0).Item("tiporamoitem") = "L" Then
                            cmdAtualizaItensRE.Parameters("pcep").Value = .Item("cep")
                            cmdAtualizaItensRE.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                            cmdAtualizaItensRE.Parameters("pnumero").Value = .Item("numero")
                            cmdAtualizaItensRE.Parameters("pcomplemento").Value = .Item("complemento")
                            cmdAtualizaItensRE.Parameters("pbairro").Value = .Item("bairro")
                            cmdAtualizaItensRE.Parameters("pcidade").Value = .Item("cidade")
                            cmdAtualizaItensRE.Parameters("pestado").Value = .Item("estado")
                        Else
                            cmdAtualizaItensRE.Parameters("pcep").Value = ""
                            cmdAtualizaItensRE.Parameters("ptipologradouro").Value = ""
                            cmdAtualizaItensRE.Parameters("pnumero").Value = ""
                            cmdAtualizaItensRE.Parameters("pcomplemento").Value = ""
                            cmdAtualizaItensRE.Parameters("pbairro").Value = ""
                            cmdAtualizaItensRE.Parameters("pcidade").Value = ""
                            cmdAtualizaItensRE.Parameters("pestado").Value = ""
                        End If

                        ' For an existing item the key in the grid is already the database key, so
                        ' novachaveitem is that same value.
                        cmdAtualizaItensRE.Parameters("pchaveitem").Value = .Item("chaveitem")
                        cmdAtualizaItensRE.ExecuteNonQuery()
                        novachaveitem = .Item("chaveitem")

                    End If
                End With

                ' In mode 2 an item's old coverages are cleared before the current set is
                ' inserted, so the result matches the grid.
                If wn_auxtipoproposta = 2 Then
                    cmdExcluiCoberturas.Parameters("pchaveitem").Value = novachaveitem
                    cmdExcluiCoberturas.ExecuteNonQuery()
                End If

                Dim j As Integer

                For j = 0 To DsetRE.seg_itenscobertura.Rows.Count - 1
                    With DsetRE.seg_itenscobertura.Rows(j)
                        ' Child rows are matched on the item's key in the grid, not on
                        ' novachaveitem, so items that were never saved still find their own
                        ' coverages.
                        If .Item("chaveitem") = DsetRE.seg_itensre.Rows(i).Item("chaveitem") Then
                            cmdItensCobertura.Parameters("pchaveitem").Value = novachaveitem
                            cmdItensCobertura.Parameters("pchavecobertura").Value = .Item("chavecobertura")
                            cmdItensCobertura.Parameters("pvalorsegurado").Value = .Item("valorsegurado")
                            cmdItensCobertura.Parameters("pfranquiapadrao").Value = .Item("franquiapadrao")
                            cmdItensCobertura.ExecuteNonQuery()
                        End If
                    End With
                Next

                'limpar os prejuizos de itens que tiveram coberturas excluidos 
                If wn_auxtipoproposta = 2 Then
                    ' Runs after the coverages have been reinserted, so only loss records whose
                    ' coverage has really gone are deleted.
                    cmdLimpaPrejuizos.Parameters("pchaveitem").Value = novachaveitem
                    cmdLimpaPrejuizos.ExecuteNonQuery()
                End If



                'excluir clausulas do item para incluir as novas

                If wn_auxtipoproposta = 2 Then
                    ' Old clauses for the item are cleared in mode 2 so that the insert loop below
                    ' writes the current set only.
                    cmdExcluiLigacao.Parameters("pchaveitem").Value = novachaveitem
                    cmdExcluiLigacao.ExecuteNonQuery()
                End If


                'laço inserindo clausulas do item.

                Dim k As Integer

                ' Every clause row whose chaveitem matches this item's key in the grid is inserted
                ' under the saved item key.
                For k = 0 To DsetRE.seg_itensclausula.Rows.Count - 1
                    With DsetRE.seg_itensclausula.Rows(k)
                        If .Item("chaveitem") = DsetRE.seg_itensre.Rows(i).Item("chaveitem") Then
                            cmdItensClausulas.Parameters("pchaveitem").Value = novachaveitem
                            cmdItensClausulas.Parameters("pchaveclausula").Value = .Item("chaveclausula")
                            cmdItensClausulas.ExecuteNonQuery()
                        End If
                    End With
                Next

                'codorigem na tabela camposseguroitem tem que ser igual à chave do item da proposta ou da tabela seg itens.
                If wn_auxtipoproposta = 2 Then
                    ' In mode 2 the item's old fields are deleted by item key before the current
                    ' ones are inserted.
                    cmdExcluiCamposItem.Parameters("pcodorigem").Value = novachaveitem
                    cmdExcluiCamposItem.ExecuteNonQuery()
                End If

                'campos item da proposta
                Dim p As Integer

                For p = 0 To DsetPropostas.camposseguroitemRE.Rows.Count - 1
                    With DsetPropostas.camposseguroitemRE.Rows(p)
                        ' Field rows link to their item through codorigem, compared with the
                        ' item's key in the grid and then rewritten as novachaveitem.
                        If .Item("codorigem") = DsetRE.seg_itensre.Rows(i).Item("chaveitem") Then
                            cmdCamposItem.Parameters("pcodorigem").Value = novachaveitem
                            cmdCamposItem.Parameters("pcodramo").Value = .Item("codramo")
                            cmdCamposItem.Parameters("pcodcampo").Value = .Item("codcampo")
                            cmdCamposItem.Parameters("pdescricao").Value = .Item("descricao")
                            cmdCamposItem.Parameters("pdata").Value = .Item("data")
                            cmdCamposItem.ExecuteNonQuery()
                        End If
                    End With
                Next

            Next

            ' The commit makes every folder, proposal, installment, item and child write visible
            ' together, and only then is the connection closed.
            trans.Commit()
            cn.Close()
            wl_confirma = True
            ' The form is disposed only after a successful commit, and wl_confirma is set to True
            ' just before.
            Me.Dispose()

        Catch erro As Exception
            ' Any failure inside the block rolls back every write made so far, which leaves the
            ' database as it was before the click.
            trans.Rollback()
            erro_comum()
            ' Failure is reported through VariaveisPublicas.wl_confirma, and the form stays open
            ' so the user can fix the data and save again.
            VariaveisPublicas.wl_confirma = False

        End Try

    End Sub


End Class
