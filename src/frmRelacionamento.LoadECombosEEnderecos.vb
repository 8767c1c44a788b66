' Drives a form that edits one client relationship and its single address. On load it creates four
' work tables in ds, then carrega_combos fills the lookup tables over the shared connection cn and
' sets up a one-row relacao_cliente table. That row is copied from the row chosen in
' frmFichaCliente.GridView4 when wc_auxoperacao is "A"; otherwise it gets the first code of each
' lookup table. The address buttons exchange data with modal dialogs through the shared stEndereco
' structure: fields are set, confirma is cleared, the dialog is shown, and enderecoscliente
' changes only when confirma comes back True. Each address row also carries endereco_completo, a
' space-joined summary of its parts.
Imports DevExpress.XtraEditors
Imports System.Data
Imports DevExpress.XtraReports
Imports System.Drawing.Printing

Partial Public Class frmRelacionamento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens; the four criar_tabela calls on ds come first, so lookups and
    ''' the relationship row are loaded last.
    ''' </summary>
    Private Sub frmRelacionamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("importa", ds)
        criar_tabela("importaend", ds)
        criar_tabela("importatel", ds)
        criar_tabela("importanet", ds)
        carrega_combos()

    End Sub
    ''' <summary>
    ''' Each table adapter is given the connection cn before its Fill, and the function ends with
    ''' Return True on every path, so callers cannot use the result to detect a failure.
    ''' </summary>
    Public Function carrega_combos()
        Me.ApoiorelacaoTableAdapter.Connection = cn
        ' The relationship types offered depend on the person type chosen on frmFichaCliente:
        ' Fill_fisica when optFisica is checked, Fill_juridica in every other case.
        If frmFichaCliente.optFisica.Checked = True Then
            Me.ApoiorelacaoTableAdapter.Fill_fisica(Me.DsetApoio.apoiorelacao)
        Else
            Me.ApoiorelacaoTableAdapter.Fill_juridica(Me.DsetApoio.apoiorelacao)
        End If
        Me.ApoioecivilTableAdapter.Connection = cn
        Me.ApoioecivilTableAdapter.Fill(Me.DsetApoio.apoioecivil)
        Me.ApoiotipodocumentoTableAdapter.Connection = cn
        Me.ApoiotipodocumentoTableAdapter.Fill(Me.DsetApoio.apoiotipodocumento)
        Me.ApoiofoneTableAdapter.Connection = cn
        Me.ApoiofoneTableAdapter.Fill(Me.DsetApoio.apoiofone)
        Me.ApoioenderecoTableAdapter.Connection = cn
        Me.ApoioenderecoTableAdapter.Fill(Me.DsetApoio.apoioendereco)
        ''Preenche campos ocultos relação
        Me.DsetCliente.relacao_cliente.Rows.Clear()
        ' Together with the Clear above, this leaves relacao_cliente with exactly one blank row,
        ' and every assignment below writes to Rows(0).
        Me.DsetCliente.relacao_cliente.Rows.Add()
        ' The address grid starts empty, so an edit shows at most the one address copied below.
        Me.DsetCliente.enderecoscliente.Rows.Clear()
        Dim ln As Integer
        ' ln indexes frmFichaCliente's relacao_cliente rows, so it must point to the relationship
        ' being edited when wc_auxoperacao is "A".
        ln = wn_linhadev(frmFichaCliente.GridView4)
        ' Only "A" copies an existing relationship; any other value is handled as a new entry with
        ' default codes.
        If wc_auxoperacao = "A" Then
            With frmFichaCliente.DsetCliente.relacao_cliente.Rows(ln)
                Me.DsetCliente.relacao_cliente.Rows(0).Item("codtiporelacionamento") = .Item("codtiporelacionamento")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("relacaocliente_nome") = .Item("relacaocliente_nome")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("nascimento") = .Item("nascimento")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("sexo") = .Item("sexo")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipoendereco") = .Item("codtipoendereco")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("cep") = .Item("cep")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("tipologradouro") = .Item("tipologradouro")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("logradouro") = .Item("logradouro")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("numero") = .Item("numero")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("complemento") = .Item("complemento")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("bairro") = .Item("bairro")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("cidade") = .Item("cidade")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("estado") = .Item("estado")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone1") = .Item("codtipotelefone1")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone1") = .Item("telefone1")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone2") = .Item("codtipotelefone2")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("telefone2") = .Item("telefone2")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("email") = .Item("email")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("numerocnh") = .Item("numerocnh")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("validadecnh") = .Item("validadecnh")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("categoriacnh") = .Item("categoriacnh")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("primeiracnh") = .Item("primeiracnh")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("avisoaniv") = .Item("avisoaniv")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("avisocnh") = .Item("avisocnh")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("tipodocrel") = .Item("tipodocrel")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("numdocrel") = .Item("numdocrel")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("datadocrel") = .Item("datadocrel")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("orgaodocrel") = .Item("orgaodocrel")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("ecivilrel") = .Item("ecivilrel")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("cpfrel") = .Item("cpfrel")
                Me.DsetCliente.relacao_cliente.Rows(0).Item("descricao") = .Item("descricao")

                ' Any sexo other than "M" selects optFeminino.
                If .Item("sexo") = "M" Then
                    Me.optMasculino.Checked = True
                Else
                    Me.optFeminino.Checked = True
                End If
                ' The stored aviso values are used directly as combo indexes, so they must lie
                ' within each combo's item range.
                Me.cmbAniversario.SelectedIndex = .Item("avisoaniv")
                Me.cmbCNH.SelectedIndex = .Item("avisocnh")
                ' A zero address type code adds no address row, which leaves the grid empty and
                ' lets the user add one.
                If .Item("codtipoendereco") <> 0 Then
                    Dim drr As DataRow
                    drr = Me.DsetCliente.enderecoscliente.NewRow
                    ' The type description is found in apoioendereco by matching the code in the
                    ' codigo column and reading descricao.
                    drr.Item("tipoendereco") = find_dataset(DsetApoio.apoioendereco, "codigo", "descricao", CInt(.Item("codtipoendereco")))
                    drr.Item("codtipoendereco") = .Item("codtipoendereco")
                    drr.Item("cep") = .Item("cep")
                    drr.Item("tipologradouro") = .Item("tipologradouro")
                    drr.Item("logradouro") = .Item("logradouro")
                    drr.Item("numero") = .Item("numero")
                    drr.Item("complemento") = .Item("complemento")
                    drr.Item("bairro") = .Item("bairro")
                    drr.Item("cidade") = .Item("cidade")
                    drr.Item("estado") = .Item("estado")
                    ' Empty parts still add their separating space. For example, Rua, Flores, 10,
                    ' an empty complemento, Centro, Recife, PE and the cep give "Rua Flores 10
                    ' Centro Recife PE" followed by the cep, with two spaces where complemento
                    ' would be.
                    drr.Item("endereco_completo") = .Item("tipologradouro") & " " & .Item("logradouro") & " " & .Item("numero") & " " & .Item("complemento") & " " & .Item("bairro") & " " & .Item("cidade") & " " & .Item("estado") & " " & .Item("cep")
                    Me.DsetCliente.enderecoscliente.Rows.Add(drr)

                End If

            End With

        Else
            ' New entries default to the first row of each lookup table, so every lookup table
            ' must hold at least one row. Both phone type fields get the same first phone code.
            Me.DsetCliente.relacao_cliente.Rows(0).Item("codtiporelacionamento") = DsetApoio.apoiorelacao.Rows(0).Item("codigo")
            Me.DsetCliente.relacao_cliente.Rows(0).Item("tipodocrel") = DsetApoio.apoiotipodocumento.Rows(0).Item("codigo")
            Me.DsetCliente.relacao_cliente.Rows(0).Item("ecivilrel") = DsetApoio.apoioecivil.Rows(0).Item("codigo")
            Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone1") = DsetApoio.apoiofone.Rows(0).Item("codigo")
            Me.DsetCliente.relacao_cliente.Rows(0).Item("codtipotelefone2") = DsetApoio.apoiofone.Rows(0).Item("codigo")
            ' With neither option checked, no sex is preselected for a new relationship.
            Me.optMasculino.Checked = False
            Me.optFeminino.Checked = False

        End If

        Return True
    End Function
    ''' <summary>
    ''' A relationship may have only one address, so the click is refused when GridView1 already
    ''' shows one row.
    ''' </summary>
    Private Sub cmdIncluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirEndereco.Click
        If GridView1.RowCount = 1 Then
            mensagem("Pode ser incluido apenas um endereço para o relacionamento.")
            Return
        End If
        ' confirma is reset before the dialog so that a True left by an earlier dialog is not read
        ' as acceptance; operacao "I" marks the exchange as an inclusion.
        stEndereco.operacao = "I"
        stEndereco.confirma = False
        frmEnderecoDev.ShowDialog()
        If stEndereco.confirma = True Then
            Dim drr As DataRow
            drr = Me.DsetCliente.enderecoscliente.NewRow
            ' The dialog returns both the type description and its code, and both are stored in
            ' the row.
            drr.Item("tipoendereco") = stEndereco.tipoenderecodescr
            drr.Item("codtipoendereco") = stEndereco.tipoendereco
            drr.Item("cep") = stEndereco.cep
            drr.Item("tipologradouro") = stEndereco.tipologradouro
            drr.Item("logradouro") = stEndereco.logradouro
            drr.Item("numero") = stEndereco.numero
            drr.Item("complemento") = stEndereco.complemento
            drr.Item("bairro") = stEndereco.bairro
            drr.Item("cidade") = stEndereco.cidade
            drr.Item("estado") = stEndereco.estado
            drr.Item("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep
            Me.DsetCliente.enderecoscliente.Rows.Add(drr)

        End If
    End Sub

    ''' <summary>
    ''' The two guards ensure a data row is focused; DevExpress gives negative handles to rows that
    ''' are not data rows.
    ''' </summary>
    Private Sub cmdAlterarEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarEndereco.Click
        If GridView1.RowCount = 0 Then
            Return
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Return
        End If
        ' The focused row's values are copied into stEndereco with operacao "A", so the dialog
        ' opens on the current address.
        With Me.DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))
            stEndereco.operacao = "A"
            stEndereco.confirma = False
            stEndereco.tipoendereco = .Item("codtipoendereco")
            stEndereco.cep = .Item("cep")
            stEndereco.tipologradouro = .Item("tipologradouro")
            stEndereco.logradouro = .Item("logradouro")
            stEndereco.numero = .Item("numero")
            stEndereco.complemento = .Item("complemento")
            stEndereco.bairro = .Item("bairro")
            stEndereco.cidade = .Item("cidade")
            stEndereco.estado = .Item("estado")
        End With

        ''Exibe o frmEndereço com os dados do cliente selecionado
        frmEnderecoDev.ShowDialog()

        ''Retorno do form Endereço
        ''Usar a var stEndereco
        If stEndereco.confirma = True Then
            ' The row index is read again after the modal dialog, and the confirmed values
            ' overwrite that row, including the rebuilt endereco_completo summary.
            With Me.DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))
                .Item("tipoendereco") = stEndereco.tipoenderecodescr
                .Item("codtipoendereco") = stEndereco.tipoendereco
                .Item("cep") = stEndereco.cep
                .Item("tipologradouro") = stEndereco.tipologradouro
                .Item("logradouro") = stEndereco.logradouro
                .Item("numero") = stEndereco.numero
                .Item("complemento") = stEndereco.complemento
                .Item("bairro") = stEndereco.bairro
                .Item("cidade") = stEndereco.cidade
                .Item("estado") = stEndereco.estado
                .Item("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep

            End With

        End If

    End Sub

    Private Sub cmdExcluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirEndereco.Click
        If GridView1.RowCount = 0 Then
            Return
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Return
        End If
        ' The prompt names the address by its endereco_completo summary, and the row is removed
        ' only when the answer is Yes.
        If MsgBox("Pode excluir o endereço " & Me.DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1)).Item("endereco_completo") & " ?", MsgBoxStyle.YesNo, "Excluir Endereço") = MsgBoxResult.Yes Then
            Me.DsetCliente.enderecoscliente.Rows.Remove(Me.DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1)))
            ' AcceptChanges also marks every remaining row as Unchanged, so any Added or Modified
            ' state they carried is cleared.
            Me.DsetCliente.enderecoscliente.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' The user picks one of the client's own addresses in a separate dialog. On confirmation that
    ''' address replaces whatever the grid held, which keeps the one-address rule, and operacao is
    ''' not set for this dialog.
    ''' </summary>
    Private Sub cmdEndCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndCliente.Click
        stEndereco.confirma = False
        frmEndercosdoClienteRelacionamento.ShowDialog()

        ''Retorno do form Endereço
        ''Usar a var stEndereco
        If stEndereco.confirma = True Then
            ''Limpar grid
            If GridView1.RowCount <> 0 Then
                ' Clearing happens only when the grid has rows; the row added next leaves exactly
                ' one address.
                Me.DsetCliente.enderecoscliente.Rows.Clear()
            End If

            Dim drr As DataRow
            ' The new row is built from stEndereco with the same fields and summary format used by
            ' the include button.
            drr = Me.DsetCliente.enderecoscliente.NewRow
            drr.Item("tipoendereco") = stEndereco.tipoenderecodescr
            drr.Item("codtipoendereco") = stEndereco.tipoendereco
            drr.Item("cep") = stEndereco.cep
            drr.Item("tipologradouro") = stEndereco.tipologradouro
            drr.Item("logradouro") = stEndereco.logradouro
            drr.Item("numero") = stEndereco.numero
            drr.Item("complemento") = stEndereco.complemento
            drr.Item("bairro") = stEndereco.bairro
            drr.Item("cidade") = stEndereco.cidade
            drr.Item("estado") = stEndereco.estado
            drr.Item("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep
            Me.DsetCliente.enderecoscliente.Rows.Add(drr)

        End If
    End Sub

End Class
