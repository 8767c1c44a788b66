' Loads and edits one customer record, keyed by wn_codcli. On load it fills the lookup tables and
' the customer's child tables from the shared connection cn. When wn_codcli is 0 it adds a blank
' customer row; otherwise it shows the stored record, and either way it then sets the panels by
' person type. The flag wl_primeira is True during loading, so the change and focus handlers do
' nothing until loading ends. A typed customer code is checked against the database when the field
' loses focus, and a new customer is offered the next free number. The profession, activity and
' address dialogs pass results back through shared variables (wl_confirmanivel2, stEndereco),
' which are read after ShowDialog returns.
Imports DevExpress.XtraEditors.Controls

Partial Public Class frmFichaCliente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' carrega_combos must run before clientes.Rows(0) is read, because its fill or
    ''' criar_novo_cliente is what puts that row there. It also sets the option buttons, and the
    ''' handlers that fire then return early because wl_primeira is True.
    ''' </summary>
    Private Sub frmFichaCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wl_primeira = True

        carrega_combos()

        cmdImportarRelacionamento.Enabled = True
        'classificação proposta
        If wc_consultaproposta = "S" Then
            cmdSalvar.Enabled = False
            cmdImportarRelacionamento.Enabled = False
        Else
            cmdSalvar.Enabled = True
            ' Outside that mode, import stays available only for a new customer, whose code is 0.
            If wn_codcli <> 0 Then
                cmdImportarRelacionamento.Enabled = False
            End If

        End If

        ' Person type "F" shows the individual panel and labels the name box "Nome". Any other
        ' value shows the company panel with "Razão Social".
        If dsetCliente.clientes.Rows(0).item("pessoa") = "F" Then
            fraFisica.Visible = True
            fraJuridica.Visible = False
            GroupControl7.Text = "Nome"
        Else
            fraFisica.Visible = False
            fraJuridica.Visible = True
            GroupControl7.Text = "Razão Social"
        End If

        wl_primeira = False
    End Sub
    ''' <summary>
    ''' Lookup tables are filled first because criar_novo_cliente reads the first row of the status,
    ''' producer and document-type tables. After them come the customer's child tables and then the
    ''' customer row, each filtered by wn_codcli. Returns True whenever nothing throws.
    ''' </summary>
    Function carrega_combos()

        ProdutoresTableAdapter.Connection = cn
        ProdutoresTableAdapter.Fill(DsetCadastro.produtores)

        ApoiostatusclienteTableAdapter.Connection = cn
        ApoiostatusclienteTableAdapter.Fill(dsetApoio.apoiostatuscliente)

        ApoioecivilTableAdapter.Connection = cn
        ApoioecivilTableAdapter.Fill(dsetApoio.apoioecivil)

        ApoiotipodocumentoTableAdapter.Connection = cn
        ApoiotipodocumentoTableAdapter.Fill(dsetApoio.apoiotipodocumento)

        ApoiointernetTableAdapter.Connection = cn
        ApoiointernetTableAdapter.Fill(dsetApoio.apoiointernet)

        ApoiofoneTableAdapter.Connection = cn
        ApoiofoneTableAdapter.Fill(dsetApoio.apoiofone)

        ApoioenderecoTableAdapter.Connection = cn
        ApoioenderecoTableAdapter.Fill(dsetApoio.apoioendereco)

        ApoiorelacaoTableAdapter.Connection = cn
        ApoiorelacaoTableAdapter.Fill(dsetApoio.apoiorelacao)

        ApoioprofissaoTableAdapter.Connection = cn
        ApoioprofissaoTableAdapter.Fill(dsetApoio.apoioprofissao)

        ApoioatividadeTableAdapter.Connection = cn
        ApoioatividadeTableAdapter.Fill(dsetApoio.apoioatividade)

        ApoiorendaTableAdapter.Connection = cn
        ApoiorendaTableAdapter.Fill(dsetApoio.apoiorenda)


        '-- Enderecos
        EnderecosclienteTableAdapter.Connection = cn
        EnderecosclienteTableAdapter.Fill(dsetCliente.enderecoscliente, wn_codcli)

        Dim i As Integer
        ' Copies the stored "S"/"N" default flag into the boolean unb_check column, so padrao "S"
        ' gives a checked row. AcceptChanges then marks these edits as unchanged, so they are not
        ' treated as pending changes.
        For i = 0 To dsetCliente.enderecoscliente.Rows.Count - 1
            If dsetCliente.enderecoscliente.Rows(i).Item("padrao") = "S" Then
                dsetCliente.enderecoscliente.Rows(i).Item("unb_check") = True
            Else
                dsetCliente.enderecoscliente.Rows(i).Item("unb_check") = False
            End If
        Next
        dsetCliente.enderecoscliente.AcceptChanges()

        '-- Fones
        FonesclienteTableAdapter.Connection = cn
        FonesclienteTableAdapter.Fill(dsetCliente.fonescliente, wn_codcli)

        '-- Internet
        InternetclienteTableAdapter.Connection = cn
        InternetclienteTableAdapter.Fill(dsetCliente.internetcliente, wn_codcli)
        For i = 0 To dsetCliente.internetcliente.Rows.Count - 1
            If dsetCliente.internetcliente.Rows(i).Item("padrao") = "S" Then
                dsetCliente.internetcliente.Rows(i).Item("unb_check") = True
            Else
                dsetCliente.internetcliente.Rows(i).Item("unb_check") = False
            End If
        Next
        dsetCliente.internetcliente.AcceptChanges()

        '-- Relação
        Relacao_clienteTableAdapter.Connection = cn
        Relacao_clienteTableAdapter.Fill_codcli(dsetCliente.relacao_cliente, wn_codcli)

        '-- Contas
        ContasdoclienteTableAdapter.Connection = cn
        ContasdoclienteTableAdapter.Fill_codcli(dsetCliente.contasdocliente, wn_codcli)

        '-- Cartões
        CartoesclienteTableAdapter.Connection = cn
        CartoesclienteTableAdapter.Fill_codcli(dsetCliente.cartoescliente, wn_codcli)

        '-- Clientes

        ClientesTableAdapter.Connection = cn
        ClientesTableAdapter.Fill_codcli(DsetCliente.clientes, wn_codcli)

        ' A code of 0 means a new customer: a blank row is added, the person type defaults to
        ' individual and no sex is selected. Otherwise the option buttons mirror the loaded row,
        ' and any sex other than "M" selects feminine.
        If wn_codcli = 0 Then

            criar_novo_cliente()
            optFisica.Checked = True
            optMasculino.Checked = False
            optFeminino.Checked = False

        Else

                If dsetCliente.clientes.Rows(0).Item("pessoa") = "F" Then
                    optFisica.Checked = True
                Else
                    optJuridica.Checked = True
                End If

                If dsetCliente.clientes.Rows(0).Item("sexo") = "M" Then
                    optMasculino.Checked = True
                Else
                    optFeminino.Checked = True
                End If

        End If

        'Campos cliente
        apoiocamposclienteTableAdapter.Connection = cn
        ' The extra-field definitions depend on person type, so this fill must follow the option
        ' buttons set just above.
        If optFisica.Checked = True Then
            apoiocamposclienteTableAdapter.Fill_fisica(dsetCliente.apoiocamposcliente)
        Else
            apoiocamposclienteTableAdapter.Fill_juridica(dsetCliente.apoiocamposcliente)
        End If

        CamposclienteTableAdapter.Connection = cn
        CamposclienteTableAdapter.Fill(dsetCliente.camposcliente, wn_codcli)

        cmbProdutor.Enabled = True

        ' For an existing customer, the producer combo is locked when
        ' confere_parametros_opcoes(10, True) returns "N". A new customer gets a proposed code
        ' instead.
        If wn_codcli <> 0 Then
            If confere_parametros_opcoes(10, True) = "N" Then
                cmbProdutor.Enabled = False
            End If
        Else
            'chama a função que preenche o ultimo codigo de cliente utilizado e salva como padrão
            preenche_ultimo_codigo()
        End If

        carrega_conteudo_extra()
        Return True
    End Function

    ''' <summary>
    ''' Defaults status, producer and document type to the first row of each loaded table, so an
    ''' empty one of these tables makes Rows(0) throw. ecivil is set to 0 and datacadastro to today.
    ''' Returns True.
    ''' </summary>
    Function criar_novo_cliente()


        Dim row As DataRow = dsetCliente.clientes.NewRow

        row("status") = dsetApoio.apoiostatuscliente.Rows(0).Item("codigo")
        row("produtor") = dsetCadastro.produtores.Rows(0).Item("codprod")
        row("tipodoc") = dsetApoio.apoiotipodocumento.Rows(0).Item("codigo")
        row("ecivil") = 0
        row("datacadastro") = Today


        dsetCliente.clientes.Rows.Add(row)

        Return True
    End Function

    ''' <summary>
    ''' Reloads the extra-field definitions for the chosen person type, repeating the choice made at
    ''' load. Switching type fires both option handlers, and each one toggles only its own panel.
    ''' </summary>
    Private Sub optFisica_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFisica.CheckedChanged
        If wl_primeira = True Then Exit Sub

        fraFisica.Visible = optFisica.Checked
        If optFisica.Checked Then
            GroupControl7.Text = "Nome"
        Else
            GroupControl7.Text = "Razão Social"
        End If

        'Campos cliente
        apoiocamposclienteTableAdapter.Connection = cn
        If optFisica.Checked = True Then
            apoiocamposclienteTableAdapter.Fill_fisica(dsetCliente.apoiocamposcliente)
        Else
            apoiocamposclienteTableAdapter.Fill_juridica(dsetCliente.apoiocamposcliente)
        End If

    End Sub

    Private Sub optJuridica_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJuridica.CheckedChanged
        If wl_primeira = True Then Exit Sub

        ' Only the company panel is toggled here. The label is still decided from optFisica, which
        ' gives the same result as the other handler.
        fraJuridica.Visible = optJuridica.Checked
        If optFisica.Checked Then
            GroupControl7.Text = "Nome"
        Else
            GroupControl7.Text = "Razão Social"
        End If
    End Sub

    ''' <summary>
    ''' wc_auxoperacao "I" opens the dialog for an insert, and wl_confirmanivel2 is True afterwards
    ''' if it confirmed. The profession list is then reloaded, and the highest CODIGO is taken as
    ''' the new entry and assigned to the customer. AcceptChanges on clientes marks that assignment
    ''' as unchanged.
    ''' </summary>
    Private Sub cmdNovaProfissao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovaProfissao.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False

        frmProfissaoManutencao.ShowDialog()
        If wl_confirmanivel2 = True Then

            ApoioprofissaoTableAdapter.Connection = Cn
            ApoioprofissaoTableAdapter.Fill(dsetApoio.apoioprofissao)

            Dsetcliente.clientes.Rows(0).Item("profissao") = dsetApoio.apoioprofissao.Compute("MAX(CODIGO)", "")
            dsetCliente.clientes.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as cmdNovaProfissao_Click, applied to the activity list and the ramoatividade
    ''' column.
    ''' </summary>
    Private Sub cmdNovaAtividade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNovaAtividade.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False

        frmAtividadeManutencao.ShowDialog()
        If wl_confirmanivel2 = True Then

            ApoioatividadeTableAdapter.Connection = Cn
            ApoioatividadeTableAdapter.Fill(dsetApoio.apoioatividade)

            Dsetcliente.clientes.Rows(0).Item("ramoatividade") = dsetApoio.apoioatividade.Compute("MAX(CODIGO)", "")
            dsetCliente.clientes.AcceptChanges()
        End If
    End Sub

    Private Sub txtCodigo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigo.LostFocus
        ' Skipped during loading, so text set while filling does not start a database lookup.
        If wl_primeira = True Then Exit Sub
        lost_focus_codigo()

    End Sub
    ''' <summary>
    ''' Strips the mask underscores and rewrites the code through strzero with width 5. EndEdit
    ''' commits the text box into the bound row, because the query parameter reads the row, not the
    ''' text box. A match flags the field red when the customer is new, or when the matching codcli
    ''' differs from wn_codcli. Empty input clears the text. No return value is set, so callers
    ''' receive False.
    ''' </summary>
    Public Function lost_focus_codigo() As Boolean
        Dim wc_cod As String
        Dim cmd As New OleDb.OleDbCommand, Rs As OleDb.OleDbDataReader

        wc_cod = elimina_underline(txtCodigo.Text)

        lblCodigo.Text = "Código"
        txtCodigo.BackColor = Color.Transparent

        If wc_cod <> "" Then

            txtCodigo.Text = strzero(wc_cod, 5)

            ClientesBindingSource.EndEdit()


            cmd.Connection = Cn
            cmd.CommandText = "select top 1 codigocliente,codcli from clientes where codigocliente=@pcodigocliente order by codigocliente desc" 'verifica se existe codigo identico para outro cliente

            cmd.Parameters.Add("pcodigocliente", OleDb.OleDbType.VarChar)
            cmd.Parameters("pcodigocliente").Value = dsetCliente.clientes.Rows(0).Item("codigocliente")

            abrir_cn()
            Rs = cmd.ExecuteReader()
            If Rs.Read Then

                If wn_codcli = 0 Then   'se for novo cliente...verifica 
                    lblCodigo.Text = "Código já Cadastrado"
                    txtCodigo.BackColor = Color.Red
                ElseIf Rs.GetValue(1) <> wn_codcli Then 'se o código pertence a outro cliente
                    lblCodigo.Text = "Código já Cadastrado"
                    txtCodigo.BackColor = Color.Red
                End If

            End If
            Rs.Close()
            Cn.Close()

        Else
            txtCodigo.Text = ""
        End If
    End Function
    ''' <summary>
    ''' Trims, then keeps every character except "_". For example, " 12_3_ " gives "123", and input
    ''' made only of underscores gives "".
    ''' </summary>
    Public Function elimina_underline(ByVal wc_var As String) As String
        Dim i As Integer
        Dim resposta As String = ""

        wc_var = Trim(wc_var)
        For i = 1 To Len(wc_var)


            If Mid(wc_var, i, 1) <> "_" Then

                resposta = resposta & Mid(wc_var, i, 1)

            End If

        Next

        Return resposta

    End Function
    ''' <summary>
    ''' Proposes the highest numeric stored code plus one. For example, stored codes "00007" and
    ''' "00012" give 13, written through strzero with width 5. With no stored codes the proposal is
    ''' 1. Any exception clears the field instead. Returns True.
    ''' </summary>
    Public Function preenche_ultimo_codigo()
        Dim cmd As New OleDb.OleDbCommand, Rs As OleDb.OleDbDataReader
        Dim wn_codcliente As Integer

        cmd.Connection = Cn
        ' codigocliente is text, so ordering by it would be by characters, not by number. Every
        ' stored code is read instead, and the numeric maximum is taken below.
        cmd.CommandText = "select codigocliente from clientes where codigocliente is not null"
        wn_codcliente = 0

        Try
            abrir_cn()

            Rs = cmd.ExecuteReader()
            While Rs.Read
                ' Val reads only the leading digits, so a non-numeric code yields 0.
                If Val(Rs.GetString(0)) > wn_codcliente Then
                    wn_codcliente = Val(Rs.GetString(0))
                End If
            End While
            Rs.Close()
            Cn.Close()

            txtCodigo.Text = strzero(wn_codcliente + 1, 5) 'pega o ultimo codigo encontrado e soma 1

        Catch ex As Exception
            txtCodigo.Text = ""
        End Try
        Return True

    End Function

    ''' <summary>
    ''' The address dialog reports through stEndereco, and confirma True means the user accepted.
    ''' The row is added without AcceptChanges, so it stays marked as added.
    ''' </summary>
    Private Sub cmdIncluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirEndereco.Click
        Dim row As DataRow

        stEndereco.operacao = "I"
        stEndereco.confirma = False

        frmEnderecoDev.ShowDialog()

        If stEndereco.confirma = True Then

            row = dsetCliente.enderecoscliente.NewRow

            row("tipoendereco") = stEndereco.tipoenderecodescr
            row("codtipoendereco") = stEndereco.tipoendereco
            row("cep") = stEndereco.cep
            row("tipologradouro") = stEndereco.tipologradouro
            row("logradouro") = stEndereco.logradouro
            row("numero") = stEndereco.numero
            row("complemento") = stEndereco.complemento
            row("bairro") = stEndereco.bairro
            row("cidade") = stEndereco.cidade
            row("estado") = stEndereco.estado
            ' Only the first address added to an empty table becomes the default and is checked;
            ' later ones are not.
            If dsetCliente.enderecoscliente.Rows.Count = 0 Then
                row("padrao") = "S"
                row("unb_check") = True
            Else
                row("padrao") = "N"
                row("unb_check") = False
            End If

            ' Joins the parts with single spaces, so an empty part such as complemento leaves a
            ' double space in the text.
            row("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & _
                                       stEndereco.numero & " " & stEndereco.complemento & " " & _
                                       stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & _
                                       stEndereco.cep

            dsetCliente.enderecoscliente.Rows.Add(row)
        End If
    End Sub


End Class
