Imports System.Data.OleDb

''' <summary>
''' Creates or edits one user. wc_auxoperacao "I" means a new user; any other value edits the row
''' selected in frmUsuarios' grid. The form writes the name, type and producer first, and the
''' password afterwards.
''' </summary>
Public Class frmManutencaoUsuarios
    ''' <summary>
    ''' Holds only the producers; cmbProdutor's index is used as the row index.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' 0 for a new user, which lets the name check compare against every existing user. After an
    ''' insert it is replaced with the new code so the password can be stored.
    ''' </summary>
    Dim wn_codusuario As Integer

    Private Sub frmManutencaoUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("produtores", ds)
        Try
            carrega_tabela("produtores", "produtores", "ordem", ds)
        Catch ex As Exception
            erro_comum()
        End Try
        preenche_combo(cmbProdutor, "produtores", "nome", ds)
        cmbTipo.Items.Clear()
        ' The stored tipousuario is the combo index plus 1: ADMINISTRADOR 1, USUÁRIO 2, PRODUTOR
        ' 3.
        cmbTipo.Items.AddRange(New Object() {"ADMINISTRADOR", "USUÁRIO", "PRODUTOR"})
        txtSenha.Clear()
        txtConfirma.Clear()
        If wc_auxoperacao = "I" Then
            wn_codusuario = 0
            txtNome.Clear()
            cmbTipo.SelectedIndex = 1
            lblSenha.Text = "Senha"
        Else
            With frmUsuarios.ds.Tables("usuarios").Rows(frmUsuarios.dbgApoio.CurrentRow.Index)
                wn_codusuario = .Item("codusuario")
                txtNome.Text = Trim(.Item("nomeusuario").ToString)
                ' Values outside 1 to 3 fall back to USUÁRIO. Example: tipousuario 3 selects index
                ' 2; a value of 0 or 7 selects index 1.
                cmbTipo.SelectedIndex = IIf(Val(.Item("tipousuario").ToString) >= 1 And Val(.Item("tipousuario").ToString) <= 3, Val(.Item("tipousuario").ToString) - 1, 1)
                If ds.Tables("produtores").Rows.Count > 0 Then cmbProdutor.SelectedIndex = Math.Max(0, posiciona_combo_dataset(ds, "produtores", "codprod", Val(.Item("codprodutor").ToString)))
            End With
            lblSenha.Text = "Nova senha (em branco mantém a atual)"
        End If
        cmbProdutor.Enabled = (cmbTipo.SelectedIndex = 2)
    End Sub

    Private Sub cmbTipo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipo.SelectedIndexChanged
        cmbProdutor.Enabled = (cmbTipo.SelectedIndex = 2)
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtNome.Text) = "" Then
            mensagem("Nome do usuário deve ser preenchido.")
            txtNome.Focus()
            Exit Sub
        End If
        If cmbTipo.SelectedIndex = 2 And cmbProdutor.SelectedIndex < 0 Then
            mensagem("Selecione o produtor do usuário.")
            cmbProdutor.Focus()
            Exit Sub
        End If
        ' Only applies when editing a user and giving them a non-administrator type. It counts the
        ' other users with tipousuario 1 in frmUsuarios' loaded rows. Example: if the edited user
        ' is the only administrator, the count is 0 and the change is refused.
        If wc_auxoperacao = "A" And cmbTipo.SelectedIndex <> 0 Then
            Dim wn_adm As Integer = 0
            For Each dr As DataRow In frmUsuarios.ds.Tables("usuarios").Rows
                If Val(dr("tipousuario").ToString) = 1 And dr("codusuario") <> wn_codusuario Then wn_adm += 1
            Next
            If wn_adm = 0 Then
                mensagem("Deve haver ao menos um usuário administrador.")
                cmbTipo.Focus()
                Exit Sub
            End If
        End If
        If wc_auxoperacao = "I" Or txtSenha.Text <> "" Then
            ' The pattern matches any text containing a non-digit. "12a4" is refused; "1234"
            ' passes. An empty password is refused when inserting, but when editing, an empty
            ' field means the password is kept.
            If txtSenha.Text = "" Or txtSenha.Text Like "*[!0-9]*" Then
                mensagem("A senha deve ser formada somente por números.")
                txtSenha.Focus()
                Exit Sub
            End If
            If txtSenha.Text <> txtConfirma.Text Then
                mensagem("A confirmação não confere com a senha.")
                txtConfirma.Focus()
                Exit Sub
            End If
        End If

        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "select count(*) from usuarios where nomeusuario=@pnomeusuario and codusuario<>@pcodusuario"
        cm.Parameters.Add("pnomeusuario", OleDbType.VarChar)
        cm.Parameters.Add("pcodusuario", OleDbType.Integer)
        cm.Parameters("pnomeusuario").Value = Trim(txtNome.Text)
        cm.Parameters("pcodusuario").Value = wn_codusuario
        Try
            abrir_cn()
            ' Convert.ToString and Val turn a null or empty result into 0.
            If Val(Convert.ToString(cm.ExecuteScalar())) > 0 Then
                cn.Close()
                mensagem("Já existe um usuário com este nome.")
                txtNome.Focus()
                Exit Sub
            End If

            cm = New OleDbCommand
            cm.Connection = cn
            If wc_auxoperacao = "I" Then
                ' The password starts empty and ordem starts at 0; the real password is written in
                ' a later step.
                cm.CommandText = "insert into usuarios (nomeusuario,tipousuario,codprodutor,adm,senhausuario,ordem) values (@pnomeusuario,@ptipousuario,@pcodprodutor,@padm,'',0)"
            Else
                cm.CommandText = "update usuarios set nomeusuario=@pnomeusuario,tipousuario=@ptipousuario,codprodutor=@pcodprodutor,adm=@padm where codusuario=@pcodusuario"
            End If
            cm.Parameters.Add("pnomeusuario", OleDbType.VarChar)
            cm.Parameters.Add("ptipousuario", OleDbType.Integer)
            cm.Parameters.Add("pcodprodutor", OleDbType.Integer)
            cm.Parameters.Add("padm", OleDbType.VarChar)
            cm.Parameters("pnomeusuario").Value = Trim(txtNome.Text)
            cm.Parameters("ptipousuario").Value = cmbTipo.SelectedIndex + 1
            ' Only the PRODUTOR type stores a producer code, taken from the row at the combo
            ' index; every other type stores 0.
            cm.Parameters("pcodprodutor").Value = If(cmbTipo.SelectedIndex = 2, ds.Tables("produtores").Rows(cmbProdutor.SelectedIndex).Item("codprod"), 0)
            cm.Parameters("padm").Value = IIf(cmbTipo.SelectedIndex = 0, "S", "N")
            If wc_auxoperacao <> "I" Then
                ' Added last so that, with positional binding, it matches the where clause.
                cm.Parameters.Add("pcodusuario", OleDbType.Integer)
                cm.Parameters("pcodusuario").Value = wn_codusuario
            End If
            cm.ExecuteNonQuery()

            If wc_auxoperacao = "I" Then
                cm = New OleDbCommand
                cm.Connection = cn
                ' The new user's code is taken as the highest code in the table, which relies on
                ' the inserted row having the highest one.
                cm.CommandText = "select max(codusuario) from usuarios"
                wn_codusuario = cm.ExecuteScalar()
            End If

            ' A senha é gravada cifrada pelo código do usuário, como valida_usuario a confere.
            If txtSenha.Text <> "" Then
                ' Runs after the insert and the max query because the cipher needs the user's
                ' final code.
                cm = New OleDbCommand
                cm.Connection = cn
                cm.CommandText = "update usuarios set senhausuario=@psenhausuario where codusuario=@pcodusuario"
                cm.Parameters.Add("psenhausuario", OleDbType.VarChar)
                cm.Parameters.Add("pcodusuario", OleDbType.Integer)
                cm.Parameters("psenhausuario").Value = Criptografa_Senha(txtSenha.Text, wn_codusuario)
                cm.Parameters("pcodusuario").Value = wn_codusuario
                cm.ExecuteNonQuery()
            End If
            cn.Close()
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' On any failure the form stays open and wl_confirma is not set.
            erro_comum()
        End Try
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
