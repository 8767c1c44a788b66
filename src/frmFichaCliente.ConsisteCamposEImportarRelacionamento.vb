' Validates the single client row in DsetCliente before it is saved. It also flags invalid or
' duplicate CPF and CNPJ values when those fields lose focus, and copies a related person's data
' into this client form. consiste_campos reads captions that other code sets: lblCPF and fraCNPJ,
' which the lost-focus routines write, and lblCodigo. Its result therefore depends on those
' routines having run first. Each duplicate or active-proposal lookup goes through the shared
' connection cn, opened with abrir_cn and closed right after the query. The import button shows
' frmImportarRelacionamento, then overwrites the client row and replaces the address, phone and
' internet tables.
Imports System.Data.OleDb

Partial Public Class frmFichaCliente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every check passes. The first failing check shows its message and
    ''' returns False, so only one problem is reported per attempt. The field checks differ between
    ''' physical (optFisica) and legal persons. Any exception, such as a DBNull reaching Trim, falls
    ''' to the outer Catch and is reported as a missing client code.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        Dim dr As DataRow
        Dim wn_i As Integer
        Dim wcom As OleDbCommand
        Dim wl_retorno As Boolean
        Dim lerPropostas As OleDbDataReader
        Dim ex As Exception

        Try
            ' The form edits one client, so only the first row of the clientes table is validated.
            dr = DsetCliente.clientes.Rows(0)
            If optFisica.Checked Then
                If Trim(dr("nome")) = "" Then
                    mensagem("Nome do cliente deve ser informado.")
                    Return False
                End If
                ' Testing for DBNull here, before elimina_underline runs, makes a null code
                ' produce this specific message rather than the generic one from the outer Catch.
                If IsDBNull(DsetCliente.clientes.Rows(0).Item("codigocliente")) Then
                    mensagem("Código do cliente deve ser informado.")
                    Return False
                End If
                If elimina_underline(dr("codigocliente")) = "" Then
                    mensagem("Código do cliente deve ser informado.")
                    Return False
                End If
                ' The lblCodigo caption serves as the flag: any text other than "Código" is
                ' treated as meaning the code is already used by another client.
                If Trim(lblCodigo.Text) <> "Código" Then
                    mensagem("Este código de cliente já foi utilizado em outro cadastro.")
                    Return False
                End If

                ' An untouched mask reads as ".   .   -", so it counts as no CPF. The CPF is
                ' optional, but once typed it must pass Valida_CPF.
                If (Trim(dr("cpf")) <> "") And (Trim(dr("cpf")) <> ".   .   -") Then
                    If Not Valida_CPF(dr("cpf")) Then
                        mensagem("CPF do cliente inválido.")
                        Return False
                    End If
                End If

                If optMasculino.Checked = False And optFeminino.Checked = False Then
                    mensagem("Selecione o sexo do cliente.")
                    Return False
                End If

                ' A duplicate CPF is only a warning that the user can accept with Yes, whereas a
                ' duplicate CNPJ below always blocks the save.
                If lblCPF.Text = "CPF já cadastrado" Then
                    If MsgBox("Já foi cadastrado um cliente com este CPF. " & _
                    "Deseja cadastrar o cliente com o mesmo CPF ?", MsgBoxStyle.YesNo, _
                    "Duplicidade de CPF") = MsgBoxResult.No Then
                        Return False
                    End If
                End If

                ' An ecivil value of 0 is treated as no marital status selected.
                If dr("ecivil") = 0 Then
                    mensagem("Informe o estado civil do segurado.")
                    Return (False)
                End If
            Else
                If Trim(dr("nome")) = "" Then
                    mensagem("Razão Social deve ser informada.")
                    Return False
                End If

                If elimina_underline(dr("codigocliente")) = "" Then
                    mensagem("Código do cliente deve ser informado.")
                    Return False
                End If

                If (Trim(dr("cnpj")) <> "") And (Trim(dr("cnpj")) <> ".   .   /    -") Then
                    If Not Valida_CNPJ(dr("cnpj")) Then
                        mensagem("CNPJ do cliente inválido.")
                        Return False
                    End If
                End If

                If fraCNPJ.Text = "CNPJ já cadastrado" Then
                    mensagem("CNPJ já cadastrado.")
                    Return False
                End If
            End If

            dr = Nothing

            ' Each relationship type is looked up in apoiorelacao by code. A pessoa value of "J"
            ' is rejected for physical persons and "F" for legal persons; any other value passes
            ' for both.
            For wn_i = 0 To DsetCliente.relacao_cliente.Rows.Count - 1
                dr = DsetCliente.relacao_cliente.Rows(wn_i)
                If optFisica.Checked Then
                    If find_dataset(DsetApoio.apoiorelacao, "codigo", "pessoa", dr("codtiporelacionamento")) = "J" Then
                        mensagem("Foi incluido um relacionamento exclusivo para pessoa jurídica em um cadastro de pessoa física. Altere o tipo de relacionamento antes de salvar o cadastro.")
                        Return (False)
                    End If

                Else
                    If find_dataset(DsetApoio.apoiorelacao, "codigo", "pessoa", dr("codtiporelacionamento")) = "F" Then
                        mensagem("Foi incluido um relacionamento exclusivo para pessoa física em um cadastro de pessoa jurídica. Altere o tipo de relacionamento antes de salvar o cadastro.")
                        Return (False)
                    End If
                End If
                dr = Nothing
            Next

            ' Reached only after every field and relationship check has passed, so corrige_padrao
            ' never runs on a rejected record.
            corrige_padrao(DsetCliente.enderecoscliente)
            corrige_padrao(DsetCliente.internetcliente)

            ' Runs only for an existing client (wn_codcli nonzero) whose status is 2, the status
            ' the message calls inactive. It looks for any proposal with status 1 in one of the
            ' client's folders.
            If (Not (wn_codcli = 0)) And (DsetCliente.clientes.Rows(0)("status") = 2) Then
                wl_retorno = False
                wcom = New OleDbCommand

                wcom.Connection = cn

                wcom.CommandText = "select top 1 seg_pasta.chavepasta " & _
                "from seg_pasta inner join seg_proposta on seg_pasta.chavepasta=seg_proposta.chavepasta " & _
                "where seg_pasta.codcli=@pcodcli and seg_proposta.status=1"

                wcom.Parameters.Add("pcodcli", OleDbType.Integer)

                wcom.Parameters("pcodcli").Value = wn_codcli

                ' A query failure is swallowed and wl_retorno stays False, so the save continues
                ' without the warning. Finally closes cn in every case.
                Try
                    abrir_cn()
                    lerPropostas = wcom.ExecuteReader()
                    wl_retorno = lerPropostas.Read

                Catch ex

                Finally
                    cn.Close()
                End Try

                If wl_retorno Then
                    If MsgBox("Atenção! Este cliente possui seguro(s) ativo(s). Tem certeza que que deixar o status do cliente com INATIVO.", MsgBoxStyle.YesNo, "Status do Cliente") = MsgBoxResult.No Then
                        Return (False)
                    End If
                End If
            End If

            Return True

        Catch ex
            mensagem("Falta informações para o cadastro do cliente. Verifique se foi informado o CÓDIGO DO CLIENTE.")
            Return (False)

        End Try
    End Function

    ''' <summary>
    ''' While wl_primeira is set, losing focus does not trigger the CPF check.
    ''' </summary>
    Private Sub txtCPF_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCPF.LostFocus
        If wl_primeira Then Exit Sub

        lost_focus_cpf()

    End Sub

    Private Sub txtCNPJ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNPJ.LostFocus
        If wl_primeira Then Exit Sub

        lost_focus_cnpj()
    End Sub

    ''' <summary>
    ''' Sets lblCPF to one of three captions and colours the field red or transparent to match.
    ''' consiste_campos compares the caption text "CPF já cadastrado" exactly, so the two must stay
    ''' identical. The function always returns True.
    ''' </summary>
    Public Function lost_focus_cpf()

        If (Trim(txtCPF.Text) <> "") And (Trim(txtCPF.Text) <> ".   .   -") Then
            If Not Valida_CPF(txtCPF.Text) Then
                lblCPF.Text = "CPF inválido"
                txtCPF.Properties.Appearance.BackColor = Color.Red
            ElseIf Not verifica_cpf_cadastrado(txtCPF.Text) = "" Then
                lblCPF.Text = "CPF já cadastrado"
                txtCPF.Properties.Appearance.BackColor = Color.Red

            Else
                lblCPF.Text = "CPF"
                txtCPF.Properties.Appearance.BackColor = Color.Transparent
            End If

        Else
            lblCPF.Text = "CPF"
            txtCPF.Properties.Appearance.BackColor = Color.Transparent
        End If

        Return True
    End Function

    ''' <summary>
    ''' Same three-state logic as lost_focus_cpf, written to fraCNPJ. consiste_campos blocks the
    ''' save when this caption reads "CNPJ já cadastrado".
    ''' </summary>
    Public Function lost_focus_cnpj()

        If (Trim(txtCNPJ.Text) <> "") And (Trim(txtCNPJ.Text) <> ".   .   /    -") Then
            If Not Valida_CNPJ(txtCNPJ.Text) Then
                fraCNPJ.Text = "CNPJ inválido"
                txtCNPJ.Properties.Appearance.BackColor = Color.Red

            ElseIf Not verifica_cnpj_cadastrado(txtCNPJ.Text) = "" Then
                fraCNPJ.Text = "CNPJ já cadastrado"
                txtCNPJ.Properties.Appearance.BackColor = Color.Red

            Else
                fraCNPJ.Text = "CNPJ"
                txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
            End If

        Else
            fraCNPJ.Text = "CNPJ"
            txtCNPJ.Properties.Appearance.BackColor = Color.Transparent
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns the first matching CPF found in clientes, or "" when there is none. Callers only
    ''' test for "". When editing an existing client (wn_codcli nonzero), that client's own row is
    ''' excluded, so resaving an unchanged CPF is not reported as a duplicate.
    ''' </summary>
    Public Function verifica_cpf_cadastrado(ByVal wc_cpf As String) As String
        Dim wcom As OleDbCommand
        Dim ldr As OleDbDataReader
        Dim wc_cpf_retorna As String

        wcom = New OleDbCommand

        wcom.Connection = cn

        If wn_codcli = 0 Then
            wcom.CommandText = "select cpf from clientes where cpf=@pcpf"
            wcom.Parameters.Add("pcpf", OleDbType.VarChar)

            wcom.Parameters("pcpf").Value = wc_cpf
        Else
            wcom.CommandText = "select cpf from clientes where cpf=@pcpf and codcli<>@pcodcli"
            wcom.Parameters.Add("pcpf", OleDbType.VarChar)
            wcom.Parameters.Add("pcodcli", OleDbType.VarChar)

            wcom.Parameters("pcpf").Value = wc_cpf
            wcom.Parameters("pcodcli").Value = wn_codcli
        End If

        ' abrir_cn runs outside the Try, so a failure to open reaches the caller. Once the
        ' connection is open, Finally closes it even if the query throws.
        abrir_cn()
        Try
            ldr = wcom.ExecuteReader()

            If ldr.Read Then
                wc_cpf_retorna = ldr.GetString(0)
            Else
                wc_cpf_retorna = ""
            End If

        Finally
            cn.Close()
        End Try
        Return wc_cpf_retorna
    End Function

    ''' <summary>
    ''' Same approach as verifica_cpf_cadastrado, applied to the cnpj column. OleDb binds parameter
    ''' values in the order they are added.
    ''' </summary>
    Public Function verifica_cnpj_cadastrado(ByVal wc_cnpj As String) As String
        Dim wcom As OleDbCommand
        Dim ldr As OleDbDataReader
        Dim wc_cnpj_retorna As String

        wcom = New OleDbCommand

        wcom.Connection = cn

        If wn_codcli = 0 Then
            wcom.CommandText = "select cnpj from clientes where cnpj=@pcnpj"
            wcom.Parameters.Add("pcpf", OleDbType.VarChar)

            wcom.Parameters("pcpf").Value = wc_cnpj
        Else
            wcom.CommandText = "select cnpj from clientes where cnpj=@pcnpj and codcli<>@pcodcli"
            wcom.Parameters.Add("pcpf", OleDbType.VarChar)
            wcom.Parameters.Add("pcodcli", OleDbType.VarChar)

            wcom.Parameters("pcpf").Value = wc_cnpj
            wcom.Parameters("pcodcli").Value = wn_codcli
        End If

        abrir_cn()
        Try
            ldr = wcom.ExecuteReader()

            If ldr.Read Then
                wc_cnpj_retorna = ldr.GetString(0)
            Else
                wc_cnpj_retorna = ""
            End If

        Finally
            cn.Close()
        End Try
        Return wc_cnpj_retorna
    End Function

    ''' <summary>
    ''' Replaces the current client's personal data, address, phones and e-mail with the record of a
    ''' relationship chosen in frmImportarRelacionamento.
    ''' </summary>
    Private Sub cmdImportarRelacionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportarRelacionamento.Click
        Dim ex As Exception
        Dim dblocal As DataSet
        Dim dr As DataRow
        Dim drEnder As DataRow
        Dim drTel As DataRow
        Dim drInt As DataRow
        Dim wc_codigocliente As String

        ' Importing is allowed only for physical-person clients, because the copied fields (CPF,
        ' sex, driver's licence) belong to that kind.
        If optJuridica.Checked Then
            mensagem("Só é permitido importação de dados de relacionamento para cadastro de cliente pessoa física. Altere o tipo de pessoa antes de fazer a importação.")
            Exit Sub
        End If

        ' The typed client code is saved here and written back after the name and document fields
        ' are overwritten.
        wc_codigocliente = txtCodigo.Text

        ' The flag is reset before the dialog opens, so the import continues only if it is True
        ' once the dialog closes.
        wl_confirmanivel2 = False

        frmImportarRelacionamento.ShowDialog()

        If wl_confirmanivel2 = True Then
            dblocal = New DataSet
            criar_tabela("importa", dblocal)
            Try
                dblocal.Tables("importa").Rows.Clear()

                abrir_cn()
                ' Fills the local "importa" table from relacaocliente, using wn_auxvarint as the
                ' key value. Any failure closes cn and abandons the import before the form data is
                ' touched.
                carrega_tabela_pint("importa", "relacaocliente", "nome", dblocal, "chave", wn_auxvarint)
                cn.Close()

            Catch ex
                cn.Close()
                mensagem("Falha ao tentar importar os dados do relacionamento.")
                Exit Sub

            End Try

            ' Only the first loaded row is imported.
            dr = dblocal.Tables("importa").Rows(0)

            DsetCliente.clientes.Rows(0)("nome") = dr("nome")
            DsetCliente.clientes.Rows(0)("nascimento") = dr("nascimento")
            DsetCliente.clientes.Rows(0)("cpf") = dr("cpfrel")
            DsetCliente.clientes.Rows(0)("orgaodoc") = dr("orgaodocrel")
            DsetCliente.clientes.Rows(0)("numdoc") = dr("numdocrel")
            DsetCliente.clientes.Rows(0)("datadoc") = dr("datadocrel")
            DsetCliente.clientes.Rows(0)("sexo") = dr("sexo")
            ' Any sex value other than "M" selects the feminine option.
            If dr("sexo") = "M" Then
                optMasculino.Checked = True
            Else
                optFeminino.Checked = True
            End If

            DsetCliente.clientes.Rows(0)("numerocnh") = dr("numerocnh")
            DsetCliente.clientes.Rows(0)("validadecnh") = dr("validadecnh")
            DsetCliente.clientes.Rows(0)("categoriacnh") = dr("categoriacnh")
            DsetCliente.clientes.Rows(0)("primeiracnh") = dr("primeiracnh")
            DsetCliente.clientes.Rows(0)("tipodoc") = dr("tipodocrel")
            DsetCliente.clientes.Rows(0)("ecivil") = dr("ecivilrel")

            DsetCliente.clientes.Rows(0)("codigocliente") = wc_codigocliente
            ' AcceptChanges marks the imported values as original, leaving the row in the
            ' Unchanged state.
            DsetCliente.clientes.AcceptChanges()

            ' Existing addresses are discarded. At most one imported address replaces them,
            ' checked and flagged as the default with padrao "S".
            DsetCliente.enderecoscliente.Rows.Clear()

            ' A type code of 0 means the relationship has no address, so the address table stays
            ' empty.
            If Not dr("codtipoendereco") = 0 Then
                drEnder = DsetCliente.enderecoscliente.NewRow()
                drEnder("unb_check") = True
                drEnder("padrao") = "S"
                drEnder("tipoendereco") = find_dataset(DsetApoio.apoioendereco, "codigo", "descricao", dr("codtipoendereco"))

                drEnder("codtipoendereco") = dr("codtipoendereco")
                drEnder("cep") = dr("cep")
                drEnder("tipologradouro") = dr("tipologradouro")
                drEnder("logradouro") = dr("logradouro")
                drEnder("numero") = dr("numero")
                drEnder("complemento") = dr("complemento")
                drEnder("bairro") = dr("bairro")
                drEnder("cidade") = dr("cidade")
                drEnder("estado") = dr("estado")

                ' Joins the parts with single spaces, in this order: street type, street, number,
                ' complement, district, city, state, CEP. For example "Rua", "X", "5", an empty
                ' complement, "Centro", "Y", "SP" and "12345-678" produce "Rua X 5  Centro Y SP
                ' 12345-678", with a double space where the complement is empty.
                drEnder("endereco_completo") = dr("tipologradouro") & " " & dr("logradouro") & " " & dr("numero") & " " & _
                dr("complemento") & " " & dr("bairro") & " " & dr("cidade") & " " & dr("estado") & " " & dr("cep")

                DsetCliente.enderecoscliente.Rows.Add(drEnder)
            End If
            DsetCliente.enderecoscliente.AcceptChanges()

            DsetCliente.fonescliente.Rows.Clear()

            ' Each of the two imported phones is added only when its type code is nonzero. The
            ' description is resolved from apoiofone and obs is left blank.
            If Not dr("codtipotelefone1") = 0 Then
                drTel = DsetCliente.fonescliente.NewRow()
                drTel("tipotelefone") = find_dataset(DsetApoio.apoiofone, "codigo", "descricao", dr("codtipotelefone1"))
                drTel("codtipotelefone") = dr("codtipotelefone1")
                drTel("telefone") = dr("telefone1")
                drTel("obs") = ""
                DsetCliente.fonescliente.Rows.Add(drTel)
            End If

            If Not dr("codtipotelefone2") = 0 Then
                drTel = DsetCliente.fonescliente.NewRow()
                drTel("tipotelefone") = find_dataset(DsetApoio.apoiofone, "codigo", "descricao", dr("codtipotelefone2"))
                drTel("codtipotelefone") = dr("codtipotelefone2")
                drTel("telefone") = dr("telefone2")
                drTel("obs") = ""
                DsetCliente.fonescliente.Rows.Add(drTel)
            End If

            DsetCliente.fonescliente.AcceptChanges()

            DsetCliente.internetcliente.Rows.Clear()

            ' A non-blank e-mail becomes the only internet entry: checked, marked as default, with
            ' type "EMAIL" and code 1. Otherwise the cleared table stays empty.
            If Not Trim(dr("email")) = "" Then

                drInt = DsetCliente.internetcliente.NewRow()

                drInt("unb_check") = True
                drInt("padrao") = "S"
                drInt("tipointernet") = "EMAIL"
                drInt("codtipointernet") = 1
                drInt("internet") = Trim(dr("email"))
                drInt("obs") = ""

                DsetCliente.internetcliente.Rows.Add(drInt)

                DsetCliente.internetcliente.AcceptChanges()
            End If

            dr = Nothing

        End If
    End Sub
End Class
