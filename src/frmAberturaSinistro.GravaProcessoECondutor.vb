' Saves a claim process and its condutor data from this form, and fills the condutor fields from
' the insured's record. cmdConfirma_Click validates the CPF, asks for confirmation and builds one
' command for the process row and separate commands for the sinistro_prejuizo and
' sinistro_terceiros child rows. It then runs them all in one OleDb transaction in a fixed order:
' the process row first, then either the removal of old child rows (update) or the read of the new
' key (insert), then the child inserts. The mode comes from the shared wc_auxoperacao, the keys
' from wn_chavesinistro and related fields, and success is reported through wl_confirma before the
' form disposes itself. condutor_segurado copies the insured's personal data from the first
' "cabec" row, and two handlers call it.
Imports DevExpress.XtraExport
Imports System.Data.OleDb
Imports DAO


Partial Public Class frmAberturaSinistro
    Inherits System.Windows.Forms.Form

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' A CPF is checked only when something was typed; the mask's bare separators or an empty
        ' text both count as blank, so a process can be saved with no CPF.
        If mskCPF.Text <> "   .   .   -" And mskCPF.Text <> "" Then
            If Valida_CPF(mskCPF.Text) = False Then
                mensagem("CPF do condutor inválido.")
                mskCPF.Focus()
                Exit Sub
            End If
        End If

        ' Answering No leaves the form open with nothing built or written.
        If MsgBox("Confirma gravação do processo ?", MsgBoxStyle.YesNo, "Salvar") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim cmd_processo As New OleDbCommand
        cmd_processo.Connection = cn
        ' "I" selects the insert statement and every other value selects the update. The update's
        ' key parameter is added and filled only for "A", which is the value the update path is
        ' built around.
        If wc_auxoperacao = "I" Then
            'Insert
            cmd_processo.CommandText = "insert into sinistro_processo (status,chaveproposta,chaveitem,dtsinistro,naturezasinistro,avisosinistro,vistoriasinistro,obssinistro,dtaviso,horasinistro,numerobo,localbo,optculpado,optguincho,localsinistro,descrsinistro,danossinistro,co_codrelacao,co_nome,co_cnh,co_validade,co_categoria,co_nascimento,co_ecivil,co_sexo,co_fones,codoficina,contatooficina,impactobonus,numdoc,emissaorg,orgaorg,mskcpf,codtipoendereco,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado) values (@pstatus,@pchaveproposta,@pchaveitem,@pdtsinistro,@pnaturezasinistro,@pavisosinistro,@pvistoriasinistro,@pobssinistrodtaviso,@pdtaviso,@phorasinistro,@pnumerobo,@plocalbo,@poptculpado,@poptguincho,@plocalsinistro,@pdescrsinistro,@pdanossinistro,@pco_codrelacao,@pco_nome,@pco_cnh,@pco_validade,@pco_categoria,@pco_nascimento,@pco_ecivil,@pco_sexo,@pco_fones,@pcodoficina,@pcontatooficina,@pimpactobonus,@pnumdoc,@pemissaorg,@porgaorg,@pmskcpf,@pcodtipoendereco,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado)"
        Else
            'Update
            cmd_processo.CommandText = "update sinistro_processo set status=@pstatus,chaveproposta=@pchaveproposta,chaveitem=@pchaveitem,dtsinistro=@pdtsinistro,naturezasinistro=@pnaturezasinistro,avisosinistro=@pavisosinistro,vistoriasinistro=@pvistoriasinistro,obssinistro=@pobssinistro,dtaviso=@pdtaviso,horasinistro=@phorasinistro,numerobo=@pnumerobo,localbo=@plocalbo,optculpado=@poptculpado,optguincho=@poptguincho,localsinistro=@plocalsinistro,descrsinistro=@pdescrsinistro,danossinistro=@pdanossinistro,co_codrelacao=@pco_codrelacao,co_nome=@pco_nome,co_cnh=@pco_cnh,co_validade=@pco_validade,co_categoria=@pco_categoria,co_nascimento=@pco_nascimento,co_ecivil=@pco_ecivil,co_sexo=@pco_sexo,co_fones=@pco_fones,codoficina=@pcodoficina,contatooficina=@pcontatooficina,impactobonus=@pimpactobonus,numdoc=@pnumdoc,emissaorg=@pemissaorg,orgaorg=@porgaorg,mskcpf=@pmskcpf,codtipoendereco=@pcodtipoendereco,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado where chavesinistro=@pchavesinistro"
        End If
        ' OleDb binds parameters by position, not by name, so the order of these Add calls must
        ' match the order of the placeholders in both statements above. A reordered or missing Add
        ' shifts every value after it into the wrong column.
        cmd_processo.Parameters.Add("pstatus", OleDbType.Integer)
        cmd_processo.Parameters.Add("pchaveproposta", OleDbType.Integer)
        cmd_processo.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmd_processo.Parameters.Add("pdtsinistro", OleDbType.Date)
        cmd_processo.Parameters.Add("pnaturezasinistro", OleDbType.Integer)
        cmd_processo.Parameters.Add("pavisosinistro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pvistoriasinistro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pobssinistro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pdtaviso", OleDbType.Date)
        cmd_processo.Parameters.Add("phorasinistro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pnumerobo", OleDbType.VarChar)
        cmd_processo.Parameters.Add("plocalbo", OleDbType.VarChar)
        cmd_processo.Parameters.Add("poptculpado", OleDbType.VarChar)
        cmd_processo.Parameters.Add("poptguincho", OleDbType.VarChar)
        cmd_processo.Parameters.Add("plocalsinistro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pdescrsinistro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pdanossinistro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pco_codrelacao", OleDbType.Integer)
        cmd_processo.Parameters.Add("pco_nome", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pco_cnh", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pco_validade", OleDbType.Date)
        cmd_processo.Parameters.Add("pco_categoria", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pco_nascimento", OleDbType.Date)
        cmd_processo.Parameters.Add("pco_ecivil", OleDbType.Integer)
        cmd_processo.Parameters.Add("pco_sexo", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pco_fones", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pcodoficina", OleDbType.Integer)
        cmd_processo.Parameters.Add("pcontatooficina", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pimpactobonus", OleDbType.Integer)
        cmd_processo.Parameters.Add("pnumdoc", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pemissaorg", OleDbType.Date)
        cmd_processo.Parameters.Add("porgaorg", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pmskcpf", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pcodtipoendereco", OleDbType.Integer)
        cmd_processo.Parameters.Add("pcep", OleDbType.VarChar)
        cmd_processo.Parameters.Add("ptipologradouro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("plogradouro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pnumero", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pcomplemento", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pbairro", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pcidade", OleDbType.VarChar)
        cmd_processo.Parameters.Add("pestado", OleDbType.VarChar)
        ' The key is added last because chavesinistro=@pchavesinistro is the last placeholder,
        ' sitting in the update's where clause. The insert has no such placeholder.
        If wc_auxoperacao = "A" Then
            cmd_processo.Parameters.Add("pchavesinistro", OleDbType.Integer)
        End If
        ' Lookup editors pass their EditValue (the selected key), and text and date editors pass
        ' their Text or DateTime.
        cmd_processo.Parameters("pstatus").Value = cmbStatus.EditValue
        cmd_processo.Parameters("pchaveproposta").Value = wn_chavepropostasinistro
        cmd_processo.Parameters("pchaveitem").Value = wn_chaveitemsinistro
        cmd_processo.Parameters("pdtsinistro").Value = dteData.DateTime
        cmd_processo.Parameters("pnaturezasinistro").Value = cmbNatureza.EditValue
        cmd_processo.Parameters("pavisosinistro").Value = txtAviso.Text
        cmd_processo.Parameters("pvistoriasinistro").Value = txtVistoria.Text
        cmd_processo.Parameters("pobssinistro").Value = txtObs.Text
        cmd_processo.Parameters("pdtaviso").Value = dteAviso.DateTime
        cmd_processo.Parameters("phorasinistro").Value = timeSinistro.Text
        cmd_processo.Parameters("pnumerobo").Value = txtNumeroBO.Text
        cmd_processo.Parameters("plocalbo").Value = txtLocalBO.Text
        ' Select Case True takes the first radio button that is checked. If none of the three is
        ' checked, poptculpado keeps no assigned value. The same pattern is used for guincho and
        ' impactobonus below.
        Select Case True
            Case optCulpadoSegurado.Checked = True
                cmd_processo.Parameters("poptculpado").Value = "S"
            Case optCulpadoTerceiro.Checked = True
                cmd_processo.Parameters("poptculpado").Value = "T"
            Case optCulpadoIndefinido.Checked = True
                cmd_processo.Parameters("poptculpado").Value = "I"
        End Select
        Select Case True
            Case optGuinchoNao.Checked = True
                cmd_processo.Parameters("poptguincho").Value = "N"
            Case optGuinchoCia.Checked = True
                cmd_processo.Parameters("poptguincho").Value = "C"
            Case optGuinchoParticular.Checked = True
                cmd_processo.Parameters("poptguincho").Value = "P"
        End Select
        cmd_processo.Parameters("plocalsinistro").Value = txtLocalSinistro.Text
        cmd_processo.Parameters("pdescrsinistro").Value = txtDescricaoSinistro.Text
        cmd_processo.Parameters("pdanossinistro").Value = txtDanosSinistro.Text
        cmd_processo.Parameters("pco_codrelacao").Value = cmbRelacao.EditValue
        cmd_processo.Parameters("pco_nome").Value = txtCondutor.Text
        cmd_processo.Parameters("pco_cnh").Value = txtCNH.Text
        ' An empty date editor is stored as DBNull instead of the editor's DateTime, so the column
        ' stays null rather than holding a default date.
        If dteCNH.EditValue = Nothing Then
            cmd_processo.Parameters("pco_validade").Value = System.DBNull.Value
        Else
            cmd_processo.Parameters("pco_validade").Value = dteCNH.DateTime
        End If
        cmd_processo.Parameters("pco_categoria").Value = txtCategoria.Text
        If dteNascimento.EditValue = Nothing Then
            cmd_processo.Parameters("pco_nascimento").Value = System.DBNull.Value
        Else
            cmd_processo.Parameters("pco_nascimento").Value = dteNascimento.DateTime
        End If
        cmd_processo.Parameters("pco_ecivil").Value = cmbEcivil.EditValue
        ' Only a checked optMasculino yields "M"; any other state, including neither option
        ' checked, is stored as "F".
        cmd_processo.Parameters("pco_sexo").Value = IIf(optMasculino.Checked = True, "M", "F")
        cmd_processo.Parameters("pco_fones").Value = txtFonesCondutor.Text
        cmd_processo.Parameters("pcodoficina").Value = cmbOficinas.EditValue
        cmd_processo.Parameters("pcontatooficina").Value = txtContatoOficina.Text
        Select Case True
            Case optAPSegurado.Checked = True
                ' impactobonus is stored as a code: 0 for optAPSegurado, 1 for optAPTerceiro and 2
                ' for optSemIndenizacao.
                cmd_processo.Parameters("pimpactobonus").Value = 0
            Case optAPTerceiro.Checked = True
                cmd_processo.Parameters("pimpactobonus").Value = 1
            Case optSemIndenizacao.Checked = True
                cmd_processo.Parameters("pimpactobonus").Value = 2
        End Select
        cmd_processo.Parameters("pnumdoc").Value = txtNumdoc.Text
        ' IIf returns Object, so DBNull.Value and a DateTime can both flow into the same
        ' parameter. Both branches are evaluated, but reading DateTime on an empty editor does no
        ' harm here.
        cmd_processo.Parameters("pemissaorg").Value = IIf(dteEmissaoRG.EditValue = Nothing, System.DBNull.Value, dteEmissaoRG.DateTime)
        cmd_processo.Parameters("porgaorg").Value = txtOrgaodoc.Text
        cmd_processo.Parameters("pmskcpf").Value = mskCPF.Text

        ' The grid's row count decides whether an address exists. With no rows, the address goes
        ' out as tipo 0 and empty strings. Otherwise the first row of DsetCliente.enderecoscliente
        ' is copied, not the grid's focused row.
        If GridView4.RowCount = 0 Then
            cmd_processo.Parameters("pcodtipoendereco").Value = 0
            cmd_processo.Parameters("pcep").Value = ""
            cmd_processo.Parameters("ptipologradouro").Value = ""
            cmd_processo.Parameters("plogradouro").Value = ""
            cmd_processo.Parameters("pnumero").Value = ""
            cmd_processo.Parameters("pcomplemento").Value = ""
            cmd_processo.Parameters("pbairro").Value = ""
            cmd_processo.Parameters("pcidade").Value = ""
            cmd_processo.Parameters("pestado").Value = ""
        Else
            With DsetCliente.enderecoscliente.Rows(0)
                cmd_processo.Parameters("pcodtipoendereco").Value = .Item("codtipoendereco")
                cmd_processo.Parameters("pcep").Value = .Item("cep")
                cmd_processo.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                cmd_processo.Parameters("plogradouro").Value = .Item("logradouro")
                cmd_processo.Parameters("pnumero").Value = .Item("numero")
                cmd_processo.Parameters("pcomplemento").Value = .Item("complemento")
                cmd_processo.Parameters("pbairro").Value = .Item("bairro")
                cmd_processo.Parameters("pcidade").Value = .Item("cidade")
                cmd_processo.Parameters("pestado").Value = .Item("estado")
            End With
        End If

        ' The key is filled only in "A" mode, where wn_chavesinistro already identifies the
        ' process being updated.
        If wc_auxoperacao = "A" Then
            cmd_processo.Parameters("pchavesinistro").Value = wn_chavesinistro
        End If


        ' The sinistro_prejuizo delete runs only on the update path. It clears the old coverage
        ' rows so the loop below rewrites the whole set. Its key is bound now, before the
        ' transaction, from the current wn_chavesinistro.
        Dim cmd_excprejuizo As New OleDbCommand
        cmd_excprejuizo.Connection = cn
        cmd_excprejuizo.CommandText = "delete from sinistro_prejuizo where chavesinistro=@pchavesinistro"
        cmd_excprejuizo.Parameters.Add("pchavesinistro", OleDbType.Integer)
        cmd_excprejuizo.Parameters("pchavesinistro").Value = wn_chavesinistro

        ' The same command is reused for every qualifying coverage row; only the parameter values
        ' change between executions.
        Dim cmd_insprejuizo As New OleDbCommand
        cmd_insprejuizo.Connection = cn
        cmd_insprejuizo.CommandText = "insert into sinistro_prejuizo (chavesinistro,codramo,chaveitem,chavecobertura,sinistro,franquia,prejuizo) values (@pchavesinistro,@pcodramo,@pchaveitem,@pchavecobertura,@psinistro,@pfranquia,@pprejuizo)"
        cmd_insprejuizo.Parameters.Add("pchavesinistro", OleDbType.Integer)
        cmd_insprejuizo.Parameters.Add("pcodramo", OleDbType.Integer)
        cmd_insprejuizo.Parameters.Add("pchaveitem", OleDbType.Integer)
        cmd_insprejuizo.Parameters.Add("pchavecobertura", OleDbType.Integer)
        cmd_insprejuizo.Parameters.Add("psinistro", OleDbType.Integer)
        cmd_insprejuizo.Parameters.Add("pfranquia", OleDbType.Single)
        cmd_insprejuizo.Parameters.Add("pprejuizo", OleDbType.Double)

        ' This command is run only after an insert, to get the key that the child rows need.
        Dim cmd_identity As New OleDbCommand
        cmd_identity.Connection = cn
        cmd_identity.CommandText = "select @@identity"

        ' The third-party insert is reused for each row of sinistro_terceiros1. Its parameter
        ' order must match the column list, as with the process command.
        Dim cmd_insterceiros As New OleDbCommand
        cmd_insterceiros.Connection = cn
        cmd_insterceiros.CommandText = "insert into sinistro_terceiros (chavesinistro,nome,veiculo,fones,codcor,placa,codseg,descricao,danos,codoficina,contato,aviso,status) values (@pchavesinistro,@pnome,@pveiculo,@pfones,@pcodcor,@pplaca,@pcodseg,@pdescricao,@pdanos,@pcodoficina,@pcontato,@paviso,@pstatus)"
        cmd_insterceiros.Parameters.Add("pchavesinistro", OleDbType.Integer)
        cmd_insterceiros.Parameters.Add("pnome", OleDbType.VarChar)
        cmd_insterceiros.Parameters.Add("pveiculo", OleDbType.VarChar)
        cmd_insterceiros.Parameters.Add("pfones", OleDbType.VarChar)
        cmd_insterceiros.Parameters.Add("pcodcor", OleDbType.Integer)
        cmd_insterceiros.Parameters.Add("pplaca", OleDbType.VarChar)
        cmd_insterceiros.Parameters.Add("pcodseg", OleDbType.Integer)
        cmd_insterceiros.Parameters.Add("pdescricao", OleDbType.VarChar)
        cmd_insterceiros.Parameters.Add("pdanos", OleDbType.VarChar)
        cmd_insterceiros.Parameters.Add("pcodoficina", OleDbType.Integer)
        cmd_insterceiros.Parameters.Add("pcontato", OleDbType.VarChar)
        cmd_insterceiros.Parameters.Add("paviso", OleDbType.VarChar)
        cmd_insterceiros.Parameters.Add("pstatus", OleDbType.Integer)

        ' Like the prejuizo delete, this runs only on update, so the third-party rows are replaced
        ' as a whole set rather than merged.
        Dim cmd_excterceiros As New OleDbCommand
        cmd_excterceiros.Connection = cn
        cmd_excterceiros.CommandText = "delete from sinistro_terceiros where chavesinistro=@pchavesinistro"
        cmd_excterceiros.Parameters.Add("pchavesinistro", OleDbType.Integer)
        cmd_excterceiros.Parameters("pchavesinistro").Value = wn_chavesinistro

        ' If the connection cannot be opened, the error routine runs and the sub returns before
        ' any transaction starts, so nothing is written.
        Try
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' OleDb requires each command on a connection with a pending transaction to carry that
        ' transaction. Every command is attached before the first execution, so all writes commit
        ' or roll back together.
        Dim tran As OleDb.OleDbTransaction
        tran = cn.BeginTransaction
        cmd_processo.Transaction = tran
        cmd_identity.Transaction = tran
        cmd_insterceiros.Transaction = tran
        cmd_excterceiros.Transaction = tran
        cmd_excprejuizo.Transaction = tran
        cmd_insprejuizo.Transaction = tran
        Try
            ' The process row is written first so that, on insert, @@identity then returns its key
            ' before any child row needs it.
            cmd_processo.ExecuteNonQuery()
            If wc_auxoperacao = "A" Then
                cmd_excterceiros.ExecuteNonQuery()
                cmd_excprejuizo.ExecuteNonQuery()
            Else
                ' This takes the key generated by this connection's insert, read inside the same
                ' transaction right after the insert.
                wn_chavesinistro = cmd_identity.ExecuteScalar
            End If

            Dim i As Integer
            ' A coverage row is saved when it is marked affected, or when it has a nonzero loss or
            ' deductible. For example, afetada False, prejuizo 0 and franquia 150 is saved with
            ' sinistro 0 and franquia 150. A row with afetada False and both amounts 0 is skipped.
            For i = 0 To DsSinistro.coberturas.Rows.Count - 1
                If DsSinistro.coberturas.Rows(i).Item("afetada") = True Or DsSinistro.coberturas.Rows(i).Item("prejuizo") <> 0 Or DsSinistro.coberturas.Rows(i).Item("franquia") <> 0 Then
                    ' The key is set on every iteration because on insert it is known only after
                    ' the identity read, inside this transaction.
                    cmd_insprejuizo.Parameters("pchavesinistro").Value = wn_chavesinistro
                    cmd_insprejuizo.Parameters("pcodramo").Value = DsSinistro.coberturas.Rows(i).Item("codramo")
                    cmd_insprejuizo.Parameters("pchaveitem").Value = DsSinistro.coberturas.Rows(i).Item("chaveitem")
                    cmd_insprejuizo.Parameters("pchavecobertura").Value = DsSinistro.coberturas.Rows(i).Item("chavecobertura")
                    ' The affected flag is stored as an integer: 1 when afetada is True, 0
                    ' otherwise.
                    cmd_insprejuizo.Parameters("psinistro").Value = IIf(DsSinistro.coberturas.Rows(i).Item("afetada") = True, 1, 0)
                    cmd_insprejuizo.Parameters("pfranquia").Value = DsSinistro.coberturas.Rows(i).Item("franquia")
                    cmd_insprejuizo.Parameters("pprejuizo").Value = DsSinistro.coberturas.Rows(i).Item("prejuizo")
                    cmd_insprejuizo.ExecuteNonQuery()
                End If
            Next

            Dim row_sinterceiros As DataRow
            ' Every third-party row in the dataset is inserted, with no filter. Together with the
            ' delete on update, this makes the table mirror sinistro_terceiros1 for this process.
            For Each row_sinterceiros In DsSinistro.sinistro_terceiros1.Rows
                cmd_insterceiros.Parameters("pchavesinistro").Value = wn_chavesinistro
                cmd_insterceiros.Parameters("pnome").Value = row_sinterceiros.Item("nome")
                cmd_insterceiros.Parameters("pveiculo").Value = row_sinterceiros.Item("veiculo")
                cmd_insterceiros.Parameters("pfones").Value = row_sinterceiros.Item("fones")
                cmd_insterceiros.Parameters("pcodcor").Value = row_sinterceiros.Item("codcor")
                cmd_insterceiros.Parameters("pplaca").Value = row_sinterceiros.Item("placa")
                cmd_insterceiros.Parameters("pcodseg").Value = row_sinterceiros.Item("codseg")
                cmd_insterceiros.Parameters("pdescricao").Value = row_sinterceiros.Item("descricao")
                cmd_insterceiros.Parameters("pdanos").Value = row_sinterceiros.Item("danos")
                cmd_insterceiros.Parameters("pcodoficina").Value = row_sinterceiros.Item("codoficina")
                cmd_insterceiros.Parameters("pcontato").Value = row_sinterceiros.Item("contato")
                cmd_insterceiros.Parameters("paviso").Value = row_sinterceiros.Item("aviso")
                cmd_insterceiros.Parameters("pstatus").Value = row_sinterceiros.Item("status")
                cmd_insterceiros.ExecuteNonQuery()
            Next

            ' Once the commit succeeds, the connection is closed and wl_confirma is set True so
            ' the caller can tell the save completed. Then the form disposes itself.
            tran.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            tran.Rollback()
            erro_comum()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the possible-condutor list modally; nothing here reads a result from it.
    ''' </summary>
    Private Sub cmdCondutores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCondutores.Click
        frmPossiveisCondutores.ShowDialog()
    End Sub

    Private Sub cmbRelacao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' wl_primeira suppresses the autofill while it is True. Relação index 0 fills the condutor
        ' from the insured only if no condutor name was typed yet, so existing input is not
        ' overwritten.
        If wl_primeira = False Then
            If cmbRelacao.ItemIndex = 0 And txtCondutor.Text = "" Then
                Call condutor_segurado()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the insured's data into the condutor fields only when the first "cabec" row has
    ''' pessoa "F". For any other value no field changes. Fields that are DBNull are skipped and
    ''' keep their current control values. nome, ecivil and sexo are read without a DBNull check.
    ''' The phones come from the shared wc_fones rather than from the row. The function returns True
    ''' on every path that completes.
    ''' </summary>
    Public Function condutor_segurado()
        With ds.Tables("cabec").Rows(0)
            If .Item("pessoa") = "F" Then
                txtCondutor.Text = .Item("nome")
                If Not IsDBNull(.Item("nascimento")) Then
                    dteNascimento.DateTime = .Item("nascimento")
                End If
                cmbEcivil.EditValue = .Item("ecivil")
                ' Any sexo value other than "M" selects the feminine option.
                If .Item("sexo") = "M" Then
                    optMasculino.Checked = True
                Else
                    optFeminino.Checked = True
                End If
                If Not IsDBNull(.Item("numerocnh")) Then
                    txtCNH.Text = Trim(.Item("numerocnh"))
                End If
                If Not IsDBNull(.Item("validadecnh")) Then
                    dteCNH.DateTime = .Item("validadecnh")
                End If
                If Not IsDBNull(.Item("categoriacnh")) Then
                    txtCategoria.Text = Trim(.Item("categoriacnh"))
                End If
                If Not IsDBNull(.Item("numdoc")) Then
                    txtNumdoc.Text = Trim(.Item("numdoc"))
                End If
                If Not IsDBNull(.Item("datadoc")) Then
                    dteEmissaoRG.DateTime = .Item("datadoc")
                End If
                If Not IsDBNull(.Item("orgaodoc")) Then
                    txtOrgaodoc.Text = Trim(.Item("orgaodoc"))
                End If
                If Not IsDBNull(.Item("cpf")) Then
                    mskCPF.Text = .Item("cpf")
                End If
                txtFonesCondutor.Text = wc_fones
            End If
        End With
        Return True
    End Function

    ''' <summary>
    ''' Sets relação to 0 and then fills the condutor from the insured. Unlike the index-change
    ''' path, this does not require an empty condutor name, so it overwrites what was typed wherever
    ''' the insured's row has a value.
    ''' </summary>
    Private Sub cmdProprio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProprio.Click
        cmbRelacao.EditValue = 0
        Call condutor_segurado()
    End Sub
End Class
