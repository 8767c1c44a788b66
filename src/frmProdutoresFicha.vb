Imports System.Data.OleDb

Public Class frmProdutoresFicha

    ' wn_codaux holds the producer's codprod, or 0 for a new one (set by frmProdutores).
    Private Sub frmProdutoresFicha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These defaults stay in place for a new producer and for any field that the loaded row
        ' leaves empty.
        cmbPessoa.SelectedIndex = 0
        calPorcentagem.Value = 0D
        ' Contacts are loaded before the new-record check, so this also runs for a new producer,
        ' with code 0.
        carrega_contatos(DsetCadastro, "produtor", "codprod", wn_codaux)
        If wn_codaux = 0 Then
            Me.Text = "Produtores - Ficha (Novo)"
            Exit Sub
        End If
        Me.ProdutoresTableAdapter.Connection = cn
        Me.ProdutoresTableAdapter.Fill_codprod(Me.DsetCadastro.produtores, wn_codaux)
        ' If no producer has this code, the fields keep their defaults and the form still opens in
        ' edit mode.
        If DsetCadastro.produtores.Rows.Count = 0 Then Exit Sub
        With DsetCadastro.produtores.Rows(0)
            txtNome.Text = .Item("nome").ToString
            txtNomeCompleto.Text = .Item("nomecompleto").ToString
            ' Only "J" selects index 1; any other value leaves index 0, which is saved back as
            ' "F".
            If .Item("pessoa").ToString = "J" Then cmbPessoa.SelectedIndex = 1
            txtCPF.Text = .Item("cpf").ToString
            txtCNPJ.Text = .Item("cnpj").ToString
            ' A null percentage leaves the calculator at 0.
            If Not IsDBNull(.Item("porcentagem")) Then calPorcentagem.Value = .Item("porcentagem")
            memObs.Text = .Item("obs").ToString
        End With
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtNome.Text) = "" Then
            mensagem("Informe o nome do produtor.")
            txtNome.Focus()
            Exit Sub
        End If
        ' CPF and CNPJ are optional; each is checked only when it is not blank.
        If Trim(txtCPF.Text) <> "" AndAlso Not Valida_CPF(txtCPF.Text) Then
            mensagem("CPF inválido.")
            txtCPF.Focus()
            Exit Sub
        End If
        If Trim(txtCNPJ.Text) <> "" AndAlso Not Valida_CNPJ(txtCNPJ.Text) Then
            mensagem("CNPJ inválido.")
            txtCNPJ.Focus()
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        Dim tr As OleDbTransaction = Nothing
        ' Starts as the edited code; for an insert it is replaced by the new codprod read after
        ' the insert, so contacts are saved under the right producer.
        Dim wn_codigo As Integer = wn_codaux
        cm.Connection = cn
        Try
            abrir_cn()
            If wn_codaux = 0 Then
                ' New producers get corretora fixed at '0' and an ordem one past the current
                ' maximum.
                cm.CommandText = "insert into produtores (nome,nomecompleto,pessoa,cpf,cnpj,porcentagem,obs,corretora,ordem) values (@pnome,@pnomecompleto,@ppessoa,@pcpf,@pcnpj,@pporcentagem,@pobs,'0',@pordem)"
            Else
                cm.CommandText = "update produtores set nome=@pnome,nomecompleto=@pnomecompleto,pessoa=@ppessoa,cpf=@pcpf,cnpj=@pcnpj,porcentagem=@pporcentagem,obs=@pobs where codprod=@pcodprod"
            End If
            ' OleDb binds by position, so these parameters are added in the order of the
            ' placeholders; pordem or pcodprod comes last for the same reason.
            cm.Parameters.Add("pnome", OleDbType.VarChar).Value = Trim(txtNome.Text)
            cm.Parameters.Add("pnomecompleto", OleDbType.VarChar).Value = Trim(txtNomeCompleto.Text)
            cm.Parameters.Add("ppessoa", OleDbType.VarChar).Value = IIf(cmbPessoa.SelectedIndex = 1, "J", "F")
            cm.Parameters.Add("pcpf", OleDbType.VarChar).Value = Trim(txtCPF.Text)
            cm.Parameters.Add("pcnpj", OleDbType.VarChar).Value = Trim(txtCNPJ.Text)
            cm.Parameters.Add("pporcentagem", OleDbType.Single).Value = calPorcentagem.Value
            cm.Parameters.Add("pobs", OleDbType.VarChar).Value = memObs.Text
            If wn_codaux = 0 Then
                Dim cmMaxOrdem As New OleDbCommand
                cmMaxOrdem.Connection = cn
                ' Runs before BeginTransaction, because on an OleDb connection with a pending
                ' transaction every command must carry that transaction. Example: max 7 gives
                ' ordem 8, and an empty table (null) gives 1.
                cmMaxOrdem.CommandText = "select max(ordem) from produtores"
                Dim wo_max As Object = cmMaxOrdem.ExecuteScalar
                cm.Parameters.Add("pordem", OleDbType.Integer).Value = IIf(IsDBNull(wo_max), 0, wo_max) + 1
            Else
                cm.Parameters.Add("pcodprod", OleDbType.Integer).Value = wn_codaux
            End If
            tr = cn.BeginTransaction
            cm.Transaction = tr
            cm.ExecuteNonQuery()
            If wn_codigo = 0 Then
                ' cm still carries the transaction, so the max(codprod) read sees the row just
                ' inserted; its parameters are cleared first because the new text has none.
                cm.Parameters.Clear()
                cm.CommandText = "select max(codprod) from produtores"
                wn_codigo = cm.ExecuteScalar
            End If
            ' grava_contatos receives cm, which carries the transaction, so the producer and its
            ' contacts are committed together.
            grava_contatos(cm, DsetCadastro, "produtor", "codprod", wn_codigo)
            tr.Commit()
            cn.Close()
            ' wl_confirma becomes True only after the commit succeeds.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' tr is still Nothing if the failure came before BeginTransaction, such as in abrir_cn
            ' or the ordem query, so there is nothing to roll back.
            If tr IsNot Nothing Then tr.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirEndereco.Click
        ' "I" and "A" select include or alter; each contact kind has its own table and grid:
        ' addresses with GridView1, phones with GridView2, internet with GridView3.
        endereco_contato(DsetCadastro.enderecosprodutor, GridView1, "I")
    End Sub

    Private Sub cmdAlterarEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarEndereco.Click
        endereco_contato(DsetCadastro.enderecosprodutor, GridView1, "A")
    End Sub

    Private Sub cmdExcluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirEndereco.Click
        ' The column name and wording passed here are the ones used for this contact kind's row.
        exclui_contato(DsetCadastro.enderecosprodutor, GridView1, "endereco_completo", "o endereço")
    End Sub

    Private Sub cmdIncluirTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirTelefone.Click
        telefone_contato(DsetCadastro.fonesprodutor, GridView2, "I")
    End Sub

    Private Sub cmdAlterarTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarTelefone.Click
        telefone_contato(DsetCadastro.fonesprodutor, GridView2, "A")
    End Sub

    Private Sub cmdExcluirTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirTelefone.Click
        exclui_contato(DsetCadastro.fonesprodutor, GridView2, "telefone", "o telefone")
    End Sub

    Private Sub cmdIncluirInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirInternet.Click
        internet_contato(DsetCadastro.internetprodutor, GridView3, "I")
    End Sub

    Private Sub cmdAlterarInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarInternet.Click
        internet_contato(DsetCadastro.internetprodutor, GridView3, "A")
    End Sub

    Private Sub cmdExcluirInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirInternet.Click
        exclui_contato(DsetCadastro.internetprodutor, GridView3, "internet", "o contato via internet")
    End Sub

    Private Sub RepositoryItemCheckEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.EditValueChanged
        ' Editing the check column of the address grid passes that table and grid to marca_padrao;
        ' the internet grid does the same below.
        marca_padrao(DsetCadastro.enderecosprodutor, GridView1)
    End Sub

    Private Sub RepositoryItemCheckEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit2.EditValueChanged
        marca_padrao(DsetCadastro.internetprodutor, GridView3)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp is set before frmHelp is shown, and it carries this form's trimmed name.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
