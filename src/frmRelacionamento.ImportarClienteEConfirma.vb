' Fills and saves a relationship record for a client, using data that can be pulled from an
' existing client. cmdImportarCliente_Click shows frmImportarCliente and, when the shared flag
' wl_confirmanivel3 comes back True, reads the client chosen in wn_auxvarint into the import
' tables of ds. It then copies that data into the single edit row of DsetCliente.relacao_cliente
' and the address table shown in GridView1. cmdConfirma_Click checks the fields with
' consiste_campos and writes the edit row into frmFichaCliente's relacao_cliente table. It then
' sets wl_confirmanivel2 so the caller knows the dialog was confirmed.
Imports System.Data.OleDb
Partial Public Class frmRelacionamento
    Inherits System.Windows.Forms.Form

    Private Sub cmdImportarCliente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImportarCliente.Click
        Dim cme, cmt, cmi As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim l_datarow As DataRow
        'Alimentar as TABELAS importacao
        wl_confirmanivel3 = False
        wn_auxvarint = 0
        frmImportarCliente.ShowDialog()
        If wl_confirmanivel3 = True Then
            Try
                ' The import tables are emptied first so the fills below don't add to rows from a
                ' previous import.
                ds.Tables.Item("importa").Rows.Clear()
                ds.Tables.Item("importaend").Rows.Clear()
                ds.Tables.Item("importatel").Rows.Clear()
                ds.Tables.Item("importanet").Rows.Clear()

                cme = New OleDbCommand
                cme.Connection = cn
                ' OleDb binds parameters by position rather than by name, and each command has
                ' only one, so the placeholder name has no effect.
                cme.CommandText = "select * from enderecoscliente where padrao='S' and codcli=@pcodcli"
                cme.Parameters.Add("pcodcli", OleDbType.Integer)
                cme.Parameters("pcodcli").Value = wn_auxvarint
                cmt = New OleDbCommand
                cmt.Connection = cn
                ' At most two phones are read, ordered by chave, and they become telefone1 and
                ' telefone2 below.
                cmt.CommandText = "select top 2 * from fonescliente where codcli=@pcodcli order by chave"
                cmt.Parameters.Add("pcodcli", OleDbType.Integer)
                cmt.Parameters("pcodcli").Value = wn_auxvarint
                cmi = New OleDbCommand
                cmi.Connection = cn
                cmi.CommandText = "select * from internetcliente where padrao='S' and codtipointernet=1 and codcli=@pcodcli"
                cmi.Parameters.Add("pcodcli", OleDbType.Integer)
                cmi.Parameters("pcodcli").Value = wn_auxvarint

                abrir_cn()

                ' Later code reads Rows(0) of "importa", so it relies on this call leaving at
                ' least one client row there.
                carrega_tabela_pint("importa", "clientes", "nome", ds, "codcli", wn_auxvarint)
                da = New OleDbDataAdapter(cme)
                da.Fill(ds.Tables.Item("importaend"))
                da = New OleDbDataAdapter(cmt)
                da.Fill(ds.Tables.Item("importatel"))
                da = New OleDbDataAdapter(cmi)
                da.Fill(ds.Tables.Item("importanet"))

                cn.Close()
            Catch ex As Exception
                cn.Close()
                mensagem("Falha ao tentar importar os dados do cliente.")
                Exit Sub
            End Try

            ' The old address is dropped only after the load succeeded; if the client has no
            ' default address, the grid is left empty.
            Me.DsetCliente.enderecoscliente.Rows.Clear()

            With ds.Tables.Item("importa").Rows(0)
                Me.DsetCliente.relacao_cliente.Rows(0).Item("relacaocliente_nome") = .Item("nome")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("nascimento") = .Item("nascimento")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("sexo") = .Item("sexo")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("numerocnh") = .Item("numerocnh")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("validadecnh") = .Item("validadecnh")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("categoriacnh") = .Item("categoriacnh")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("primeiracnh") = .Item("primeiracnh")

                Me.DsetCliente.relacao_cliente.Rows(0).Item("tipodocrel") = .Item("tipodoc")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("numdocrel") = .Item("numdoc")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("datadocrel") = .Item("datadoc")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("orgaodocrel") = .Item("orgaodoc")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("ecivilrel") = .Item("ecivil")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("cpfrel") = .Item("cpf")

                ' Any value other than "M" selects the female option.
                If .Item("sexo") = "M" Then
                    Me.optMasculino.Checked = True
                Else
                    Me.optFeminino.Checked = True
                End If

                If ds.Tables.Item("importaend").Rows.Count <> 0 Then
                    ' Only the first matching default address is imported, even if several rows
                    ' come back.
                    With ds.Tables.Item("importaend").Rows(0)
                        l_datarow = Me.DsetCliente.enderecoscliente.NewRow

                        ' tipoendereco holds the text description found by code in apoioendereco,
                        ' while codtipoendereco holds the code itself.
                        l_datarow.Item("tipoendereco") = find_dataset(Me.DsetApoio.apoioendereco, "codigo", "descricao", CInt(.Item("codtipoendereco")))
                        l_datarow.Item("codtipoendereco") = .Item("codtipoendereco")
                        l_datarow.Item("cep") = .Item("cep")
                        l_datarow.Item("tipologradouro") = .Item("tipologradouro")
                        l_datarow.Item("logradouro") = .Item("logradouro")
                        l_datarow.Item("numero") = .Item("numero")
                        l_datarow.Item("complemento") = .Item("complemento")
                        l_datarow.Item("bairro") = .Item("bairro")
                        l_datarow.Item("cidade") = .Item("cidade")
                        l_datarow.Item("estado") = .Item("estado")
                        ' Parts are joined with single spaces even when empty. For example, an
                        ' empty complemento gives "Rua A 10  Centro ..." with two spaces.
                        l_datarow.Item("endereco_completo") = .Item("tipologradouro") & " " & .Item("logradouro") & " " & .Item("numero") & " " & .Item("complemento") & " " & .Item("bairro") & " " & .Item("cidade") & " " & .Item("estado") & " " & .Item("cep")

                        Me.DsetCliente.enderecoscliente.Rows.Add(l_datarow)
                    End With
                End If
                ' With one phone row, telefone1 comes from that row, and the check below then
                ' leaves telefone2 blank with the first apoiofone code as its type.
                If ds.Tables.Item("importatel").Rows.Count <> 0 Then
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone1") = ds.Tables.Item("importatel").Rows(0).Item("codtipotelefone")
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone1") = ds.Tables.Item("importatel").Rows(0).Item("telefone")
                Else
                    ' With no phones, the type falls back to the first row of apoiofone, so that
                    ' table must not be empty.
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone1") = Me.DsetApoio.apoiofone.Rows(0).Item("codigo")
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone1") = ""
                End If
                If ds.Tables.Item("importatel").Rows.Count = 2 Then
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone2") = ds.Tables.Item("importatel").Rows(1).Item("codtipotelefone")
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone2") = ds.Tables.Item("importatel").Rows(1).Item("telefone")
                Else
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone2") = Me.DsetApoio.apoiofone.Rows(0).Item("codigo")
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone2") = ""
                End If

                If ds.Tables.Item("importanet").Rows.Count <> 0 Then
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("email") = ds.Tables.Item("importanet").Rows(0).Item("internet")
                Else
                    Me.DsetCliente.relacao_cliente.Rows(0).Item("email") = ""
                End If
            End With

            ' AcceptChanges marks the imported rows as Unchanged, so their RowState doesn't show
            ' them as added or modified.
            Me.DsetCliente.enderecoscliente.AcceptChanges()
            Me.DsetCliente.relacao_cliente.AcceptChanges()
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        Dim i_indice As Integer = 0

        ' EndEdit pushes any pending control edit into the edit row first, so the last typed value
        ' isn't lost when the row is copied below.
        relacao_clienteBindingSource.EndEdit()

        If consiste_campos() = False Then Exit Sub

        ' For "I" a new row is appended and its index is Count - 1. Otherwise the row chosen
        ' through wn_linhadev(GridView4) is overwritten in place.
        If wc_auxoperacao = "I" Then
            frmFichaCliente.DsetCliente.relacao_cliente.Rows.Add()
            i_indice = frmFichaCliente.DsetCliente.relacao_cliente.Rows.Count - 1
        Else
            i_indice = wn_linhadev(frmFichaCliente.GridView4)
        End If

        With frmFichaCliente.DsetCliente.relacao_cliente.Rows(i_indice)
            .Item("descricao") = Me.cmbRelacao.Text
            .Item("codtiporelacionamento") = Me.DsetCliente.relacao_cliente.Rows(0).Item("codtiporelacionamento")
            .Item("relacaocliente_nome") = Me.DsetCliente.relacao_cliente.Rows(0).Item("relacaocliente_nome")
            .Item("nascimento") = Me.DsetCliente.relacao_cliente.Rows(0).Item("nascimento")
            ' Sex is taken from the radio buttons, not from the row, so a manual change after an
            ' import wins.
            .Item("sexo") = IIf(Me.optMasculino.Checked, "M", "F")

            ' The address count is checked on GridView1 but the values are read from the first
            ' enderecoscliente row. When there is no address, the code is 0 and every text field
            ' is blank.
            If GridView1.RowCount = 0 Then
                .Item("codtipoendereco") = 0
                .Item("cep") = ""
                .Item("tipologradouro") = ""
                .Item("logradouro") = ""
                .Item("numero") = ""
                .Item("complemento") = ""
                .Item("bairro") = ""
                .Item("cidade") = ""
                .Item("estado") = ""
            Else
                .Item("codtipoendereco") = Me.DsetCliente.enderecoscliente.Rows(0).Item("codtipoendereco")
                .Item("cep") = Me.DsetCliente.enderecoscliente.Rows(0).Item("cep")
                .Item("tipologradouro") = Me.DsetCliente.enderecoscliente.Rows(0).Item("tipologradouro")
                .Item("logradouro") = Me.DsetCliente.enderecoscliente.Rows(0).Item("logradouro")
                .Item("numero") = Me.DsetCliente.enderecoscliente.Rows(0).Item("numero")
                .Item("complemento") = Me.DsetCliente.enderecoscliente.Rows(0).Item("complemento")
                .Item("bairro") = Me.DsetCliente.enderecoscliente.Rows(0).Item("bairro")
                .Item("cidade") = Me.DsetCliente.enderecoscliente.Rows(0).Item("cidade")
                .Item("estado") = Me.DsetCliente.enderecoscliente.Rows(0).Item("estado")
            End If

            ' A phone type is kept only when its number isn't blank after Trim. Otherwise it is
            ' stored as 0, which discards the default type the import may have set.
            If Trim(Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone1")) = "" Then
                .Item("codtipotelefone1") = 0
            Else
                .Item("codtipotelefone1") = Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone1")
            End If
            .Item("telefone1") = Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone1")
            If Trim(Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone2")) = "" Then
                .Item("codtipotelefone2") = 0
            Else
                .Item("codtipotelefone2") = Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone2")
            End If
            .Item("telefone2") = Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone2")
            .Item("email") = Me.DsetCliente.relacao_cliente.Rows(0).Item("email")

            .Item("numerocnh") = Me.DsetCliente.relacao_cliente.Rows(0).Item("numerocnh")
            .Item("validadecnh") = Me.DsetCliente.relacao_cliente.Rows(0).Item("validadecnh")
            .Item("categoriacnh") = Me.DsetCliente.relacao_cliente.Rows(0).Item("categoriacnh")
            .Item("primeiracnh") = Me.DsetCliente.relacao_cliente.Rows(0).Item("primeiracnh")

            ' SelectedIndex is stored as is, so it is -1 when nothing is selected.
            .Item("avisoaniv") = Me.cmbAniversario.SelectedIndex
            .Item("avisocnh") = Me.cmbCNH.SelectedIndex

            .Item("tipodocrel") = Me.DsetCliente.relacao_cliente.Rows(0).Item("tipodocrel")
            .Item("numdocrel") = Me.DsetCliente.relacao_cliente.Rows(0).Item("numdocrel")
            .Item("datadocrel") = Me.DsetCliente.relacao_cliente.Rows(0).Item("datadocrel")
            .Item("orgaodocrel") = Me.DsetCliente.relacao_cliente.Rows(0).Item("orgaodocrel")
            .Item("ecivilrel") = Me.DsetCliente.relacao_cliente.Rows(0).Item("ecivilrel")
            .Item("cpfrel") = Me.DsetCliente.relacao_cliente.Rows(0).Item("cpfrel")

        End With

        ' wl_confirmanivel2 is how the caller learns the record was confirmed; the form is
        ' disposed right after, so nothing on it may be used later.
        wl_confirmanivel2 = True
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The checks run in order and the first failure shows its message and returns False. Name and
    ''' sex are required, while CPF is optional.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        If Trim(Me.txtNome.Text) = "" Then
            mensagem("Nome deve ser preenchido.")
            Me.txtNome.Focus()
            Return False
        End If

        ' Unlike the other checks, this one moves focus nowhere.
        If Me.optMasculino.Checked = False And Me.optFeminino.Checked = False Then
            mensagem("Selecione o sexo do relacionamento.")
            Return False
        End If

        ' ".   .   -" is the CPF box's text with only its mask, which counts as empty here, so
        ' Valida_CPF runs only on a value the user actually typed.
        If Not Trim(Me.txtCPF.Text) = "" And Not Trim(Me.txtCPF.Text) = ".   .   -" Then
            If Valida_CPF(Me.txtCPF.Text) = False Then
                mensagem("CPF do relacionamento inválido.")
                Me.txtCPF.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Cancelling leaves wl_confirmanivel2 unchanged and drops any edits by disposing the form.
        If MsgBox("Pode sair sem salvar ?", MsgBoxStyle.YesNo, "Sair") = MsgBoxResult.Yes Then
            Me.Dispose()
        End If
    End Sub
End Class
