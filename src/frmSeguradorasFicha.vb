Imports System.Data.OleDb

''' <summary>
''' The two other insurer screens open the connection only inside their save path, so this form
''' reads the record through the shared connection cn and writes its contacts with the same command
''' that holds the save transaction.
''' </summary>
Public Class frmSeguradorasFicha

    ' wn_codaux holds the insurer's codseg, or 0 for a new one (set by frmSeguradoras).
    Private Sub frmSeguradorasFicha_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Contacts are loaded before the branch on wn_codaux, so carrega_contatos runs for a new
        ' insurer (code 0) as well as for an existing one.
        carrega_contatos(DsetCadastro, "seguradora", "codseg", wn_codaux)
        If wn_codaux = 0 Then
            Me.Text = "Seguradoras - Ficha (Nova)"
            Exit Sub
        End If
        ' The adapter is pointed at the shared connection cn before filling, so the record is read
        ' through the same connection the save later uses.
        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill_codseg(Me.DsetCadastro.seguradoras, wn_codaux)
        ' When no row matches the code, the text boxes keep their designer values and the form
        ' stays open as an edit of that code.
        If DsetCadastro.seguradoras.Rows.Count = 0 Then Exit Sub
        With DsetCadastro.seguradoras.Rows(0)
            txtDescricao.Text = .Item("descricao").ToString
            txtRazao.Text = .Item("razao").ToString
            txtCNPJ.Text = .Item("cnpj").ToString
            memObs.Text = .Item("obs").ToString
        End With
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Only the name is required, and Trim makes an all-blank name count as empty.
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Informe o nome da seguradora.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' The CNPJ is optional, so Valida_CNPJ is called only when something other than blanks was
        ' typed.
        If Trim(txtCNPJ.Text) <> "" AndAlso Not Valida_CNPJ(txtCNPJ.Text) Then
            mensagem("CNPJ inválido.")
            txtCNPJ.Focus()
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        Dim tr As OleDbTransaction = Nothing
        ' wn_codigo starts as the code being edited and is replaced after an insert, so
        ' grava_contatos always receives the key of the saved row.
        Dim wn_codigo As Integer = wn_codaux
        cm.Connection = cn
        ' The insurer's own row is excluded by codseg. For a new insurer pcodseg is 0, so any
        ' existing row with the same trimmed name blocks the save.
        cm.CommandText = "select top 1 codseg from seguradoras where descricao=@pdescricao and codseg<>@pcodseg"
        cm.Parameters.Add("pdescricao", OleDbType.VarChar).Value = Trim(txtDescricao.Text)
        cm.Parameters.Add("pcodseg", OleDbType.Integer).Value = wn_codaux
        Try
            abrir_cn()
            ' ExecuteScalar gives Nothing when no row matches, and the extra DBNull test covers a
            ' null value.
            Dim wo_existe As Object = cm.ExecuteScalar
            If Not IsNothing(wo_existe) AndAlso Not IsDBNull(wo_existe) Then
                ' The connection is closed here because this early exit skips the close after the
                ' commit.
                cn.Close()
                mensagem("Seguradora já cadastrada.")
                Exit Sub
            End If
            ' OleDb binds parameters by position, so the old ones are removed and each statement
            ' below adds its own in placeholder order.
            cm.Parameters.Clear()
            If wn_codaux = 0 Then
                ' The next display order is read before the transaction starts. On an empty table
                ' max gives DBNull, so the first insurer gets ordem 1; with a highest ordem of 7
                ' the new one gets 8.
                cm.CommandText = "select max(ordem) from seguradoras"
                Dim wo_max As Object = cm.ExecuteScalar
                ' tipocalculo 'P' and codigosusep '00000' are fixed starting values for every new
                ' insurer.
                cm.CommandText = "insert into seguradoras (descricao,razao,cnpj,obs,tipocalculo,codigosusep,ordem) values (@pdescricao,@prazao,@pcnpj,@pobs,'P','00000',@pordem)"
                cm.Parameters.Add("pdescricao", OleDbType.VarChar).Value = Trim(txtDescricao.Text)
                cm.Parameters.Add("prazao", OleDbType.VarChar).Value = Trim(txtRazao.Text)
                cm.Parameters.Add("pcnpj", OleDbType.VarChar).Value = Trim(txtCNPJ.Text)
                cm.Parameters.Add("pobs", OleDbType.VarChar).Value = memObs.Text
                cm.Parameters.Add("pordem", OleDbType.Integer).Value = IIf(IsDBNull(wo_max), 0, wo_max) + 1
            Else
                cm.CommandText = "update seguradoras set descricao=@pdescricao,razao=@prazao,cnpj=@pcnpj,obs=@pobs where codseg=@pcodseg"
                cm.Parameters.Add("pdescricao", OleDbType.VarChar).Value = Trim(txtDescricao.Text)
                cm.Parameters.Add("prazao", OleDbType.VarChar).Value = Trim(txtRazao.Text)
                cm.Parameters.Add("pcnpj", OleDbType.VarChar).Value = Trim(txtCNPJ.Text)
                cm.Parameters.Add("pobs", OleDbType.VarChar).Value = memObs.Text
                cm.Parameters.Add("pcodseg", OleDbType.Integer).Value = wn_codaux
            End If
            ' Only the insert or update and the contact writes run inside the transaction; the
            ' duplicate check and the max(ordem) read happen before it.
            tr = cn.BeginTransaction
            cm.Transaction = tr
            cm.ExecuteNonQuery()
            If wn_codigo = 0 Then
                cm.Parameters.Clear()
                ' The new code is taken as the largest codseg in the table, read on the same
                ' transaction right after the insert.
                cm.CommandText = "select max(codseg) from seguradoras"
                wn_codigo = cm.ExecuteScalar
            End If
            ' grava_contatos receives the command that already carries the transaction, so contact
            ' rows are committed or rolled back together with the insurer row.
            grava_contatos(cm, DsetCadastro, "seguradora", "codseg", wn_codigo)
            tr.Commit()
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' tr is still Nothing when the error comes before BeginTransaction, as in the
            ' duplicate check or the max(ordem) read, so a rollback is attempted only once a
            ' transaction exists.
            If tr IsNot Nothing Then tr.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirEndereco.Click
        ' Each table is always passed with its own grid: addresses with GridView1, phones with
        ' GridView2 and internet contacts with GridView3. "I" and "A" select the helper's mode.
        endereco_contato(DsetCadastro.enderecosseguradora, GridView1, "I")
    End Sub

    Private Sub cmdAlterarEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarEndereco.Click
        endereco_contato(DsetCadastro.enderecosseguradora, GridView1, "A")
    End Sub

    Private Sub cmdExcluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirEndereco.Click
        exclui_contato(DsetCadastro.enderecosseguradora, GridView1, "endereco_completo", "o endereço")
    End Sub

    Private Sub cmdIncluirTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirTelefone.Click
        telefone_contato(DsetCadastro.fonesseguradora, GridView2, "I")
    End Sub

    Private Sub cmdAlterarTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarTelefone.Click
        telefone_contato(DsetCadastro.fonesseguradora, GridView2, "A")
    End Sub

    Private Sub cmdExcluirTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirTelefone.Click
        exclui_contato(DsetCadastro.fonesseguradora, GridView2, "telefone", "o telefone")
    End Sub

    Private Sub cmdIncluirInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirInternet.Click
        internet_contato(DsetCadastro.internetseguradora, GridView3, "I")
    End Sub

    Private Sub cmdAlterarInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarInternet.Click
        internet_contato(DsetCadastro.internetseguradora, GridView3, "A")
    End Sub

    Private Sub cmdExcluirInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirInternet.Click
        exclui_contato(DsetCadastro.internetseguradora, GridView3, "internet", "o contato via internet")
    End Sub

    Private Sub RepositoryItemCheckEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.EditValueChanged
        ' Only the address and internet grids call marca_padrao when a check box changes; the
        ' phone grid has no such handler here.
        marca_padrao(DsetCadastro.enderecosseguradora, GridView1)
    End Sub

    Private Sub RepositoryItemCheckEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit2.EditValueChanged
        marca_padrao(DsetCadastro.internetseguradora, GridView3)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
