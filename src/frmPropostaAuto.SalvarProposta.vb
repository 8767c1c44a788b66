' Saves a vehicle insurance proposal from the form's datasets into the database as one OleDb
' transaction, after field checks and a Yes/No confirmation. One click handler first builds every
' insert, update, delete and select command on the shared connection cn, then opens it, starts a
' transaction and attaches that transaction to each command. Inside the transaction it writes the
' folder and proposal header, adjusts related proposals and instalments for some modes, and
' rewrites the proposal's cover fields. It then removes, inserts or updates each vehicle item
' together with its coverages, clauses, drivers, accessories, profile answers and item fields. The
' mode held in wn_auxtipoproposta picks the insert or update path at each step; a commit closes
' the connection and disposes the form, while any exception rolls all of it back.
Imports DevExpress.XtraPrinting
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Partial Public Class frmPropostaAuto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save. It returns early, with nothing written, when either validation fails or
    ''' the user answers No. On success it sets wl_confirma to True and disposes the form. On any
    ''' exception inside the transaction it rolls back, calls erro_comum and sets wl_confirma to
    ''' False. Mode 2 updates the proposal held in wn_auxchaveproposta in place. Every other mode
    ''' inserts a new proposal row. Mode 1 also inserts a new folder first, while the other modes
    ''' reuse wn_auxchavepasta.
    ''' </summary>
    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvar.Click
        ' With Dim a, b As New, each name listed gets its own separate OleDbCommand instance, so
        ' no two command variables share parameters or text.
        Dim IncluirPastaCmd, VerificarPropostaCmd, IncluirPropostaCmd As New OleDbCommand
        Dim VerificarPastaCmd, ExcluirCapaCmd, IncluirCapaCmd As New OleDbCommand
        Dim VerificarAutoCmd, IncluirAutoCmd, AlterarAutoCmd, ExcluirCoberturasCmd As New OleDbCommand
        Dim IncluirCoberturasCmd, ExcluirClausulasCmd, IncluirClausulasCmd, ExcluirCondutoresCmd As New OleDbCommand
        Dim IncluirCondutoresCmd, ExcluirAcessoriosCmd, IncluirAcessoriosCmd, ExcluirPerfilCmd, IncluirPerfilCmd As New OleDbCommand
        Dim AlterarOrigemCmd, ExcluirItemCapaCmd, IncluiritemCapaCmd, RenovadaCmd As New OleDbCommand
        Dim CorrespondentesCmd, CancelarParcelasCmd, CancelarSeguroCmd As New OleDbCommand
        ' SelectPropostaCmd is created further down, just before its parameter is filled from the
        ' dataset's origem value.
        Dim SelectPropostaCmd As OleDbCommand

        ' The field checks run before the confirmation prompt, so the user is only asked to
        ' confirm data that has already passed validation.
        If consiste_campos_proposta() = False Then
            Return
        End If

        Dim resposta As MsgBoxResult
        resposta = MsgBox("Pode salvar proposta ?", MsgBoxStyle.YesNo, "Salvar")
        If resposta = MsgBoxResult.No Then
            Return
        End If
        ' EndEdit pushes any pending control edits into the underlying rows. It must come before
        ' consiste_novas_inclusoes and before the proposal and item rows are read below; otherwise
        ' the last edited field could be missing from the saved values.
        PropostasBindingSource.EndEdit()
        SegitensautoBindingSource.EndEdit()
        If consiste_novas_inclusoes() = False Then
            Return
        End If

        ' Here the commands only receive the connection. The connection is opened and the
        ' transaction is attached later, so nothing can run yet.
        VerificarPropostaCmd.Connection = cn
        ExcluirCapaCmd.Connection = cn
        IncluirCapaCmd.Connection = cn
        IncluirAutoCmd.Connection = cn
        AlterarAutoCmd.Connection = cn
        VerificarAutoCmd.Connection = cn
        IncluirCoberturasCmd.Connection = cn
        IncluirClausulasCmd.Connection = cn
        IncluirCondutoresCmd.Connection = cn
        IncluirAcessoriosCmd.Connection = cn
        IncluirPerfilCmd.Connection = cn
        IncluirItemCapaCmd.Connection = cn
        ExcluirCoberturasCmd.Connection = cn
        ExcluirClausulasCmd.Connection = cn
        ExcluirCondutoresCmd.Connection = cn
        ExcluirAcessoriosCmd.Connection = cn
        ExcluirPerfilCmd.Connection = cn
        ExcluirItemCapaCmd.Connection = cn
        AlterarOrigemCmd.Connection = cn
        RenovadaCmd.Connection = cn
        CancelarSeguroCmd.Connection = cn
        CancelarParcelasCmd.Connection = cn
        CorrespondentesCmd.Connection = cn

        'Incluir Pasta CMD
        IncluirPastaCmd.Connection = cn
        ' This insert only runs in mode 1. Its key is then read back by VerificarPastaCmd.
        IncluirPastaCmd.CommandText = "insert into seg_pasta (codramo,codcli) values (@pcodramo,@pcodcli)"
        ' OleDbCommand binds parameters by their position, not by their names. For this reason the
        ' order of Parameters.Add must follow the order of the placeholders in CommandText, here
        ' codramo and then codcli.
        IncluirPastaCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        IncluirPastaCmd.Parameters.Add("pcodcli", OleDbType.Integer)
        IncluirPastaCmd.Parameters("pcodramo").Value = stRamo.codramo
        IncluirPastaCmd.Parameters("pcodcli").Value = wn_codcli

        VerificarPastaCmd.Connection = cn
        ' After the folder insert, the highest chavepasta for the current ramo is taken as the key
        ' of the folder just created.
        VerificarPastaCmd.CommandText = "select top 1 chavepasta from seg_pasta where codramo=@pcodramo order by chavepasta desc"
        VerificarPastaCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        VerificarPastaCmd.Parameters("pcodramo").Value = stRamo.codramo

        'Incluir Proposta CMD
        IncluirPropostaCmd.Connection = cn
        ' Mode 2 gets an UPDATE keyed by chaveproposta; all other modes get an INSERT. pchavepasta
        ' is added first only for the INSERT, because chavepasta is the first column there. In the
        ' UPDATE, pchaveproposta is added after all the shared parameters so that it lines up with
        ' the WHERE clause at the end.
        If wn_auxtipoproposta <> 2 Then
            IncluirPropostaCmd.CommandText = "insert into seg_proposta (chavepasta,codseg,codprod,tipoproposta,tipoendosso,cmpendosso,dtemissao,dtiniciovig,dtfinalvig,nproposta,napolice,nendosso,emitido,frota,obs,tipomovimento,numeropasta,codigogrupo,datacadastroproposta,status) values (@pchavepasta,@pcodseg,@pcodprod,@ptipoproposta,@ptipoendosso,@pcmpendosso,@pdtemissao,@pdtiniciovig,@pdtfinalvig,@pnproposta,@pnapolice,@pnendosso,@pemitido,@pfrota,@pobs,@ptipomovimento,@pnumeropasta,@pcodigogrupo,@pdatacadastroproposta,@pstatus)"
            IncluirPropostaCmd.Parameters.Add("pchavepasta", OleDbType.Integer)
        Else
            Dim aux As String = "update seg_proposta set "
            aux = aux & "codseg=@pcodseg,codprod=@pcodprod,tipoproposta=@ptipoproposta,tipoendosso=@ptipoendosso,cmpendosso=@pcmpendosso,"
            aux = aux & "dtemissao=@pdtemissao,dtiniciovig=@pdtiniciovig,dtfinalvig=@pdtfinalvig,nproposta=@pnproposta,"
            aux = aux & "napolice=@pnapolice,nendosso=@pnendosso,emitido=@pemitido,frota=@pfrota,obs=@pobs,"
            aux = aux & "tipomovimento=@ptipomovimento,numeropasta=@pnumeropasta,codigogrupo=@pcodigogrupo,datacadastroproposta=@pdatacadastroproposta,status=@pstatus"
            aux = aux & " where chaveproposta=@pchaveproposta"
            IncluirPropostaCmd.CommandText = aux
        End If
        ' These nineteen parameters appear in the same order in the INSERT column list and the
        ' UPDATE SET list, so one Add sequence serves both statements under positional binding.
        IncluirPropostaCmd.Parameters.Add("pcodseg", OleDbType.Integer)
        IncluirPropostaCmd.Parameters.Add("pcodprod", OleDbType.Integer)
        IncluirPropostaCmd.Parameters.Add("ptipoproposta", OleDbType.Integer)
        IncluirPropostaCmd.Parameters.Add("ptipoendosso", OleDbType.Integer)
        IncluirPropostaCmd.Parameters.Add("pcmpendosso", OleDbType.VarChar)
        IncluirPropostaCmd.Parameters.Add("pdtemissao", OleDbType.Date)
        IncluirPropostaCmd.Parameters.Add("pdtiniciovig", OleDbType.Date)
        IncluirPropostaCmd.Parameters.Add("pdtfinalvig", OleDbType.Date)
        IncluirPropostaCmd.Parameters.Add("pnproposta", OleDbType.VarChar)
        IncluirPropostaCmd.Parameters.Add("pnapolice", OleDbType.VarChar)
        IncluirPropostaCmd.Parameters.Add("pnendosso", OleDbType.VarChar)
        IncluirPropostaCmd.Parameters.Add("pemitido", OleDbType.Integer)
        IncluirPropostaCmd.Parameters.Add("pfrota", OleDbType.VarChar)
        IncluirPropostaCmd.Parameters.Add("pobs", OleDbType.VarChar)
        IncluirPropostaCmd.Parameters.Add("ptipomovimento", OleDbType.Integer)
        IncluirPropostaCmd.Parameters.Add("pnumeropasta", OleDbType.VarChar)
        IncluirPropostaCmd.Parameters.Add("pcodigogrupo", OleDbType.Integer)
        IncluirPropostaCmd.Parameters.Add("pdatacadastroproposta", OleDbType.Date)
        IncluirPropostaCmd.Parameters.Add("pstatus", OleDbType.Integer)
        If wn_auxtipoproposta = 2 Then
            IncluirPropostaCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
            IncluirPropostaCmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta
        End If




        'coloca valores nos parametros
        With DsetPropostas.proposta.Rows(0)
            IncluirPropostaCmd.Parameters("pcodseg").Value = .Item("codseg")
            IncluirPropostaCmd.Parameters("pcodprod").Value = .Item("codprod")
            IncluirPropostaCmd.Parameters("ptipoproposta").Value = .Item("tipoproposta")
            ' Only tipoproposta 3 and 4 carry the endorsement type and cmpendosso from the row.
            ' Any other value stores 0 and an empty string. For example, a row with tipoproposta 1
            ' and tipoendosso 7 is saved with tipoendosso 0.
            Select Case .Item("tipoproposta")
                Case 3 'ENDOSSO.CORREÇÃO
                    IncluirPropostaCmd.Parameters("ptipoendosso").Value = .Item("tipoendosso")
                    IncluirPropostaCmd.Parameters("pcmpendosso").Value = .Item("cmpendosso")
                Case 4 'endosso
                    IncluirPropostaCmd.Parameters("ptipoendosso").Value = .Item("tipoendosso")
                    IncluirPropostaCmd.Parameters("pcmpendosso").Value = .Item("cmpendosso")
                Case Else
                    IncluirPropostaCmd.Parameters("ptipoendosso").Value = 0
                    IncluirPropostaCmd.Parameters("pcmpendosso").Value = ""
            End Select
            IncluirPropostaCmd.Parameters("pdtemissao").Value = .Item("dtemissao")
            IncluirPropostaCmd.Parameters("pdtiniciovig").Value = .Item("dtiniciovig")
            IncluirPropostaCmd.Parameters("pdtfinalvig").Value = .Item("dtfinalvig")
            IncluirPropostaCmd.Parameters("pnproposta").Value = .Item("nproposta")
            IncluirPropostaCmd.Parameters("pnapolice").Value = .Item("napolice")
            IncluirPropostaCmd.Parameters("pnendosso").Value = .Item("nendosso")
            ' The emitido column takes the checkbox state as 1 or 0, not a Boolean.
            If chkEmitido.Checked Then
                IncluirPropostaCmd.Parameters("pemitido").Value = 1
            Else
                IncluirPropostaCmd.Parameters("pemitido").Value = 0
            End If

            ' frota is stored as "N" when the individual option is checked. Every other option
            ' state stores "S".
            If optIndividual.Checked = True Then
                IncluirPropostaCmd.Parameters("pfrota").Value = "N"
            Else
                IncluirPropostaCmd.Parameters("pfrota").Value = "S"
            End If

            IncluirPropostaCmd.Parameters("pobs").Value = .Item("obs")
            ' New proposals are always saved with tipomovimento 4. An in-place edit (mode 2)
            ' writes back the value already present in the dataset row.
            If wn_auxtipoproposta <> 2 Then
                IncluirPropostaCmd.Parameters("ptipomovimento").Value = 4
            Else
                IncluirPropostaCmd.Parameters("ptipomovimento").Value = .Item("tipomovimento")
            End If
            IncluirPropostaCmd.Parameters("pnumeropasta").Value = .Item("numeropasta")
            IncluirPropostaCmd.Parameters("pcodigogrupo").Value = .Item("codigogrupo")
            IncluirPropostaCmd.Parameters("pdatacadastroproposta").Value = .Item("datacadastroproposta")
            ' The status comes from wn_statusproposta, not from the dataset row.
            IncluirPropostaCmd.Parameters("pstatus").Value = wn_statusproposta

        End With

        'AlterarOrigemCmd
        AlterarOrigemCmd.CommandText = "update seg_proposta set origem=@porigem where chaveproposta=@pchaveproposta"
        ' The parameter values are filled inside the transaction, once codproposta is known and
        ' the mode has chosen which origem applies.
        AlterarOrigemCmd.Parameters.Add("porigem", OleDbType.Integer)
        AlterarOrigemCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)

        'RenovadaCmd
        RenovadaCmd.CommandText = "update seg_proposta set status=3 where origem=@porigem"
        ' This marks every proposal sharing the given origem with status 3. In mode 6 that
        ' includes the proposal just saved.
        RenovadaCmd.Parameters.Add("porigem", OleDbType.Integer)

        'CancelarSeguroCmd
        CancelarSeguroCmd.CommandText = "update seg_proposta set status=2 where chaveproposta=@pchaveproposta and status<>3"
        ' This sets status 2 on the proposal in wn_auxchaveproposta, but leaves it alone if it
        ' already has status 3, so a proposal marked by RenovadaCmd keeps that status.
        CancelarSeguroCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
        CancelarSeguroCmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        'VerificarPropostaCmd
        VerificarPropostaCmd.CommandText = "select top 1 chaveproposta from seg_proposta where chavepasta=@pchavepasta order by chaveproposta desc"
        ' The highest chaveproposta within the folder is taken as the key of the proposal just
        ' inserted.
        VerificarPropostaCmd.Parameters.Add("pchavepasta", OleDbType.Integer)

        'ExcluirCapaCmd
        ExcluirCapaCmd.CommandText = "delete from campossegurocapa where codorigem=@pcodorigem"
        ' This is executed only in mode 2, where codproposta equals wn_auxchaveproposta. Deleting
        ' the stored cover fields and then re-inserting the dataset's rows replaces them as a
        ' whole.
        ExcluirCapaCmd.Parameters.Add("pcodorigem", OleDbType.Integer)
        ExcluirCapaCmd.Parameters("pcodorigem").Value = wn_auxchaveproposta

        'IncluirCapaCmd
        IncluirCapaCmd.CommandText = "insert into campossegurocapa (codorigem,codcampo,descricao,data) values (@pcodorigem,@pcodcampo,@pdescricao,@pdata)"
        ' codorigem is set once to codproposta before the insert loop; the other three values
        ' change per row.
        IncluirCapaCmd.Parameters.Add("pcodorigem", OleDbType.Integer)
        IncluirCapaCmd.Parameters.Add("pcodcampo", OleDbType.Integer)
        IncluirCapaCmd.Parameters.Add("pdescricao", OleDbType.VarChar)
        IncluirCapaCmd.Parameters.Add("pdata", OleDbType.Date)

        '-------------------------------------------------------------------------------------------------------------
        'ITENS
        '-------------------------------------------------------------------------------------------------------------
        'IncluirAutoCmd
        IncluirAutoCmd.CommandText = "insert into seg_itensauto (chaveproposta,nitem,descr,anofab,anomod,zerovf,portas,placa,chassi,renavam,ci,combustivel,cor,uso,passageiros,bonus,tipofranquia,vlfranquia,kitgas,rastreador,blindadovf,chavequest,obsitem,licenciamento,finalplaca,codigofipe,valorfipe) values (@pchaveproposta,@pnitem,@pdescr,@panofab,@panomod,@pzerovf,@pportas,@pplaca,@pchassi,@prenavam,@pci,@pcombustivel,@pcor,@puso,@ppassageiros,@pbonus,@ptipofranquia,@pvlfranquia,@pkitgas,@prastreador,@pblindadovf,@pchavequest,@pobsitem,@plicenciamento,@pfinalplaca,@pcodigofipe,@pvalorfipe)"
        ' The Add order follows the column list of the INSERT exactly, from chaveproposta to
        ' valorfipe; reordering any line would shift values into the wrong columns.
        IncluirAutoCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pnitem", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pdescr", OleDbType.VarChar)
        IncluirAutoCmd.Parameters.Add("panofab", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("panomod", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pzerovf", OleDbType.Boolean)
        IncluirAutoCmd.Parameters.Add("pportas", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pplaca", OleDbType.VarChar)
        IncluirAutoCmd.Parameters.Add("pchassi", OleDbType.VarChar)
        IncluirAutoCmd.Parameters.Add("prenavam", OleDbType.VarChar)
        IncluirAutoCmd.Parameters.Add("pci", OleDbType.VarChar)
        IncluirAutoCmd.Parameters.Add("pcombustivel", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pcor", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("puso", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("ppassageiros", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pbonus", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("ptipofranquia", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pvlfranquia", OleDbType.Single)
        IncluirAutoCmd.Parameters.Add("pkitgas", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("prastreador", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pblindadovf", OleDbType.Boolean)
        IncluirAutoCmd.Parameters.Add("pchavequest", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pobsitem", OleDbType.VarChar)
        IncluirAutoCmd.Parameters.Add("plicenciamento", OleDbType.Integer)
        IncluirAutoCmd.Parameters.Add("pfinalplaca", OleDbType.VarChar)
        IncluirAutoCmd.Parameters.Add("pcodigofipe", OleDbType.Double)
        IncluirAutoCmd.Parameters.Add("pvalorfipe", OleDbType.Double)

        'alterarautocmd
        Dim aux2 As String = "update seg_itensauto set "
        ' The UPDATE sets the same item columns as IncluirAutoCmd except chaveproposta, which is
        ' never changed for an existing item.
        aux2 = aux2 & "nitem=@pnitem,descr=@pdescr,anofab=@panofab,anomod=@panomod,zerovf=@pzerovf,portas=@pportas,"
        aux2 = aux2 & "placa=@pplaca,chassi=@pchassi,renavam=@prenavam,ci=@pci,combustivel=@pcombustivel,cor=@pcor,uso=@puso,passageiros=@ppassageiros,"
        aux2 = aux2 & "bonus=@pbonus,tipofranquia=@ptipofranquia,vlfranquia=@pvlfranquia,kitgas=@pkitgas,rastreador=@prastreador,"
        aux2 = aux2 & "blindadovf=@pblindadovf,chavequest=@pchavequest,obsitem=@pobsitem,licenciamento=@plicenciamento,finalplaca=@pfinalplaca,codigofipe=@pcodigofipe,valorfipe=@pvalorfipe"
        aux2 = aux2 & " where chaveitem=@pchaveitem"
        AlterarAutoCmd.CommandText = aux2

        ' Parameters follow the SET list order, with pchaveitem added last to match the WHERE
        ' clause.
        AlterarAutoCmd.Parameters.Add("pnitem", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pdescr", OleDbType.VarChar)
        AlterarAutoCmd.Parameters.Add("panofab", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("panomod", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pzerovf", OleDbType.Boolean)
        AlterarAutoCmd.Parameters.Add("pportas", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pplaca", OleDbType.VarChar)
        AlterarAutoCmd.Parameters.Add("pchassi", OleDbType.VarChar)
        AlterarAutoCmd.Parameters.Add("prenavam", OleDbType.VarChar)
        AlterarAutoCmd.Parameters.Add("pci", OleDbType.VarChar)
        AlterarAutoCmd.Parameters.Add("pcombustivel", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pcor", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("puso", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("ppassageiros", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pbonus", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("ptipofranquia", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pvlfranquia", OleDbType.Single)
        AlterarAutoCmd.Parameters.Add("pkitgas", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("prastreador", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pblindadovf", OleDbType.Boolean)
        AlterarAutoCmd.Parameters.Add("pchavequest", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pobsitem", OleDbType.VarChar)
        AlterarAutoCmd.Parameters.Add("plicenciamento", OleDbType.Integer)
        AlterarAutoCmd.Parameters.Add("pfinalplaca", OleDbType.VarChar)
        AlterarAutoCmd.Parameters.Add("pcodigofipe", OleDbType.Double)
        AlterarAutoCmd.Parameters.Add("pvalorfipe", OleDbType.Double)
        AlterarAutoCmd.Parameters.Add("pchaveitem", OleDbType.Double)

        'VerificarAutoCmd.
        VerificarAutoCmd.CommandText = "select top 1 chaveitem from seg_itensauto where chaveproposta=@pchaveproposta order by chaveitem desc"
        ' The highest chaveitem for the proposal is read back as the key of the item just
        ' inserted. The child rows below are written with that key.
        VerificarAutoCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)

        'ExcluirCoberturasCmd
        ExcluirCoberturasCmd.CommandText = "delete from seg_itenscobertura where codramo=@pcodramo and chaveitem=@pchaveitem"
        ' Coverage deletion is limited to the current ramo and one item. The ramo value is fixed
        ' here, and only the item key changes per call.
        ExcluirCoberturasCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        ExcluirCoberturasCmd.Parameters("pcodramo").Value = stRamo.codramo
        ExcluirCoberturasCmd.Parameters.Add("pchaveitem", OleDbType.Integer)

        'IncluirCoberturasCmd()
        IncluirCoberturasCmd.CommandText = "insert into seg_itenscobertura (codramo,chaveitem,chavecobertura,valorsegurado) values (@pcodramo,@pchaveitem,@pchavecobertura,@pvalorsegurado)"
        ' codramo is fixed from stRamo. The item key, coverage key and insured value are set for
        ' each coverage row.
        IncluirCoberturasCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        IncluirCoberturasCmd.Parameters("pcodramo").Value = stRamo.codramo
        IncluirCoberturasCmd.Parameters.Add("pchaveitem", OleDbType.Integer)
        IncluirCoberturasCmd.Parameters.Add("pchavecobertura", OleDbType.Integer)
        IncluirCoberturasCmd.Parameters.Add("pvalorsegurado", OleDbType.Double)

        'ExcluirClausulasCmd
        ExcluirClausulasCmd.CommandText = "delete from seg_itensclausula where codramo=@pcodramo and chaveitem=@pchaveitem"
        ExcluirClausulasCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        ExcluirClausulasCmd.Parameters("pcodramo").Value = stRamo.codramo
        ExcluirClausulasCmd.Parameters.Add("pchaveitem", OleDbType.Integer)

        'IncluirClausulasCmd
        IncluirClausulasCmd.CommandText = "insert into seg_itensclausula (codramo,chaveitem,chaveclausula) values (@pcodramo,@pchaveitem,@pchaveclausula)"
        IncluirClausulasCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        IncluirClausulasCmd.Parameters("pcodramo").Value = stRamo.codramo
        IncluirClausulasCmd.Parameters.Add("pchaveitem", OleDbType.Integer)
        IncluirClausulasCmd.Parameters.Add("pchaveclausula", OleDbType.Integer)

        'ExcluirCondutoresCmd
        ExcluirCondutoresCmd.CommandText = "delete from seg_itenscondutor where chaveitem=@pchaveitem"
        ' Drivers are deleted by item key only, with no ramo filter, unlike coverages and clauses.
        ExcluirCondutoresCmd.Parameters.Add("pchaveitem", OleDbType.Integer)

        'IncluirCondutoresCmd
        IncluirCondutoresCmd.CommandText = "insert into seg_itenscondutor (chaveitem,nome,nascimento,cpf,rg,sexo,ecivil,relacao,numerocnh,validadecnh,categoriacnh,primeiracnh,avisoaniv,avisocnh,email) values (@pchaveitem,@pnome,@pnascimento,@pcpf,@prg,@psexo,@pecivil,@prelacao,@pnumerocnh,@pvalidadecnh,@pcategoriacnh,@pprimeiracnh,@pavisoaniv,@pavisocnh,@pemail)"
        IncluirCondutoresCmd.Parameters.Add("pchaveitem", OleDbType.Integer)
        IncluirCondutoresCmd.Parameters.Add("pnome", OleDbType.VarChar)
        IncluirCondutoresCmd.Parameters.Add("pnascimento", OleDbType.Date)
        IncluirCondutoresCmd.Parameters.Add("pcpf", OleDbType.VarChar)
        IncluirCondutoresCmd.Parameters.Add("prg", OleDbType.VarChar)
        IncluirCondutoresCmd.Parameters.Add("psexo", OleDbType.VarChar)
        IncluirCondutoresCmd.Parameters.Add("pecivil", OleDbType.Integer)
        IncluirCondutoresCmd.Parameters.Add("prelacao", OleDbType.Integer)
        IncluirCondutoresCmd.Parameters.Add("pnumerocnh", OleDbType.VarChar)
        IncluirCondutoresCmd.Parameters.Add("pvalidadecnh", OleDbType.Date)
        IncluirCondutoresCmd.Parameters.Add("pcategoriacnh", OleDbType.VarChar)
        IncluirCondutoresCmd.Parameters.Add("pprimeiracnh", OleDbType.Date)
        IncluirCondutoresCmd.Parameters.Add("pavisoaniv", OleDbType.Integer)
        IncluirCondutoresCmd.Parameters.Add("pavisocnh", OleDbType.Integer)
        IncluirCondutoresCmd.Parameters.Add("pemail", OleDbType.VarChar)

        'ExcluirAcessoriosCmd
        ExcluirAcessoriosCmd.CommandText = "delete from seg_itensacessorio where chaveitem=@pchaveitem"
        ExcluirAcessoriosCmd.Parameters.Add("pchaveitem", OleDbType.Integer)

        'IncluirAcessoriosCmd
        IncluirAcessoriosCmd.CommandText = "insert into seg_itensacessorio (chaveitem,chaveacessorio,valorsegurado) values (@pchaveitem,@pchaveacessorio,@pvalorsegurado)"
        IncluirAcessoriosCmd.Parameters.Add("pchaveitem", OleDbType.Integer)
        IncluirAcessoriosCmd.Parameters.Add("pchaveacessorio", OleDbType.Integer)
        IncluirAcessoriosCmd.Parameters.Add("pvalorsegurado", OleDbType.Single)

        'ExcluirPerfilCmd
        ExcluirPerfilCmd.CommandText = "delete from seg_itensperfil where chaveitem=@pchaveitem"
        ExcluirPerfilCmd.Parameters.Add("pchaveitem", OleDbType.Integer)

        'IncluirPerfilCmd
        IncluirPerfilCmd.CommandText = "insert into seg_itensperfil (chaveitem,chavepergunta,chaveresposta,respostatexto) values(@pchaveitem,@pchavepergunta,@pchaveresposta,@prespostatexto)"
        IncluirPerfilCmd.Parameters.Add("pchaveitem", OleDbType.Integer)
        IncluirPerfilCmd.Parameters.Add("pchavepergunta", OleDbType.Integer)
        IncluirPerfilCmd.Parameters.Add("pchaveresposta", OleDbType.Integer)
        IncluirPerfilCmd.Parameters.Add("prespostatexto", OleDbType.VarChar)


        'ExcluirItemCapaCmd
        ExcluirItemCapaCmd.CommandText = "delete from camposseguroitem where codorigem=@pcodorigem and codramo=@pcodramo"
        ' In this table codorigem holds an item key, while in campossegurocapa it holds a proposal
        ' key. The deletion is also limited to the current ramo.
        ExcluirItemCapaCmd.Parameters.Add("pcodorigem", OleDbType.Integer)
        ExcluirItemCapaCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        ExcluirItemCapaCmd.Parameters("pcodramo").Value = stRamo.codramo

        'IncluirItemCapaCmd
        IncluirItemCapaCmd.CommandText = "insert into camposseguroitem (codorigem,codramo,codcampo,descricao,data) values (@pcodorigem,@pcodramo,@pcodcampo,@pdescricao,@pdata)"
        ' Unlike the delete above, codramo is not fixed here. It is taken from each dataset row
        ' when the row is inserted.
        IncluirItemCapaCmd.Parameters.Add("pcodorigem", OleDbType.Integer)
        IncluirItemCapaCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        IncluirItemCapaCmd.Parameters.Add("pcodcampo", OleDbType.Integer)
        IncluirItemCapaCmd.Parameters.Add("pdescricao", OleDbType.VarChar)
        IncluirItemCapaCmd.Parameters.Add("pdata", OleDbType.Date)


        'SelectPropostaCmd

        SelectPropostaCmd = New OleDbCommand
        SelectPropostaCmd.Connection = cn
        SelectPropostaCmd.CommandText = "select chaveproposta from seg_proposta where origem=@porigem"
        SelectPropostaCmd.Parameters.Add("porigem", OleDbType.Integer)
        SelectPropostaCmd.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0).Item("origem")


        'CancelarParcelasCmd
        CancelarParcelasCmd.CommandText = "update com_parcelas set status=2,propostacancela=@ppropostacancela where chaveproposta=@pchaveproposta and status=0"
        ' Only open instalments (status 0) are changed. They get status 2, and the new proposal's
        ' key is recorded in propostacancela.
        CancelarParcelasCmd.Parameters.Add("ppropostacancela", OleDbType.Integer)
        CancelarParcelasCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)

        ' This covers the same change for seg_parcelas, but only for instalments due strictly
        ' after the start date entered on the form. An instalment due on the start date itself
        ' stays open, while one due the next day is cancelled.
        CorrespondentesCmd.CommandText = "update seg_parcelas set status=2,propostacancela=@ppropostacancela where chaveproposta=@pchaveproposta and status=0 and vencimento > @pdata"
        CorrespondentesCmd.Parameters.Add("ppropostacancela", OleDbType.Integer)
        CorrespondentesCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
        CorrespondentesCmd.Parameters.Add("pdata", OleDbType.Date)

        ' This removes loss records whose coverage is no longer on the item. It has to run after
        ' the item's coverages have been re-inserted; run before, it would find no coverages and
        ' delete every loss record of the item.
        Dim ExcluirPerdasCmd As New OleDbCommand
        ExcluirPerdasCmd.Connection = cn
        ExcluirPerdasCmd.CommandText = "delete from sinistro_prejuizo where codramo=@pcodramo and chaveitem=@pchaveitem and chavecobertura not in (select chavecobertura from seg_itenscobertura where codramo=@pcodramo and chaveitem=@pchaveitem)"
        ExcluirPerdasCmd.Parameters.Add("pcodramo", OleDbType.Integer)
        ExcluirPerdasCmd.Parameters.Add("pchaveitem", OleDbType.Integer)
        ExcluirPerdasCmd.Parameters("pcodramo").Value = stRamo.codramo

        'para exclusão de item no endosso
        Dim SelectSinistroCmd As New OleDbCommand
        ' These commands delete the claims of items removed in an edit. Claim histories go first,
        ' keyed by each claim found here, then the claim processes, then the item row itself.
        SelectSinistroCmd.Connection = cn
        SelectSinistroCmd.CommandText = "select chavesinistro from sinistro_processo where chaveproposta=@pchaveproposta and chaveitem=@pchaveitem"
        SelectSinistroCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
        SelectSinistroCmd.Parameters.Add("pchaveitem", OleDbType.Integer)
        SelectSinistroCmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        Dim ExcluirProcessoCmd As New OleDbCommand
        ExcluirProcessoCmd.Connection = cn
        ExcluirProcessoCmd.CommandText = "delete from sinistro_processo where chaveproposta=@pchaveproposta and chaveitem=@pchaveitem"
        ExcluirProcessoCmd.Parameters.Add("pchaveproposta", OleDbType.Integer)
        ExcluirProcessoCmd.Parameters.Add("pchaveitem", OleDbType.Integer)
        ExcluirProcessoCmd.Parameters("pchaveproposta").Value = wn_auxchaveproposta

        ' One call per claim key read by SelectSinistroCmd.
        Dim ExcluirHistoricoCmd As New OleDbCommand
        ExcluirHistoricoCmd.Connection = cn
        ExcluirHistoricoCmd.CommandText = "delete from sinistro_historico where chavesinistro=@pchavesinistro"
        ExcluirHistoricoCmd.Parameters.Add("pchavesinistro", OleDbType.Integer)

        ' This deletes the item row itself. It runs after all the item's child rows and claims are
        ' gone.
        Dim ExcluirBensCmd As New OleDbCommand
        ExcluirBensCmd.Connection = cn
        ExcluirBensCmd.CommandText = "delete from seg_itensauto where chaveitem=@pchaveitem"
        ExcluirBensCmd.Parameters.Add("pchaveitem", OleDbType.Integer)

        'abre a conexao com o banco de dados antes de iniciar a transacao abaixo.
        abrir_cn()
        ' BeginTransaction needs an open connection, which is why abrir_cn is called just before
        ' it.
        Dim MinhaTransacao As OleDbTransaction = cn.BeginTransaction

        ' In ADO.NET, a command run on a connection with a pending local transaction must have its
        ' Transaction property set, or execution throws. That is why every command, including the
        ' late-created ones, is assigned here.
        IncluirPastaCmd.Transaction = MinhaTransacao
        VerificarPastaCmd.Transaction = MinhaTransacao
        IncluirPropostaCmd.Transaction = MinhaTransacao
        VerificarPropostaCmd.Transaction = MinhaTransacao
        IncluirCapaCmd.Transaction = MinhaTransacao
        ExcluirCapaCmd.Transaction = MinhaTransacao
        AlterarAutoCmd.Transaction = MinhaTransacao
        IncluirAutoCmd.Transaction = MinhaTransacao
        VerificarAutoCmd.Transaction = MinhaTransacao
        IncluirCoberturasCmd.Transaction = MinhaTransacao
        IncluirClausulasCmd.Transaction = MinhaTransacao
        IncluirCondutoresCmd.Transaction = MinhaTransacao
        IncluirAcessoriosCmd.Transaction = MinhaTransacao
        IncluirPerfilCmd.Transaction = MinhaTransacao
        IncluirItemCapaCmd.Transaction = MinhaTransacao
        ExcluirCoberturasCmd.Transaction = MinhaTransacao
        ExcluirClausulasCmd.Transaction = MinhaTransacao
        ExcluirCondutoresCmd.Transaction = MinhaTransacao
        ExcluirAcessoriosCmd.Transaction = MinhaTransacao
        ExcluirPerfilCmd.Transaction = MinhaTransacao
        ExcluirItemCapaCmd.Transaction = MinhaTransacao
        AlterarOrigemCmd.Transaction = MinhaTransacao
        CancelarParcelasCmd.Transaction = MinhaTransacao
        CorrespondentesCmd.Transaction = MinhaTransacao
        RenovadaCmd.Transaction = MinhaTransacao
        CancelarSeguroCmd.Transaction = MinhaTransacao
        SelectPropostaCmd.Transaction = MinhaTransacao
        ExcluirPerdasCmd.Transaction = MinhaTransacao
        SelectSinistroCmd.Transaction = MinhaTransacao
        ExcluirProcessoCmd.Transaction = MinhaTransacao
        ExcluirHistoricoCmd.Transaction = MinhaTransacao
        ExcluirBensCmd.Transaction = MinhaTransacao


        Try
            ' codpasta and codproposta get their values from the mode. chaveitem is renewed for
            ' every item, and achou is reset for each profile row.
            Dim I, J, K, codpasta, chaveitem, codproposta As Integer
            Dim achou As Boolean
            ' Only mode 1 creates a new folder.
            If wn_auxtipoproposta = 1 Then
                IncluirPastaCmd.ExecuteNonQuery()
            End If
            ' Mode 1 reads back the new folder key. The other modes reuse the folder in
            ' wn_auxchavepasta.
            If wn_auxtipoproposta = 1 Then
                codpasta = VerificarPastaCmd.ExecuteScalar
            Else
                codpasta = wn_auxchavepasta
            End If
            ' The UPDATE used in mode 2 has no pchavepasta parameter, so the folder key is only
            ' set for the INSERT.
            If wn_auxtipoproposta <> 2 Then
                IncluirPropostaCmd.Parameters("pchavepasta").Value = codpasta
            End If
            IncluirPropostaCmd.ExecuteNonQuery()
            If wn_auxtipoproposta <> 2 Then
                VerificarPropostaCmd.Parameters("pchavepasta").Value = codpasta
            End If
            ' New proposals read their key back from the folder. Mode 2 already knows the key.
            If wn_auxtipoproposta <> 2 Then
                codproposta = VerificarPropostaCmd.ExecuteScalar
            Else
                codproposta = wn_auxchaveproposta
            End If
            ' Every new proposal gets an origem. Modes 1, 3 and 4 point origem at the proposal
            ' itself, while modes 5 and 6 copy it from the dataset. For example, a new key 500
            ' gets origem 500 in mode 1, but origem 120 in mode 6 when the dataset row holds 120,
            ' joining the existing chain.
            If wn_auxtipoproposta <> 2 Then
                AlterarOrigemCmd.Parameters("pchaveproposta").Value = codproposta
                Select Case wn_auxtipoproposta
                    Case 1, 3, 4 'inclusao
                        AlterarOrigemCmd.Parameters("porigem").Value = codproposta
                    Case 5, 6 'renovacao e reintegro
                        AlterarOrigemCmd.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0).Item("origem")
                End Select
                AlterarOrigemCmd.ExecuteNonQuery()
            End If
            ' Mode 6 marks the chain and then cancels the open instalments of every proposal in
            ' it.
            If wn_auxtipoproposta = 6 Then 'renovacao
                ' RenovadaCmd runs after AlterarOrigemCmd, so the proposal just saved already
                ' carries this origem and gets status 3 together with the rest of the chain.
                RenovadaCmd.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0).Item("origem")
                RenovadaCmd.ExecuteNonQuery()
                Dim DReader As OleDbDataReader
                ' The reader lists every proposal with the chain's origem. For each one, both
                ' instalment tables are updated with the new proposal as the cancelling one.
                DReader = SelectPropostaCmd.ExecuteReader
                CancelarParcelasCmd.Parameters("ppropostacancela").Value = codproposta
                CorrespondentesCmd.Parameters("ppropostacancela").Value = codproposta
                Do While DReader.Read()
                    CancelarParcelasCmd.Parameters("pchaveproposta").Value = DReader.GetInt32(0)
                    CancelarParcelasCmd.ExecuteNonQuery()
                    CorrespondentesCmd.Parameters("pchaveproposta").Value = DReader.GetInt32(0)
                    ' dteInicio's date is the cut-off, so only instalments due after it are
                    ' cancelled in seg_parcelas.
                    CorrespondentesCmd.Parameters("pdata").Value = dteInicio.DateTime
                    CorrespondentesCmd.ExecuteNonQuery()
                Loop
                DReader.Close()
            End If
            ' Modes 4 and 5 set status 2 on the previous proposal held in wn_auxchaveproposta.
            Select Case wn_auxtipoproposta
                Case 4, 5 'cancelamento, renovacao
                    CancelarSeguroCmd.ExecuteNonQuery()
            End Select
            If wn_auxtipoproposta = 2 Then 'ALTERACAO
                ExcluirCapaCmd.ExecuteNonQuery()
            End If
            ' The cover fields are always written under codproposta. An empty campos_capa table
            ' writes none.
            IncluirCapaCmd.Parameters("pcodorigem").Value = codproposta
            For I = 0 To DsetPropostas.campos_capa.Rows.Count - 1
                With DsetPropostas.campos_capa.Rows(I)
                    IncluirCapaCmd.Parameters("pcodcampo").Value = .Item("codcampo")
                    IncluirCapaCmd.Parameters("pdescricao").Value = .Item("descricao")
                    IncluirCapaCmd.Parameters("pdata").Value = .Item("data")
                    IncluirCapaCmd.ExecuteNonQuery()
                End With
            Next
            ' Removal of deleted items happens only in mode 2.
            If wn_auxtipoproposta = 2 Then
                'excluir itens da proposta
                For I = 0 To DsetPropostas.itens_excluir.Rows.Count - 1
                    With DsetPropostas.itens_excluir.Rows(I)
                        ' Only keys below 100000000 are touched here. The item loop treats keys at
                        ' or above that value as new, unsaved items, so such keys have no stored
                        ' rows to delete.
                        If .Item("chaveitem") < 100000000 Then
                            'apaga tudo do item
                            ExcluirCoberturasCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                            ExcluirCoberturasCmd.ExecuteNonQuery()
                            ExcluirClausulasCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                            ExcluirClausulasCmd.ExecuteNonQuery()
                            ExcluirCondutoresCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                            ExcluirCondutoresCmd.ExecuteNonQuery()
                            ExcluirAcessoriosCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                            ExcluirAcessoriosCmd.ExecuteNonQuery()
                            ExcluirPerfilCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                            ExcluirPerfilCmd.ExecuteNonQuery()
                            ExcluirItemCapaCmd.Parameters("pcodorigem").Value = .Item("chaveitem")
                            ExcluirItemCapaCmd.ExecuteNonQuery()
                            'excluir sinistro
                            SelectSinistroCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                            ExcluirProcessoCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                            Dim DReader As OleDbDataReader
                            DReader = SelectSinistroCmd.ExecuteReader
                            Do While DReader.Read()
                                ExcluirHistoricoCmd.Parameters("pchavesinistro").Value = DReader.GetInt32(0)
                                ExcluirHistoricoCmd.ExecuteNonQuery()
                            Loop
                            DReader.Close()
                            ExcluirProcessoCmd.ExecuteNonQuery()
                            'excluir bens
                            ExcluirBensCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                            ExcluirBensCmd.ExecuteNonQuery()
                        End If
                    End With
                Next
            End If
            'incluir/atualizar itens da proposta
            For I = 0 To DsetAuto.seg_itensauto.Rows.Count - 1
                With DsetAuto.seg_itensauto.Rows(I)
                    ' An item is inserted when the mode is not 2, or when its key is 100000000 or
                    ' higher. Otherwise it is updated. In mode 2, a row keyed 100000003 is
                    ' inserted while a row keyed 57 is updated. In all other modes every row is
                    ' inserted.
                    If wn_auxtipoproposta <> 2 Or .Item("chaveitem") >= 100000000 Then
                        'inclusao
                        IncluirAutoCmd.Parameters("pchaveproposta").Value = codproposta
                        IncluirAutoCmd.Parameters("pnitem").Value = .Item("nitem")
                        IncluirAutoCmd.Parameters("pdescr").Value = .Item("descr")
                        IncluirAutoCmd.Parameters("panofab").Value = .Item("anofab")
                        IncluirAutoCmd.Parameters("panomod").Value = .Item("anomod")
                        IncluirAutoCmd.Parameters("pzerovf").Value = .Item("zerovf")
                        IncluirAutoCmd.Parameters("pportas").Value = .Item("portas")
                        IncluirAutoCmd.Parameters("pplaca").Value = .Item("placa")
                        IncluirAutoCmd.Parameters("pchassi").Value = .Item("chassi")
                        IncluirAutoCmd.Parameters("prenavam").Value = .Item("renavam")
                        IncluirAutoCmd.Parameters("pci").Value = .Item("ci")
                        IncluirAutoCmd.Parameters("pcombustivel").Value = .Item("combustivel")
                        IncluirAutoCmd.Parameters("pcor").Value = .Item("cor")
                        IncluirAutoCmd.Parameters("puso").Value = .Item("uso")
                        IncluirAutoCmd.Parameters("ppassageiros").Value = .Item("passageiros")
                        IncluirAutoCmd.Parameters("pbonus").Value = .Item("bonus")
                        IncluirAutoCmd.Parameters("ptipofranquia").Value = .Item("tipofranquia")
                        IncluirAutoCmd.Parameters("pvlfranquia").Value = .Item("vlfranquia")
                        IncluirAutoCmd.Parameters("pkitgas").Value = .Item("kitgas")
                        IncluirAutoCmd.Parameters("prastreador").Value = .Item("rastreador")
                        IncluirAutoCmd.Parameters("pblindadovf").Value = .Item("blindadovf")
                        IncluirAutoCmd.Parameters("pchavequest").Value = .Item("chavequest")
                        IncluirAutoCmd.Parameters("pobsitem").Value = .Item("obsitem")
                        IncluirAutoCmd.Parameters("plicenciamento").Value = .Item("licenciamento")
                        ' finalplaca is "X" when the plate is blank or "-". Otherwise it is the
                        ' plate's eighth character: "ABC-1234" gives "4". If the plate has fewer
                        ' than eight characters, Mid returns an empty string.
                        If Trim(.Item("placa")) = "-" Or Trim(.Item("placa")) = "" Then IncluirAutoCmd.Parameters("pfinalplaca").Value = "X" Else IncluirAutoCmd.Parameters("pfinalplaca").Value = Mid(.Item("placa"), 8, 1)
                        IncluirAutoCmd.Parameters("pcodigofipe").Value = .Item("codigofipe")
                        IncluirAutoCmd.Parameters("pvalorfipe").Value = .Item("valorfipe")
                        IncluirAutoCmd.ExecuteNonQuery()
                        ' The new item's key is read back so that its child rows can refer to it.
                        VerificarAutoCmd.Parameters("pchaveproposta").Value = codproposta
                        chaveitem = VerificarAutoCmd.ExecuteScalar
                    Else
                        'alteracao
                        AlterarAutoCmd.Parameters("pnitem").Value = .Item("nitem")
                        AlterarAutoCmd.Parameters("pdescr").Value = .Item("descr")
                        AlterarAutoCmd.Parameters("panofab").Value = .Item("anofab")
                        AlterarAutoCmd.Parameters("panomod").Value = .Item("anomod")
                        AlterarAutoCmd.Parameters("pzerovf").Value = .Item("zerovf")
                        AlterarAutoCmd.Parameters("pportas").Value = .Item("portas")
                        AlterarAutoCmd.Parameters("pplaca").Value = .Item("placa")
                        AlterarAutoCmd.Parameters("pchassi").Value = .Item("chassi")
                        AlterarAutoCmd.Parameters("prenavam").Value = .Item("renavam")
                        AlterarAutoCmd.Parameters("pci").Value = .Item("ci")
                        AlterarAutoCmd.Parameters("pcombustivel").Value = .Item("combustivel")
                        AlterarAutoCmd.Parameters("pcor").Value = .Item("cor")
                        AlterarAutoCmd.Parameters("puso").Value = .Item("uso")
                        AlterarAutoCmd.Parameters("ppassageiros").Value = .Item("passageiros")
                        AlterarAutoCmd.Parameters("pbonus").Value = .Item("bonus")
                        AlterarAutoCmd.Parameters("ptipofranquia").Value = .Item("tipofranquia")
                        AlterarAutoCmd.Parameters("pvlfranquia").Value = .Item("vlfranquia")
                        AlterarAutoCmd.Parameters("pkitgas").Value = .Item("kitgas")
                        AlterarAutoCmd.Parameters("prastreador").Value = .Item("rastreador")
                        AlterarAutoCmd.Parameters("pblindadovf").Value = .Item("blindadovf")
                        AlterarAutoCmd.Parameters("pchavequest").Value = .Item("chavequest")
                        AlterarAutoCmd.Parameters("pobsitem").Value = .Item("obsitem")
                        AlterarAutoCmd.Parameters("plicenciamento").Value = .Item("licenciamento")
                        If Trim(.Item("placa")) = "-" Or Trim(.Item("placa")) = "" Then AlterarAutoCmd.Parameters("pfinalplaca").Value = "X" Else AlterarAutoCmd.Parameters("pfinalplaca").Value = Mid(.Item("placa"), 8, 1)
                        AlterarAutoCmd.Parameters("pcodigofipe").Value = .Item("codigofipe")
                        AlterarAutoCmd.Parameters("pvalorfipe").Value = .Item("valorfipe")
                        AlterarAutoCmd.Parameters("pchaveitem").Value = .Item("chaveitem")
                        AlterarAutoCmd.ExecuteNonQuery()
                        ' An updated item keeps its existing key for the child rows.
                        chaveitem = .Item("chaveitem")
                    End If
                End With
                ' For each child table the pattern is the same. In mode 2 the stored rows are
                ' deleted, then the dataset rows are matched on the dataset's chaveitem and
                ' written with the database key. For example, coverages of a new item held under
                ' 100000003 are stored under its new key, such as 812.
                If wn_auxtipoproposta = 2 Then
                    ExcluirCoberturasCmd.Parameters("pchaveitem").Value = chaveitem
                    ExcluirCoberturasCmd.ExecuteNonQuery()
                End If
                For J = 0 To DsetAuto.seg_itenscobertura.Rows.Count - 1
                    With DsetAuto.seg_itenscobertura.Rows(J)
                        If .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(I).Item("chaveitem") Then
                            IncluirCoberturasCmd.Parameters("pchaveitem").Value = chaveitem
                            IncluirCoberturasCmd.Parameters("pchavecobertura").Value = .Item("chavecobertura")
                            IncluirCoberturasCmd.Parameters("pvalorsegurado").Value = .Item("valorsegurado")
                            IncluirCoberturasCmd.ExecuteNonQuery()
                        End If
                    End With
                Next
                ' This runs after the coverages are re-inserted, so only losses tied to coverages
                ' that were dropped are deleted.
                If wn_auxtipoproposta = 2 Then
                    ExcluirPerdasCmd.Parameters("pchaveitem").Value = chaveitem
                    ExcluirPerdasCmd.ExecuteNonQuery()
                    ExcluirClausulasCmd.Parameters("pchaveitem").Value = chaveitem
                    ExcluirClausulasCmd.ExecuteNonQuery()
                End If
                For J = 0 To DsetAuto.seg_itensclausula.Rows.Count - 1
                    With DsetAuto.seg_itensclausula.Rows(J)
                        If .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(I).Item("chaveitem") Then
                            IncluirClausulasCmd.Parameters("pchaveitem").Value = chaveitem
                            IncluirClausulasCmd.Parameters("pchaveclausula").Value = .Item("chaveclausula")
                            IncluirClausulasCmd.ExecuteNonQuery()
                        End If
                    End With
                Next
                If wn_auxtipoproposta = 2 Then
                    ExcluirCondutoresCmd.Parameters("pchaveitem").Value = chaveitem
                    ExcluirCondutoresCmd.ExecuteNonQuery()
                End If
                For J = 0 To DsetAuto.seg_itenscondutor.Rows.Count - 1
                    With DsetAuto.seg_itenscondutor.Rows(J)
                        If .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(I).Item("chaveitem") Then
                            IncluirCondutoresCmd.Parameters("pchaveitem").Value = chaveitem
                            IncluirCondutoresCmd.Parameters("prelacao").Value = .Item("relacao")
                            IncluirCondutoresCmd.Parameters("pnome").Value = .Item("nome")
                            IncluirCondutoresCmd.Parameters("pnascimento").Value = .Item("nascimento")
                            IncluirCondutoresCmd.Parameters("pcpf").Value = .Item("cpf")
                            IncluirCondutoresCmd.Parameters("prg").Value = .Item("rg")
                            IncluirCondutoresCmd.Parameters("psexo").Value = .Item("sexo")
                            IncluirCondutoresCmd.Parameters("pecivil").Value = .Item("ecivil")
                            IncluirCondutoresCmd.Parameters("pnumerocnh").Value = .Item("numerocnh")
                            IncluirCondutoresCmd.Parameters("pvalidadecnh").Value = .Item("validadecnh")
                            IncluirCondutoresCmd.Parameters("pcategoriacnh").Value = .Item("categoriacnh")
                            IncluirCondutoresCmd.Parameters("pprimeiracnh").Value = .Item("primeiracnh")
                            IncluirCondutoresCmd.Parameters("pavisoaniv").Value = .Item("avisoaniv")
                            IncluirCondutoresCmd.Parameters("pavisocnh").Value = .Item("avisocnh")
                            IncluirCondutoresCmd.Parameters("pemail").Value = .Item("email")
                            IncluirCondutoresCmd.ExecuteNonQuery()
                        End If
                    End With
                Next
                If wn_auxtipoproposta = 2 Then
                    ExcluirAcessoriosCmd.Parameters("pchaveitem").Value = chaveitem
                    ExcluirAcessoriosCmd.ExecuteNonQuery()
                End If
                For J = 0 To DsetAuto.acessorios.Rows.Count - 1
                    With DsetAuto.acessorios.Rows(J)
                        If .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(I).Item("chaveitem") Then
                            IncluirAcessoriosCmd.Parameters("pchaveitem").Value = chaveitem
                            IncluirAcessoriosCmd.Parameters("pchaveacessorio").Value = .Item("chaveacessorio")
                            IncluirAcessoriosCmd.Parameters("pvalorsegurado").Value = .Item("valorsegurado")
                            IncluirAcessoriosCmd.ExecuteNonQuery()
                        End If
                    End With
                Next
                If wn_auxtipoproposta = 2 Then
                    ExcluirPerfilCmd.Parameters("pchaveitem").Value = chaveitem
                    ExcluirPerfilCmd.ExecuteNonQuery()
                End If
                For J = 0 To DsetAuto.perfil.Rows.Count - 1
                    With DsetAuto.perfil.Rows(J)
                        If .Item("chaveitem") = DsetAuto.seg_itensauto.Rows(I).Item("chaveitem") Then
                            'Como tem filtro de ramo na dataview, é necessario filtrar aqui
                            'mesmo tendo este filtro no dataview
                            achou = False
                            ' A linear search over the question rows; achou stays False when the
                            ' question is not in DsetAuto.perguntas.
                            For K = 0 To DsetAuto.perguntas.Rows.Count - 1
                                If .Item("chavepergunta") = DsetAuto.perguntas.Rows(K).Item("chavepergunta") Then
                                    achou = True
                                    Exit For
                                End If
                            Next
                            ' Jumps to the label before End With, skipping the insert and going on
                            ' to the next profile row.
                            If Not achou Then GoTo aqui
                            IncluirPerfilCmd.Parameters("pchaveitem").Value = chaveitem
                            IncluirPerfilCmd.Parameters("pchavepergunta").Value = .Item("chavepergunta")
                            IncluirPerfilCmd.Parameters("pchaveresposta").Value = .Item("chaveresposta")
                            IncluirPerfilCmd.Parameters("prespostatexto").Value = .Item("respostatexto")
                            IncluirPerfilCmd.ExecuteNonQuery()
                        End If
aqui:
                    End With
                Next
                If wn_auxtipoproposta = 2 Then
                    ExcluirItemCapaCmd.Parameters("pcodorigem").Value = chaveitem
                    ExcluirItemCapaCmd.ExecuteNonQuery()
                End If
                ' An item's field rows are matched on codorigem against the item's dataset key,
                ' then written with the database key and the codramo of the row.
                For J = 0 To DsetPropostas.camposseguroitem.Rows.Count - 1
                    With DsetPropostas.camposseguroitem.Rows(J)
                        If .Item("codorigem") = DsetAuto.seg_itensauto.Rows(I).Item("chaveitem") Then
                            IncluirItemCapaCmd.Parameters("pcodorigem").Value = chaveitem
                            IncluirItemCapaCmd.Parameters("pcodramo").Value = .Item("codramo")
                            IncluirItemCapaCmd.Parameters("pcodcampo").Value = .Item("codcampo")
                            IncluirItemCapaCmd.Parameters("pdescricao").Value = .Item("descricao")
                            IncluirItemCapaCmd.Parameters("pdata").Value = .Item("data")
                            IncluirItemCapaCmd.ExecuteNonQuery()
                        End If
                    End With
                Next
            Next
            ' The commit happens before the connection is closed and the form is disposed, so
            ' wl_confirma becomes True only after all writes are kept.
            MinhaTransacao.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch EX As Exception
            ' The rollback undoes every statement in this save, including a newly inserted folder.
            ' The form is not disposed, so the user can correct the data and try again.
            MinhaTransacao.Rollback()
            erro_comum()
            wl_confirma = False
        End Try
        Return

    End Sub

End Class
