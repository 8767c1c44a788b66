''' <summary>
''' Copies an existing insurance proposal into a new folder under a branch the user picks, along
''' with its insured-person items and, if the user chooses, each item's dependents, movements and
''' beneficiaries. On load the branch lookup is filled and all three copy options are ticked.
''' Confirming calls duplica_proposta with the shared key wn_auxchaveproposta. That method does
''' every insert inside one transaction on the shared connection cn, and finds each new key by
''' selecting the highest key right after the insert, so parent rows must be written before their
''' children. On success the form sets wl_confirmanivel2 and disposes itself; Cancel just disposes
''' it.
''' </summary>
Public Class frmExportarProposta

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Ticks all three optional child copies after filling the lookup, so by default a full copy is
    ''' made unless the user unticks some.
    ''' </summary>
    Private Sub frmExportarProposta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_combos()
        chkDependentes.Checked = True
        chkBeneficiarios.Checked = True
        chkMovimento.Checked = True
    End Sub
    ''' <summary>
    ''' Declared without a return type, so it returns Object, and it always returns True. It points
    ''' the designer adapter at the shared connection cn before filling, so the branch list comes
    ''' from the same database the copy writes to.
    ''' </summary>
    Public Function carrega_combos()

        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_pessoais(DsetCadastro.ramos)

        ' Preselects the first branch returned by Fill_pessoais. At least one row is required,
        ' because Rows(0) on an empty table raises an exception here.
        LookUpEdit1.EditValue = DsetCadastro.ramos.Rows(0).Item("codramo")
        Return True

    End Function

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' The prompt uses the lookup's display text, while the copy itself uses its EditValue
        ' (codramo).
        If MsgBox("Confirma a exportação da proposta para o ramo " & LookUpEdit1.Text & " ?", MsgBoxStyle.YesNo, "Exportar") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' This wn_auxchaveproposta is the variable outside this form, not the local of the same
        ' name inside duplica_proposta. On failure the error has already been shown inside
        ' duplica_proposta, and the form stays open so the user can retry or cancel.
        If duplica_proposta(wn_auxchaveproposta) Then
            wl_confirmanivel2 = True
            mensagem("Exportação realizada com sucesso.")
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Flow: insert a folder, read its key, copy the proposal row into it, read the new proposal
    ''' key, set its origem, then for each source item insert a copy, read the new item key and copy
    ''' the chosen child rows. Every step runs in one transaction, so a failure anywhere rolls back
    ''' all of it and returns False.
    ''' </summary>
    Public Function duplica_proposta(ByVal wn_varproposta As Integer) As Boolean

        ' Reused twice: first for the source proposal row, then, after its tables are cleared, for
        ' the source items.
        Dim dset As New DataSet
        Dim adapter As OleDb.OleDbDataAdapter

        Dim cmdPasta As New OleDb.OleDbCommand
        Dim cmdUltimaPasta As New OleDb.OleDbCommand
        Dim cmdProposta As New OleDb.OleDbCommand
        Dim cmdSelProposta As New OleDb.OleDbCommand
        Dim cmdOrigem As New OleDb.OleDbCommand
        Dim cmdAtualizaOrigem As New OleDb.OleDbCommand
        Dim cmdItensPessoas As New OleDb.OleDbCommand
        Dim cmdSelItensPessoas As New OleDb.OleDbCommand
        Dim cmdUltimoItem As New OleDb.OleDbCommand
        Dim cmdDependentes As New OleDb.OleDbCommand
        Dim cmdMovimento As New OleDb.OleDbCommand
        Dim cmdBeneficiarios As New OleDb.OleDbCommand
        ' These three read the child rows of each source item. Their SQL and parameter are set
        ' inside the item loop.
        Dim cmdDpt As New OleDb.OleDbCommand
        Dim cmdMvt As New OleDb.OleDbCommand
        Dim cmdBnf As New OleDb.OleDbCommand

        ' Every command has to use cn, because the transaction started below belongs to that
        ' connection.
        cmdPasta.Connection = cn
        cmdUltimaPasta.Connection = cn
        cmdProposta.Connection = cn
        cmdSelProposta.Connection = cn
        cmdOrigem.Connection = cn
        cmdAtualizaOrigem.Connection = cn
        cmdItensPessoas.Connection = cn
        cmdSelItensPessoas.Connection = cn
        cmdUltimoItem.Connection = cn
        cmdDependentes.Connection = cn
        cmdMovimento.Connection = cn
        cmdBeneficiarios.Connection = cn
        cmdDpt.Connection = cn
        cmdMvt.Connection = cn
        cmdBnf.Connection = cn

        ' OleDb binds parameters by position, not by name. The order of Parameters.Add must
        ' therefore match the order of the markers in the SQL, in this command and in every insert
        ' below.
        cmdPasta.CommandText = "insert into seg_pasta (codramo,codcli) " & _
                                 "values (@pcodramo,@pcodcli)"
        cmdPasta.Parameters.Add("pcodramo", OleDb.OleDbType.Integer)
        cmdPasta.Parameters.Add("pcodcli", OleDb.OleDbType.Integer)

        ' Takes the highest folder key and treats it as the folder just inserted. This holds only
        ' because it runs right after the insert and inside the same transaction.
        cmdUltimaPasta.CommandText = "select top 1 chavepasta from seg_pasta order by chavepasta desc"

        cmdProposta.CommandText = "insert into seg_proposta (chavepasta,codseg,tipoproposta,tipoendosso,cmpendosso,dtemissao,dtiniciovig,dtfinalvig,automatica,nproposta,napolice,nendosso,desccorretor,emitido,frota,obs,tipomovimento,tipovencimento,comissaotrab,numeropasta,codigogrupo,datacadastroproposta,codprod) " & _
                                       "values (@pchavepasta,@pcodseg,@ptipoproposta,@ptipoendosso,@pcmpendosso,@pdtemissao,@pdtiniciovig,@pdtfinalvig,@pautomatica,@pnproposta,@pnapolice,@pnendosso,@pdesccorretor,@pemitido,@pfrota,@pobs,@ptipomovimento,@ptipovencimento,@pcomissaotrab,@pnumeropasta,@pcodigogrupo,@pdatacadastroproposta,@pcodprod)"
        cmdProposta.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)
        cmdProposta.Parameters.Add("pcodseg", OleDb.OleDbType.Integer)
        cmdProposta.Parameters.Add("ptipoproposta", OleDb.OleDbType.Integer)
        cmdProposta.Parameters.Add("ptipoendosso", OleDb.OleDbType.Integer)
        cmdProposta.Parameters.Add("pcmpendosso", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pdtemissao", OleDb.OleDbType.Date)
        cmdProposta.Parameters.Add("pdtiniciovig", OleDb.OleDbType.Date)
        cmdProposta.Parameters.Add("pdtfinalvig", OleDb.OleDbType.Date)
        cmdProposta.Parameters.Add("pautomatica", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pnproposta", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pnapolice", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pnendosso", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pdesccorretor", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pemitido", OleDb.OleDbType.Integer)
        cmdProposta.Parameters.Add("pfrota", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pobs", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("ptipomovimento", OleDb.OleDbType.Integer)
        cmdProposta.Parameters.Add("ptipovencimento", OleDb.OleDbType.Integer)
        cmdProposta.Parameters.Add("pcomissaotrab", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pnumeropasta", OleDb.OleDbType.VarChar)
        cmdProposta.Parameters.Add("pcodigogrupo", OleDb.OleDbType.Integer)
        cmdProposta.Parameters.Add("pdatacadastroproposta", OleDb.OleDbType.Date)
        cmdProposta.Parameters.Add("pcodprod", OleDb.OleDbType.Integer)

        cmdSelProposta.CommandText = "select * from seg_proposta where chaveproposta=@pchaveproposta"
        cmdSelProposta.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        ' The source proposal key is fixed once here. Every later read of the source uses
        ' wn_varproposta, while every write uses the new keys.
        cmdSelProposta.Parameters("pchaveproposta").Value = wn_varproposta

        ' The new folder holds only the proposal just inserted, so the highest chaveproposta in it
        ' is that new proposal's key.
        cmdOrigem.CommandText = "select top 1 chaveproposta from seg_proposta where chavepasta=@pchavepasta order by chaveproposta desc"
        cmdOrigem.Parameters.Add("pchavepasta", OleDb.OleDbType.Integer)

        ' Sets origem on the new proposal to its own key.
        cmdAtualizaOrigem.CommandText = "update seg_proposta set origem=@pchaveproposta where chaveproposta=@pchaveproposta"
        cmdAtualizaOrigem.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)

        cmdItensPessoas.CommandText = "insert into seg_itenspessoas (chaveproposta,titular,nascimento,ecivil,sexo,dtinclusao,dtiniciovig,dtexclusao,dtfinalvig,nomemae,status,ci,obsitem,cpftitular) " & _
                                      "values (@pchaveproposta,@ptitular,@pnascimento,@pecivil,@psexo,@pdtinclusao,@pdtiniciovig,@pdtexclusao,@pdtfinalvig,@pnomemae,@pstatus,@pci,@pobsitem,@pcpftitular)"
        cmdItensPessoas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)
        cmdItensPessoas.Parameters.Add("ptitular", OleDb.OleDbType.VarChar)
        cmdItensPessoas.Parameters.Add("pnascimento", OleDb.OleDbType.Date)
        cmdItensPessoas.Parameters.Add("pecivil", OleDb.OleDbType.Integer)
        cmdItensPessoas.Parameters.Add("psexo", OleDb.OleDbType.VarChar)
        cmdItensPessoas.Parameters.Add("pdtinclusao", OleDb.OleDbType.Date)
        cmdItensPessoas.Parameters.Add("pdtiniciovig", OleDb.OleDbType.Date)
        cmdItensPessoas.Parameters.Add("pdtexclusao", OleDb.OleDbType.Date)
        cmdItensPessoas.Parameters.Add("pdtfinalvig", OleDb.OleDbType.Date)
        cmdItensPessoas.Parameters.Add("pnomemae", OleDb.OleDbType.VarChar)
        cmdItensPessoas.Parameters.Add("pstatus", OleDb.OleDbType.VarChar)
        cmdItensPessoas.Parameters.Add("pci", OleDb.OleDbType.VarChar)
        cmdItensPessoas.Parameters.Add("pobsitem", OleDb.OleDbType.VarChar)
        cmdItensPessoas.Parameters.Add("pcpftitular", OleDb.OleDbType.VarChar)

        cmdSelItensPessoas.CommandText = "select * from seg_itenspessoas where chaveproposta=@pchaveproposta"
        cmdSelItensPessoas.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)

        ' Runs right after each item insert. The highest chaveitem under the new proposal is the
        ' item just added, and its key becomes the parent key for the child copies.
        cmdUltimoItem.CommandText = "select top 1 chaveitem from seg_itenspessoas where chaveproposta=@pchaveproposta order by chaveitem desc"
        cmdUltimoItem.Parameters.Add("pchaveproposta", OleDb.OleDbType.Integer)

        cmdDependentes.CommandText = "insert into seg_dependentes (chaveitem,dependente,nascimento,ecivil,sexo,dtinclusao,dtiniciovig,dtexclusao,dtfinalvig,status,relacao,nomemae,valor) " & _
                                     "values (@pchaveitem,@pdependente,@pnascimento,@pecivil,@psexo,@pdtinclusao,@pdtiniciovig,@pdtexclusao,@pdtfinalvig,@pstatus,@prelacao,@pnomemae,@pvalor)"
        cmdDependentes.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cmdDependentes.Parameters.Add("pdependente", OleDb.OleDbType.VarChar)
        cmdDependentes.Parameters.Add("pnascimento", OleDb.OleDbType.Date)
        cmdDependentes.Parameters.Add("pecivil", OleDb.OleDbType.Integer)
        cmdDependentes.Parameters.Add("psexo", OleDb.OleDbType.VarChar)
        cmdDependentes.Parameters.Add("pdtinclusao", OleDb.OleDbType.Date)
        cmdDependentes.Parameters.Add("pdtiniciovig", OleDb.OleDbType.Date)
        cmdDependentes.Parameters.Add("pdtexclusao", OleDb.OleDbType.Date)
        cmdDependentes.Parameters.Add("pdtfinalvig", OleDb.OleDbType.Date)
        cmdDependentes.Parameters.Add("pstatus", OleDb.OleDbType.VarChar)
        cmdDependentes.Parameters.Add("prelacao", OleDb.OleDbType.Integer)
        cmdDependentes.Parameters.Add("pnomemae", OleDb.OleDbType.VarChar)
        cmdDependentes.Parameters.Add("pvalor", OleDb.OleDbType.Single)

        cmdMovimento.CommandText = "insert into seg_movimento (chaveitem,datamovimento,descricaomovimento) " & _
                                   "values (@pchaveitem,@pdatamovimento,@pdescricaomovimento)"
        cmdMovimento.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cmdMovimento.Parameters.Add("pdatamovimento", OleDb.OleDbType.Date)
        cmdMovimento.Parameters.Add("pdescricaomovimento", OleDb.OleDbType.VarChar)

        cmdBeneficiarios.CommandText = "insert into seg_beneficiarios (chaveitem,beneficiario,nascimento,relacao,percentual) " & _
                                       "values (@pchaveitem,@pbeneficiario,@pnascimento,@prelacao,@ppercentual)"
        cmdBeneficiarios.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
        cmdBeneficiarios.Parameters.Add("pbeneficiario", OleDb.OleDbType.VarChar)
        cmdBeneficiarios.Parameters.Add("pnascimento", OleDb.OleDbType.Date)
        cmdBeneficiarios.Parameters.Add("prelacao", OleDb.OleDbType.Integer)
        cmdBeneficiarios.Parameters.Add("ppercentual", OleDb.OleDbType.VarChar)

        Dim wt_transacao As OleDb.OleDbTransaction
        Dim wl_conexao As Boolean = False

        ' Opens cn only if it was closed, and remembers that, so after a commit the connection is
        ' closed again only when this method opened it.
        If cn.State = ConnectionState.Closed Then
            abrir_cn()
            wl_conexao = True
        End If

        ' Every command gets this transaction. ADO.NET refuses to execute a command on a
        ' connection with a pending local transaction unless the command's Transaction is set.
        wt_transacao = cn.BeginTransaction
        cmdPasta.Transaction = wt_transacao
        cmdUltimaPasta.Transaction = wt_transacao
        cmdProposta.Transaction = wt_transacao
        cmdSelProposta.Transaction = wt_transacao
        cmdOrigem.Transaction = wt_transacao
        cmdAtualizaOrigem.Transaction = wt_transacao
        cmdItensPessoas.Transaction = wt_transacao
        cmdSelItensPessoas.Transaction = wt_transacao
        cmdUltimoItem.Transaction = wt_transacao
        cmdDependentes.Transaction = wt_transacao
        cmdMovimento.Transaction = wt_transacao
        cmdBeneficiarios.Transaction = wt_transacao
        cmdDpt.Transaction = wt_transacao
        cmdMvt.Transaction = wt_transacao
        cmdBnf.Transaction = wt_transacao

        Try

            ' The new folder goes under the branch chosen in the lookup, for the client held in
            ' the shared wn_codcli.
            cmdPasta.Parameters("pcodramo").Value = LookUpEdit1.EditValue
            cmdPasta.Parameters("pcodcli").Value = wn_codcli
            cmdPasta.ExecuteNonQuery()
            ' wn_auxchavepasta is not declared here, so the new folder key is also left in that
            ' shared variable for other code to read.
            wn_auxchavepasta = CInt(cmdUltimaPasta.ExecuteScalar)

            dset.Clear()

            ' If no proposal has key wn_varproposta, Rows(0) below raises an exception, and the
            ' Catch rolls back the folder insert.
            adapter = New OleDb.OleDbDataAdapter(cmdSelProposta)
            adapter.Fill(dset)
            With dset.Tables(0).Rows(0)

                ' Most fields are copied from the source row. The copy is reset to proposal type
                ' 1, endorsement type 0 and not issued (0), its proposal, policy and endorsement
                ' numbers are blanked, and its issue and registration dates are set to today.
                cmdProposta.Parameters("pchavepasta").Value = wn_auxchavepasta
                cmdProposta.Parameters("pcodseg").Value = .Item("codseg")
                cmdProposta.Parameters("ptipoproposta").Value = 1
                cmdProposta.Parameters("ptipoendosso").Value = 0
                cmdProposta.Parameters("pnapolice").Value = ""
                cmdProposta.Parameters("pcmpendosso").Value = ""
                cmdProposta.Parameters("pdtemissao").Value = Today
                cmdProposta.Parameters("pdtiniciovig").Value = .Item("dtiniciovig")
                cmdProposta.Parameters("pdtfinalvig").Value = .Item("dtfinalvig")
                cmdProposta.Parameters("pautomatica").Value = .Item("automatica")
                cmdProposta.Parameters("pnproposta").Value = ""
                cmdProposta.Parameters("pnendosso").Value = ""
                cmdProposta.Parameters("pdesccorretor").Value = .Item("desccorretor")
                cmdProposta.Parameters("pemitido").Value = 0
                cmdProposta.Parameters("pfrota").Value = .Item("frota")
                cmdProposta.Parameters("pobs").Value = .Item("obs")
                cmdProposta.Parameters("ptipomovimento").Value = .Item("tipomovimento")
                cmdProposta.Parameters("ptipovencimento").Value = .Item("tipovencimento")
                cmdProposta.Parameters("pcomissaotrab").Value = .Item("comissaotrab")
                cmdProposta.Parameters("pnumeropasta").Value = .Item("numeropasta")
                cmdProposta.Parameters("pcodigogrupo").Value = .Item("codigogrupo")
                cmdProposta.Parameters("pdatacadastroproposta").Value = Today
                cmdProposta.Parameters("pcodprod").Value = .Item("codprod")

            End With

            cmdProposta.ExecuteNonQuery()

            ' This local hides the outer variable of the same name used in cmdConfirma_Click, so
            ' that outer value is not changed here.
            Dim wn_auxchaveproposta As Integer

            ' *************************************************************************
            ' Até aqui a proposta está sendo incluída na pasta
            ' *************************************************************************
            ' *************************************************************************
            ' Dando início na inclusão dos itens da proposta duplicada
            ' *************************************************************************

            cmdOrigem.Parameters("pchavepasta").Value = wn_auxchavepasta
            ' CInt turns the scalar into the new proposal key. For example, if the new folder's
            ' only proposal got key 812, all items below are inserted with chaveproposta 812.
            wn_auxchaveproposta = CInt(cmdOrigem.ExecuteScalar)

            ' *************************************************************************
            ' Atualizando a Origem da proposta que está sendo exportada para o ramo
            ' *************************************************************************

            cmdAtualizaOrigem.Parameters("pchaveproposta").Value = wn_auxchaveproposta
            ' Must run before the items are copied, while wn_auxchaveproposta still holds the key
            ' just read.
            cmdAtualizaOrigem.ExecuteNonQuery()

            ' Reads the items of the source proposal, not the new one.
            cmdSelItensPessoas.Parameters("pchaveproposta").Value = wn_varproposta
            ' Removes the proposal table so the items table filled next becomes Tables(0).
            dset.Tables.Clear()

            adapter = New OleDb.OleDbDataAdapter(cmdSelItensPessoas)
            adapter.Fill(dset)

            Dim tbItens As DataTable

            tbItens = dset.Tables(0)

            ' Both values stay the same for the whole loop. Every copied item hangs under the new
            ' proposal, and the lookup of the last item searches only there.
            cmdItensPessoas.Parameters("pchaveproposta").Value = wn_auxchaveproposta

            cmdUltimoItem.Parameters("pchaveproposta").Value = wn_auxchaveproposta
            Dim wn_auxchaveitem As Integer

            Dim I As Integer

            ' With no source items the loop does nothing, and the commit still keeps the new
            ' folder and proposal.
            For I = 0 To tbItens.Rows.Count - 1

                cmdItensPessoas.Parameters("ptitular").Value = tbItens.Rows(I).Item("titular")
                cmdItensPessoas.Parameters("pnascimento").Value = tbItens.Rows(I).Item("nascimento")
                cmdItensPessoas.Parameters("pecivil").Value = tbItens.Rows(I).Item("ecivil")
                cmdItensPessoas.Parameters("psexo").Value = tbItens.Rows(I).Item("sexo")
                cmdItensPessoas.Parameters("pdtinclusao").Value = tbItens.Rows(I).Item("dtinclusao")
                cmdItensPessoas.Parameters("pdtiniciovig").Value = tbItens.Rows(I).Item("dtiniciovig")
                cmdItensPessoas.Parameters("pdtexclusao").Value = tbItens.Rows(I).Item("dtexclusao")
                cmdItensPessoas.Parameters("pdtfinalvig").Value = tbItens.Rows(I).Item("dtfinalvig")
                cmdItensPessoas.Parameters("pnomemae").Value = tbItens.Rows(I).Item("nomemae")
                cmdItensPessoas.Parameters("pstatus").Value = tbItens.Rows(I).Item("status")
                cmdItensPessoas.Parameters("pci").Value = tbItens.Rows(I).Item("ci")
                cmdItensPessoas.Parameters("pobsitem").Value = tbItens.Rows(I).Item("obsitem")
                cmdItensPessoas.Parameters("pcpftitular").Value = tbItens.Rows(I).Item("cpftitular")

                cmdItensPessoas.ExecuteNonQuery()
                ' From here on the source item key (the chaveitem column of the row) selects child
                ' rows, and wn_auxchaveitem is the parent key for their copies. For example,
                ' source item 55 copied as 901 means dependents of 55 are inserted under 901.
                wn_auxchaveitem = CInt(cmdUltimoItem.ExecuteScalar)

                ' *************************************************************************************
                ' Agora é só incluir nos dependentes, movimento e beneficiário
                ' caso ele queira
                ' *************************************************************************************

                If chkDependentes.Checked Then

                    Dim dtr As OleDb.OleDbDataReader

                    cmdDpt.CommandText = "select dependente,nascimento,ecivil,sexo,dtinclusao,dtiniciovig,dtexclusao,dtfinalvig,status,relacao,nomemae,valor from seg_dependentes where chaveitem=@pchaveitem"
                    ' The same command is reused on every pass of the item loop, so the parameter
                    ' is added only once and afterwards only its value changes.
                    If Not cmdDpt.Parameters.Contains("pchaveitem") Then
                        cmdDpt.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
                    End If
                    cmdDpt.Parameters("pchaveitem").Value = tbItens.Rows(I).Item("chaveitem")

                    ' The reader is closed in Finally even if an insert fails, before the outer
                    ' Catch rolls back.
                    dtr = cmdDpt.ExecuteReader
                    Try

                    cmdDependentes.Parameters("pchaveitem").Value = wn_auxchaveitem
                    Do While dtr.Read
                        ' The text and integer columns are read with typed getters that raise an
                        ' exception on a null value, which sends the whole copy to the Catch. Only
                        ' the date columns are null-checked.
                        cmdDependentes.Parameters("pdependente").Value = dtr.GetString(0)
                        ' A null date is passed on as DBNull.Value, because GetDateTime cannot
                        ' read a null.
                        If IsDBNull(dtr.GetValue(1)) Then
                            cmdDependentes.Parameters("pnascimento").Value = DBNull.Value
                        Else
                            cmdDependentes.Parameters("pnascimento").Value = dtr.GetDateTime(1)
                        End If
                        cmdDependentes.Parameters("pecivil").Value = dtr.GetInt32(2)
                        cmdDependentes.Parameters("psexo").Value = dtr.GetString(3)
                        If IsDBNull(dtr.GetValue(4)) Then
                            cmdDependentes.Parameters("pdtinclusao").Value = DBNull.Value
                        Else
                            cmdDependentes.Parameters("pdtinclusao").Value = dtr.GetDateTime(4)
                        End If
                        If IsDBNull(dtr.GetValue(5)) Then
                            cmdDependentes.Parameters("pdtiniciovig").Value = DBNull.Value
                        Else
                            cmdDependentes.Parameters("pdtiniciovig").Value = dtr.GetDateTime(5)
                        End If
                        If IsDBNull(dtr.GetValue(6)) Then
                            cmdDependentes.Parameters("pdtexclusao").Value = DBNull.Value
                        Else
                            cmdDependentes.Parameters("pdtexclusao").Value = dtr.GetDateTime(6)
                        End If
                        If IsDBNull(dtr.GetValue(7)) Then
                            cmdDependentes.Parameters("pdtfinalvig").Value = DBNull.Value
                        Else
                            cmdDependentes.Parameters("pdtfinalvig").Value = dtr.GetDateTime(7)
                        End If
                        cmdDependentes.Parameters("pstatus").Value = dtr.GetString(8)
                        cmdDependentes.Parameters("prelacao").Value = dtr.GetInt32(9)
                        cmdDependentes.Parameters("pnomemae").Value = dtr.GetString(10)
                        ' GetValue passes the value through unchanged, null included, and it is
                        ' bound as Single.
                        cmdDependentes.Parameters("pvalor").Value = dtr.GetValue(11)
                        cmdDependentes.ExecuteNonQuery()
                    Loop
                    Finally
                        dtr.Close()
                    End Try
                End If

                ' Same pattern as the dependents: read the source item's movements and insert each
                ' one under the new item key.
                If chkMovimento.Checked Then

                    Dim dtr As OleDb.OleDbDataReader

                    cmdMvt.CommandText = "select datamovimento,descricaomovimento from seg_movimento where chaveitem=@pchaveitem"
                    If Not cmdMvt.Parameters.Contains("pchaveitem") Then
                        cmdMvt.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
                    End If
                    cmdMvt.Parameters("pchaveitem").Value = tbItens.Rows(I).Item("chaveitem")

                    dtr = cmdMvt.ExecuteReader
                    Try

                    cmdMovimento.Parameters("pchaveitem").Value = wn_auxchaveitem
                    Do While dtr.Read
                        ' Neither column is null-checked, so a null date or description raises an
                        ' exception and rolls back the copy.
                        cmdMovimento.Parameters("pdatamovimento").Value = dtr.GetDateTime(0)
                        cmdMovimento.Parameters("pdescricaomovimento").Value = dtr.GetString(1)
                        cmdMovimento.ExecuteNonQuery()
                    Loop
                    Finally
                        dtr.Close()
                    End Try

                End If

                ' Same pattern again for beneficiaries. Only the birth date is null-checked, and
                ' the percentage is passed through with GetValue into a VarChar parameter.
                If chkBeneficiarios.Checked Then

                    Dim dtr As OleDb.OleDbDataReader

                    cmdBnf.CommandText = "select beneficiario,nascimento,relacao,percentual from seg_beneficiarios where chaveitem=@pchaveitem"
                    If Not cmdBnf.Parameters.Contains("pchaveitem") Then
                        cmdBnf.Parameters.Add("pchaveitem", OleDb.OleDbType.Integer)
                    End If
                    cmdBnf.Parameters("pchaveitem").Value = tbItens.Rows(I).Item("chaveitem")

                    dtr = cmdBnf.ExecuteReader
                    Try

                    cmdBeneficiarios.Parameters("pchaveitem").Value = wn_auxchaveitem
                    Do While dtr.Read
                        cmdBeneficiarios.Parameters("pbeneficiario").Value = dtr.GetString(0)
                        If IsDBNull(dtr.GetValue(1)) Then
                            cmdBeneficiarios.Parameters("pnascimento").Value = DBNull.Value
                        Else
                            cmdBeneficiarios.Parameters("pnascimento").Value = dtr.GetDateTime(1)
                        End If
                        cmdBeneficiarios.Parameters("prelacao").Value = dtr.GetInt32(2)
                        cmdBeneficiarios.Parameters("ppercentual").Value = dtr.GetValue(3)

                        cmdBeneficiarios.ExecuteNonQuery()
                    Loop
                    Finally
                        dtr.Close()
                    End Try
                End If

            Next I

            tbItens = Nothing

            ' Commits the folder, proposal, items and all chosen child rows together.
            wt_transacao.Commit()
            If wl_conexao Then
                cn.Close()
            End If
            ' Assigning the function name sets the return value without leaving the method.
            duplica_proposta = True

        Catch ex As Exception
            ' Undoes every insert made so far. The connection is closed if it is open, even when
            ' it was already open before this method ran.
            wt_transacao.Rollback()
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            ' Err is filled by the Catch in VB, so its description and number describe the
            ' exception just caught.
            mensagem_erro(Err.Description, Err.Number)
            duplica_proposta = False
        End Try
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes the form without copying anything, and wl_confirmanivel2 is left untouched.
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name to the help form through the shared wc_formhelp before showing
        ' it.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
