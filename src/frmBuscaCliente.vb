''' <summary>
''' Lets the user pick one client search criterion with option buttons, type or choose a value for
''' it, and on confirmation refills frmInicial's clientes table with the matching table-adapter
''' query, then sets that grid's filters, sort and focused row before closing. Load creates six
''' tables in the public DataSet ds and fills the branch and producer lookups and the three lists of
''' extra fields, while wl_primeira is True. Each option's CheckedChanged handler enables only its
''' own input. For the client, cover and item extra fields, posiciona_extra reads the selected
''' field's type: it either shows a date editor or shows a combo of stored answers loaded by
''' carrega_extra. cmdConfirma reads back whichever editor is visible.
''' </summary>
Public Class frmBuscaCliente

    ''' <summary>
    ''' True only while Load runs; the three extra-field SelectedIndexChanged handlers test it so
    ''' that the SelectedIndex = 0 assignments made inside carrega_combos do not call
    ''' posiciona_extra before Load has finished.
    ''' </summary>
    Dim wl_primeira As Boolean
    ''' <summary>
    ''' The "cliente", "capa" and "item" tables hold extra-field definitions, and their rows are
    ''' added to cmbExtraCliente, cmbExtraCapa and cmbExtraItem in row order, so each combo's
    ''' SelectedIndex is used directly as a row index into its table; the three "conteudo" tables
    ''' hold the answers loaded for the currently selected field.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmBuscaCliente_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Runs every time the form is activated, not only the first time.
        txtNome.Focus()

    End Sub

    Private Sub frmBuscaCliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must be set before carrega_combos, which assigns SelectedIndex on the extra-field combos
        ' and so raises their SelectedIndexChanged events.
        wl_primeira = True

        ' All six tables are created before carrega_combos, posiciona_extra and carrega_extra look
        ' them up by name in ds.
        criar_tabela("cliente", ds)
        criar_tabela("capa", ds)
        criar_tabela("item", ds)
        criar_tabela("conteudocliente", ds)
        criar_tabela("conteudocapa", ds)
        criar_tabela("conteudoitem", ds)

        ' Re-enabled first because carrega_combos disables each option whose definition table
        ' comes back with no rows.
        optExtraCliente.Enabled = True
        optExtraCapa.Enabled = True
        optExtraItem.Enabled = True

        cmbExtraCliente.Properties.Items.Clear()
        cmbConteudoCliente.Properties.Items.Clear()
        dteExtraCliente.EditValue = Nothing
        cmbExtraCapa.Properties.Items.Clear()
        cmbConteudoCapa.Properties.Items.Clear()
        dteExtraCapa.EditValue = Nothing
        cmbExtraItem.Properties.Items.Clear()
        cmbConteudoItem.Properties.Items.Clear()
        dteExtraItem.EditValue = Nothing
        ' The date editors start hidden and the answer combos keep their designer visibility;
        ' posiciona_extra swaps the two when the field type requires it.
        dteExtraCliente.Visible = False
        dteExtraCapa.Visible = False
        dteExtraItem.Visible = False

        carrega_combos()

        txtNome.Text = ""
        txtDescricao.Text = ""
        txtAnoFab.Text = ""
        txtAnoMod.Text = ""
        txtRE.Text = ""
        txtPessoas.Text = ""
        txtProposta.Text = ""
        mskPlaca.Text = ""
        txtCodigo.Text = ""
        txtObs.Text = ""
        txtCPFCNPJ.Text = ""
        txtFone.Text = ""
        txtPasta.Text = ""
        txtEmail.Text = ""

        ' Every criterion input starts disabled, so once optNome is checked below only txtNome is
        ' editable.
        txtDescricao.Enabled = False
        txtAnoFab.Enabled = False
        txtAnoMod.Enabled = False
        txtRE.Enabled = False
        txtPessoas.Enabled = False
        cmbRamo.Enabled = False
        txtProposta.Enabled = False
        mskPlaca.Enabled = False
        cmbProdutor.Enabled = False
        txtCodigo.Enabled = False
        txtObs.Enabled = False
        fraPessoa.Enabled = False
        ' Gives the person-type search a default, so optPessoa always has a value to send.
        optFisicas.Checked = True
        txtCPFCNPJ.Enabled = False
        txtFone.Enabled = False
        txtPasta.Enabled = False
        txtEmail.Enabled = False
        cmbExtraCliente.Enabled = False
        cmbConteudoCliente.Enabled = False
        dteExtraCliente.Enabled = False
        cmbExtraCapa.Enabled = False
        cmbConteudoCapa.Enabled = False
        dteExtraCapa.Enabled = False
        cmbExtraItem.Enabled = False
        cmbConteudoItem.Enabled = False
        dteExtraItem.Enabled = False


        ' Checking optNome normally raises its CheckedChanged, which enables txtNome; the explicit
        ' enable on the next line covers the case where it was already checked and no event fires.
        optNome.Checked = True
        txtNome.Enabled = True

        wl_primeira = False

    End Sub

    ''' <summary>
    ''' Fills the branch and producer lookups, then loads the three extra-field definition tables
    ''' and copies their rows into the combos. It has no declared return type, so it returns Object,
    ''' and it always returns True.
    ''' </summary>
    Public Function carrega_combos()

        'carrega combo ramos
        abrir_cn()
        ' The shared connection cn is opened just above and closed after the three carrega_tabela
        ' calls, so all of these fills use the same open connection.
        RamosTableAdapter.Connection = cn
        RamosTableAdapter.Fill_todos(DsetCadastro.ramos)
        ' Selects the first branch, which becomes the default value for a search by branch.
        cmbRamo.ItemIndex = 0

        'Carrega combo produtores
        ProdutoresTableAdapter.Connection = cn
        ' A user with the Produtor profile gets only the producer row for their own CODPRODUTOR;
        ' every other profile gets the full list.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            ProdutoresTableAdapter.Fill_codprod(DsetCadastro.produtores, stUsuario.CODPRODUTOR)
        Else
            ProdutoresTableAdapter.Fill(DsetCadastro.produtores)
        End If
        cmbProdutor.ItemIndex = 0

        carrega_tabela("cliente", "apoiocamposcliente", "ordem", ds)
        ' Cover and item fields are joined to ramos so each row carries nomeramo, and they are
        ' sorted by branch order and then field order; the combo entries built below follow this
        ' same row order.
        carrega_tabela_cm("capa", "apoiocampossegurocapa", "ordem", ds, "select * from apoiocampossegurocapa inner join ramos on apoiocampossegurocapa.codramo=ramos.codramo order by ramos.ordem,apoiocampossegurocapa.ordem")
        carrega_tabela_cm("item", "apoiocamposseguroitem", "ordem", ds, "select * from apoiocamposseguroitem inner join ramos on apoiocamposseguroitem.codramo=ramos.codramo order by ramos.ordem,apoiocamposseguroitem.ordem")

        cn.Close()

        Dim n As Integer

        ' An option whose definition table is empty is disabled, so the user cannot pick an extra
        ' search that has no fields; otherwise one entry is added per row, which keeps combo index
        ' equal to row index.
        If ds.Tables("cliente").Rows.Count = 0 Then
            optExtraCliente.Enabled = False
        Else
            For n = 0 To ds.Tables("cliente").Rows.Count - 1
                cmbExtraCliente.Properties.Items.Add(ds.Tables("cliente").Rows(n).Item("descricao"))
            Next
            cmbExtraCliente.SelectedIndex = 0
        End If

        If ds.Tables("capa").Rows.Count = 0 Then
            optExtraCapa.Enabled = False
        Else
            For n = 0 To ds.Tables("capa").Rows.Count - 1
                ' Entry text joins the trimmed branch name and field description; for example,
                ' nomeramo "Auto  " and descricao " Cor" give "Auto - Cor".
                cmbExtraCapa.Properties.Items.Add(Trim(ds.Tables("capa").Rows(n).Item("nomeramo")) & " - " & Trim(ds.Tables("capa").Rows(n).Item("descricao")))
            Next
            cmbExtraCapa.SelectedIndex = 0
        End If

        If ds.Tables("item").Rows.Count = 0 Then
            optExtraItem.Enabled = False
        Else
            For n = 0 To ds.Tables("item").Rows.Count - 1
                cmbExtraItem.Properties.Items.Add(Trim(ds.Tables("item").Rows(n).Item("nomeramo")) & " - " & Trim(ds.Tables("item").Rows(n).Item("descricao")))
            Next
            cmbExtraItem.SelectedIndex = 0
        End If

        Return True

    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Closes without touching wl_confirma, unlike cmdConfirma, which sets it to True before
        ' disposing.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs exactly one query, chosen by the checked criterion, to refill
    ''' frmInicial.DsDevClientes.clientes. Any failed input check shows a message, focuses the field
    ''' and exits, leaving the form open with the grid untouched. After a successful fill it applies
    ''' the grid filters and sort, sets wl_confirma and disposes the form.
    ''' </summary>
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        Dim wc_cpfcnpj As String
        Dim wc_digito As String
        Dim n As Integer

        ' Select Case True runs only the branch of the first option found checked, in the order
        ' written here.
        Select Case True
            Case optNome.Checked
                ' Exit Sub on a failed check skips the fill and all the grid setup below.
                If verifica_campo_vazio(txtNome, "Informe parte do nome do cliente.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_Parte_Nome(frmInicial.DsDevClientes.clientes, Trim(txtNome.Text))
            Case optDescricao.Checked
                If verifica_campo_vazio(txtDescricao, "Informe parte do modelo do veículo.") = False Then Exit Sub
                ' The choice of query depends on which year boxes are filled; for example, a
                ' fabrication year of "2010" with a blank model year calls Fill_Modelo_Fab with
                ' Val("2010") = 2010. Val reads only leading digits, so "20x" becomes 20.
                If Trim(txtAnoFab.Text) = "" And Trim(txtAnoMod.Text) = "" Then
                    frmInicial.ClientesTableAdapter.Fill_Modelo(frmInicial.DsDevClientes.clientes, Trim(txtDescricao.Text))
                ElseIf Trim(txtAnoFab.Text) <> "" And Trim(txtAnoMod.Text) <> "" Then
                    frmInicial.ClientesTableAdapter.Fill_Modelo_Fab_Mod(frmInicial.DsDevClientes.clientes, Trim(txtDescricao.Text), Val(txtAnoFab.Text), Val(txtAnoMod.Text))
                ElseIf Trim(txtAnoFab.Text) <> "" Then
                    frmInicial.ClientesTableAdapter.Fill_Modelo_Fab(frmInicial.DsDevClientes.clientes, Trim(txtDescricao.Text), Val(txtAnoFab.Text))
                Else
                    frmInicial.ClientesTableAdapter.Fill_Modelo_Mod(frmInicial.DsDevClientes.clientes, Trim(txtDescricao.Text), Val(txtAnoMod.Text))
                End If
            Case optRe.Checked
                If verifica_campo_vazio(txtRE, "Informe parte da descrição do Seguro RE.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_DescricaoRE(frmInicial.DsDevClientes.clientes, Trim(txtRE.Text))
            Case optPessoas.Checked
                If verifica_campo_vazio(txtPessoas, "Informe parte do nome do titular.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_Titular(frmInicial.DsDevClientes.clientes, Trim(txtPessoas.Text))
            Case optRamo.Checked
                ' No empty check here: the branch combo's EditValue is passed as is, and
                ' carrega_combos already selected the first branch.
                frmInicial.ClientesTableAdapter.Fill_Ramo(frmInicial.DsDevClientes.clientes, cmbRamo.EditValue)
            Case optProposta.Checked
                If verifica_campo_vazio(txtProposta, "Informe o número da proposta, apólice ou endosso.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_Proposta(frmInicial.DsDevClientes.clientes, Trim(txtProposta.Text))
            Case optPlaca.Checked
                ' Text that trims to a lone "-" is treated as an empty plate; any other partial
                ' entry is passed to Fill_Placa as typed.
                If Trim(mskPlaca.Text) = "-" Then
                    mensagem("Informe a placa do veículo segurado.")
                    mskPlaca.Focus()
                    Exit Sub
                End If
                frmInicial.ClientesTableAdapter.Fill_Placa(frmInicial.DsDevClientes.clientes, Trim(mskPlaca.Text))
            Case optProdutor.Checked
                frmInicial.ClientesTableAdapter.Fill_Produtor(frmInicial.DsDevClientes.clientes, cmbProdutor.EditValue)
            Case optCodigo.Checked
                If verifica_campo_vazio(txtCodigo, "Informe o código do cliente.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_Codigo(frmInicial.DsDevClientes.clientes, strzero(txtCodigo.Text, 5))
            Case optObs.Checked
                If verifica_campo_vazio(txtObs, "Informe parte do campo de observações do cliente.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_Obs(frmInicial.DsDevClientes.clientes, Trim(txtObs.Text))
            Case optPessoa.Checked
                ' Passes "F" when optFisicas is checked and "J" otherwise.
                frmInicial.ClientesTableAdapter.Fill_Pessoa(frmInicial.DsDevClientes.clientes, IIf(optFisicas.Checked, "F", "J"))
            Case optCPFCNPJ.Checked
                If verifica_campo_vazio(txtCPFCNPJ, "Informe CPF/CNPJ do cliente.") = False Then Exit Sub
                wc_cpfcnpj = ""
                wc_digito = ""
                ' Keeps only the digits, so "123.456.789-01" and "12345678901" both yield
                ' "12345678901".
                For n = 1 To Len(txtCPFCNPJ.Text)
                    wc_digito = Mid(txtCPFCNPJ.Text, n, 1)
                    If wc_digito = "1" Or wc_digito = "2" Or wc_digito = "3" Or wc_digito = "4" Or wc_digito = "5" Or wc_digito = "6" Or wc_digito = "7" Or wc_digito = "8" Or wc_digito = "9" Or wc_digito = "0" Then
                        wc_cpfcnpj = wc_cpfcnpj & wc_digito
                    End If
                Next
                ' With 11 digits the box is rewritten as 123.456.789-01; with 14 digits, for
                ' example "12345678000199", it becomes 12.345.678/0001-99. Any other length leaves
                ' the text as typed. The query then uses the rewritten text, so the search sees
                ' the same format however the user typed it.
                Select Case Len(wc_cpfcnpj)
                    Case 11
                        txtCPFCNPJ.Text = Mid(wc_cpfcnpj, 1, 3) & "." & Mid(wc_cpfcnpj, 4, 3) & "." & Mid(wc_cpfcnpj, 7, 3) & "-" & Mid(wc_cpfcnpj, 10, 2)
                    Case 14
                        txtCPFCNPJ.Text = Mid(wc_cpfcnpj, 1, 2) & "." & Mid(wc_cpfcnpj, 3, 3) & "." & Mid(wc_cpfcnpj, 6, 3) & "/" & Mid(wc_cpfcnpj, 9, 4) & "-" & Mid(wc_cpfcnpj, 13, 2)
                End Select
                frmInicial.ClientesTableAdapter.Fill_CPFCNPJ(frmInicial.DsDevClientes.clientes, Trim(txtCPFCNPJ.Text))
            Case optFone.Checked
                If verifica_campo_vazio(txtFone, "Informe o telefone ou parte do telefone do segurado.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_Fone(frmInicial.DsDevClientes.clientes, Trim(txtFone.Text))
            Case optPasta.Checked
                If verifica_campo_vazio(txtPasta, "Informe o número da pasta.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_Pasta(frmInicial.DsDevClientes.clientes, Trim(txtPasta.Text))
            Case optEmail.Checked
                If verifica_campo_vazio(txtEmail, "Informe o email ou parte do email do segurado.") = False Then Exit Sub
                frmInicial.ClientesTableAdapter.Fill_Email(frmInicial.DsDevClientes.clientes, Trim(txtEmail.Text))
            Case optExtraCliente.Checked
                ' The date editor's visibility, set by posiciona_extra from the field type,
                ' decides between a date search and a text-answer search; the field key is the
                ' "codigo" column of the "cliente" row at the combo's index.
                If dteExtraCliente.Visible = True Then
                    If dteExtraCliente.EditValue = Nothing Then
                        mensagem("Informe a data para o campo extra do cliente.")
                        dteExtraCliente.Focus()
                        Exit Sub
                    End If
                    frmInicial.ClientesTableAdapter.Fill_ExtraClienteData(frmInicial.DsDevClientes.clientes, dteExtraCliente.DateTime, ds.Tables("cliente").Rows(cmbExtraCliente.SelectedIndex).Item("codigo"))
                Else
                    ' The answer list is empty when carrega_extra found no stored answers for this
                    ' field, so there is nothing to search for.
                    If cmbConteudoCliente.Properties.Items.Count = 0 Then
                        mensagem("Não existem respostas cadastradas para o campo extra selecionado.")
                        Exit Sub
                    Else
                        frmInicial.ClientesTableAdapter.Fill_ExtraCliente(frmInicial.DsDevClientes.clientes, Trim(cmbConteudoCliente.Text), ds.Tables("cliente").Rows(cmbExtraCliente.SelectedIndex).Item("codigo"))
                    End If
                End If
            Case optExtraCapa.Checked
                If dteExtraCapa.Visible = True Then
                    If dteExtraCapa.EditValue = Nothing Then
                        mensagem("Informe a data para o campo extra da capa da proposta.")
                        dteExtraCapa.Focus()
                        Exit Sub
                    End If
                    ' Cover fields are keyed by the "chavecampo" column instead of "codigo".
                    frmInicial.ClientesTableAdapter.Fill_ExtraCapaData(frmInicial.DsDevClientes.clientes, dteExtraCapa.DateTime, ds.Tables("capa").Rows(cmbExtraCapa.SelectedIndex).Item("chavecampo"))
                Else
                    If cmbConteudoCapa.Properties.Items.Count = 0 Then
                        mensagem("Não existem respostas cadastradas para o campo extra selecionado.")
                        Exit Sub
                    Else
                        frmInicial.ClientesTableAdapter.Fill_ExtraCapa(frmInicial.DsDevClientes.clientes, Trim(cmbConteudoCapa.Text), ds.Tables("capa").Rows(cmbExtraCapa.SelectedIndex).Item("chavecampo"))
                    End If
                End If
            Case optExtraItem.Checked
                If dteExtraItem.Visible = True Then
                    If dteExtraItem.EditValue = Nothing Then
                        mensagem("Informe a data para o campo extra do item da proposta.")
                        dteExtraItem.Focus()
                        Exit Sub
                    End If
                    ' Item fields use tiporamo to pick the query for auto ("A"), RE ("R") or
                    ' persons ("P"); any other value matches no case, so nothing is filled, but
                    ' the grid setup and close below still run.
                    Select Case ds.Tables("item").Rows(cmbExtraItem.SelectedIndex).Item("tiporamo")
                        Case "A"
                            frmInicial.ClientesTableAdapter.Fill_ExtraAutoData(frmInicial.DsDevClientes.clientes, dteExtraItem.DateTime, ds.Tables("item").Rows(cmbExtraItem.SelectedIndex).Item("chavecampo"))
                        Case "R"
                            frmInicial.ClientesTableAdapter.Fill_ExtraREData(frmInicial.DsDevClientes.clientes, dteExtraItem.DateTime, ds.Tables("item").Rows(cmbExtraItem.SelectedIndex).Item("chavecampo"))
                        Case "P"
                            frmInicial.ClientesTableAdapter.Fill_ExtraPessoasData(frmInicial.DsDevClientes.clientes, dteExtraItem.DateTime, ds.Tables("item").Rows(cmbExtraItem.SelectedIndex).Item("chavecampo"))
                    End Select
                Else
                    If cmbConteudoItem.Properties.Items.Count = 0 Then
                        mensagem("Não existem respostas cadastradas para o campo extra selecionado.")
                        Exit Sub
                    Else
                        Select Case ds.Tables("item").Rows(cmbExtraItem.SelectedIndex).Item("tiporamo")
                            Case "A"
                                frmInicial.ClientesTableAdapter.Fill_ExtraAuto(frmInicial.DsDevClientes.clientes, Trim(cmbConteudoItem.Text), ds.Tables("item").Rows(cmbExtraItem.SelectedIndex).Item("chavecampo"))
                            Case "R"
                                frmInicial.ClientesTableAdapter.Fill_ExtraRE(frmInicial.DsDevClientes.clientes, Trim(cmbConteudoItem.Text), ds.Tables("item").Rows(cmbExtraItem.SelectedIndex).Item("chavecampo"))
                            Case "P"
                                frmInicial.ClientesTableAdapter.Fill_ExtraPessoas(frmInicial.DsDevClientes.clientes, Trim(cmbConteudoItem.Text), ds.Tables("item").Rows(cmbExtraItem.SelectedIndex).Item("chavecampo"))
                        End Select
                    End If
                End If
        End Select

        ' Produtor users see only rows whose produtor equals their CODPRODUTOR, unless option 160
        ' returns "S"; every other profile has the producer filter cleared.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            If confere_parametros_opcoes(160, True) = "S" Then
                frmInicial.GridView1.Columns("produtor").ClearFilter()
            Else
                frmInicial.GridView1.Columns("produtor").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[produtor] = '" & stUsuario.CODPRODUTOR & "'")
            End If
        Else
            frmInicial.GridView1.Columns("produtor").ClearFilter()
        End If

        ' When option 130 returns "S", the grid shows only rows with status = 1; otherwise the
        ' status filter is cleared.
        If confere_parametros_opcoes(130, True) = "S" Then
            frmInicial.GridView1.Columns("status").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo("[status] = 1")
        Else
            frmInicial.GridView1.Columns("status").ClearFilter()
        End If

        ' Sorts by client code only when wc_ordempadrao is "C"; any other value leaves the grid's
        ' existing sort as it is.
        If wc_ordempadrao = "C" Then
            frmInicial.GridView1.Columns("codigocliente").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        End If

        ' Moves focus to the first row of the refilled grid.
        frmInicial.GridView1.FocusedRowHandle = 0

        ' Set before Dispose so it is already True when the form goes away; cancel leaves it
        ' unchanged.
        wl_confirma = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns False after showing wc_aux and focusing the field when the trimmed text is empty, so
    ''' "   " counts as empty; callers exit on False.
    ''' </summary>
    Function verifica_campo_vazio(ByVal txtAux As DevExpress.XtraEditors.TextEdit, ByVal wc_aux As String) As Boolean

        Dim wc_auxiliar As String

        wc_auxiliar = Trim(txtAux.Text)
        If wc_auxiliar = "" Then
            mensagem(wc_aux)
            txtAux.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub optNome_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNome.CheckedChanged
        ' Each option's CheckedChanged fires both when it is checked and when it is unchecked, so
        ' the previous criterion's input is disabled as the new one is enabled and focused.
        txtNome.Enabled = optNome.Checked
        If optNome.Checked = True Then
            txtNome.Focus()
        End If
    End Sub

    Private Sub optDescricao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDescricao.CheckedChanged
        ' The fabrication and model year boxes are enabled and disabled together with the model
        ' description.
        txtDescricao.Enabled = optDescricao.Checked
        txtAnoFab.Enabled = optDescricao.Checked
        txtAnoMod.Enabled = optDescricao.Checked
        If optDescricao.Checked = True Then
            txtDescricao.Focus()
        End If
    End Sub

    Private Sub optRe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRe.CheckedChanged
        txtRE.Enabled = optRe.Checked
        If optRe.Checked = True Then
            txtRE.Focus()
        End If
    End Sub

    Private Sub optPessoas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPessoas.CheckedChanged
        txtPessoas.Enabled = optPessoas.Checked
        If optPessoas.Checked = True Then
            txtPessoas.Focus()
        End If
    End Sub

    Private Sub optRamo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRamo.CheckedChanged
        cmbRamo.Enabled = optRamo.Checked
        If optRamo.Checked = True Then
            cmbRamo.Focus()
        End If
    End Sub

    Private Sub optProposta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optProposta.CheckedChanged
        txtProposta.Enabled = optProposta.Checked
        If optProposta.Checked = True Then
            txtProposta.Focus()
        End If
    End Sub

    Private Sub optPlaca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPlaca.CheckedChanged
        mskPlaca.Enabled = optPlaca.Checked
        If optPlaca.Checked = True Then
            mskPlaca.Focus()
        End If
    End Sub

    Private Sub optProdutor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optProdutor.CheckedChanged
        cmbProdutor.Enabled = optProdutor.Checked
        If optProdutor.Checked = True Then
            cmbProdutor.Focus()
        End If
    End Sub

    Private Sub optCodigo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCodigo.CheckedChanged
        txtCodigo.Enabled = optCodigo.Checked
        If optCodigo.Checked = True Then
            txtCodigo.Focus()
        End If
    End Sub

    Private Sub optObs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optObs.CheckedChanged
        txtObs.Enabled = optObs.Checked
        If optObs.Checked = True Then
            txtObs.Focus()
        End If
    End Sub

    Private Sub optPessoa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPessoa.CheckedChanged
        ' The frame holding the physical and legal person choice is toggled as a whole; nothing is
        ' focused.
        fraPessoa.Enabled = optPessoa.Checked
    End Sub

    Private Sub optCPFCNPJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCPFCNPJ.CheckedChanged
        txtCPFCNPJ.Enabled = optCPFCNPJ.Checked
        If optCPFCNPJ.Checked = True Then
            txtCPFCNPJ.Focus()
        End If
    End Sub

    Private Sub optFone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFone.CheckedChanged
        txtFone.Enabled = optFone.Checked
        If optFone.Checked = True Then
            txtFone.Focus()
        End If
    End Sub

    Private Sub optEmail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEmail.CheckedChanged
        txtEmail.Enabled = optEmail.Checked
        If optEmail.Checked = True Then
            txtEmail.Focus()
        End If
    End Sub

    Private Sub optPasta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPasta.CheckedChanged
        txtPasta.Enabled = optPasta.Checked
        If optPasta.Checked = True Then
            txtPasta.Focus()
        End If
    End Sub

    Private Sub optExtraCliente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExtraCliente.CheckedChanged
        ' Resets to the first field before enabling. When the option is checked, posiciona_extra
        ' is called directly, because the reset raises no SelectedIndexChanged if the index is
        ' already 0.
        cmbExtraCliente.SelectedIndex = 0
        cmbExtraCliente.Enabled = optExtraCliente.Checked
        If optExtraCliente.Checked = True Then
            posiciona_extra("cliente", cmbExtraCliente, dteExtraCliente, "camposcliente", "codigo", cmbConteudoCliente, "conteudocliente", "tipo")
        Else
            ' When unchecked, restores the starting layout: date editor hidden and disabled,
            ' answer combo visible but disabled.
            dteExtraCliente.Visible = False
            dteExtraCliente.Enabled = False
            cmbConteudoCliente.Visible = True
            cmbConteudoCliente.Enabled = False
        End If
    End Sub

    Private Sub cmbExtraCliente_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExtraCliente.SelectedIndexChanged
        ' Skipped during Load, and run for every later selection to swap editors and reload the
        ' answers.
        If wl_primeira = False Then
            posiciona_extra("cliente", cmbExtraCliente, dteExtraCliente, "camposcliente", "codigo", cmbConteudoCliente, "conteudocliente", "tipo")
        End If
    End Sub

    Private Sub optExtraCapa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExtraCapa.CheckedChanged
        cmbExtraCapa.SelectedIndex = 0
        cmbExtraCapa.Enabled = optExtraCapa.Checked
        If optExtraCapa.Checked = True Then
            ' Cover fields read their type from "tipodado" and their key from "chavecampo", and
            ' load answers from campossegurocapa.
            posiciona_extra("capa", cmbExtraCapa, dteExtraCapa, "campossegurocapa", "chavecampo", cmbConteudoCapa, "conteudocapa", "tipodado")
        Else
            dteExtraCapa.Visible = False
            dteExtraCapa.Enabled = False
            cmbConteudoCapa.Visible = True
            cmbConteudoCapa.Enabled = False
        End If
    End Sub

    Private Sub cmbExtraCapa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExtraCapa.SelectedIndexChanged
        If wl_primeira = False Then
            posiciona_extra("capa", cmbExtraCapa, dteExtraCapa, "campossegurocapa", "chavecampo", cmbConteudoCapa, "conteudocapa", "tipodado")
        End If
    End Sub

    Private Sub optExtraItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExtraItem.CheckedChanged
        cmbExtraItem.SelectedIndex = 0
        cmbExtraItem.Enabled = optExtraItem.Checked
        If optExtraItem.Checked = True Then
            ' Item fields use the same columns as cover fields but load answers from
            ' camposseguroitem.
            posiciona_extra("Item", cmbExtraItem, dteExtraItem, "camposseguroitem", "chavecampo", cmbConteudoItem, "conteudoitem", "tipodado")
        Else
            dteExtraItem.Visible = False
            dteExtraItem.Enabled = False
            cmbConteudoItem.Visible = True
            cmbConteudoItem.Enabled = False
        End If
    End Sub

    Private Sub cmbExtraItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbExtraItem.SelectedIndexChanged
        If wl_primeira = False Then
            posiciona_extra("Item", cmbExtraItem, dteExtraItem, "camposseguroitem", "chavecampo", cmbConteudoItem, "conteudoItem", "tipodado")
        End If
    End Sub

    ''' <summary>
    ''' Reads the row at the combo's SelectedIndex in the definitions table wc_tabela. If its type
    ''' column wc_campotipo is "T", it shows the answer combo and loads it through carrega_extra;
    ''' any other value shows and focuses the date editor instead. wc_tabelaconteudo is the database
    ''' table and wc_tabelaconteudods the ds table that receives the answers. It always returns
    ''' True.
    ''' </summary>
    Function posiciona_extra(ByVal wc_tabela As String, ByRef cmbcombo As DevExpress.XtraEditors.ComboBoxEdit, ByRef dtedata As DevExpress.XtraEditors.DateEdit, ByVal wc_tabelaconteudo As String, ByVal wc_nomecampo As String, ByRef cmbconteudo As DevExpress.XtraEditors.ComboBoxEdit, ByVal wc_tabelaconteudods As String, ByVal wc_campotipo As String)
        If ds.Tables(wc_tabela).Rows(cmbcombo.SelectedIndex).Item(wc_campotipo) = "T" Then
            cmbconteudo.Visible = True
            cmbconteudo.Enabled = True
            dtedata.Visible = False
            dtedata.Enabled = False
            carrega_extra(wc_tabela, wc_tabelaconteudo, cmbcombo.SelectedIndex, wc_nomecampo, cmbconteudo, wc_tabelaconteudods)
        Else
            dtedata.Visible = True
            dtedata.Enabled = True
            cmbconteudo.Visible = False
            cmbconteudo.Enabled = False
            dtedata.Focus()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Loads the distinct stored answers for the field at row wn_linha into both
    ''' ds.Tables(wc_tabelaconteudods) and cmbconteudo. It always returns True.
    ''' </summary>
    Function carrega_extra(ByVal wc_tabela As String, ByVal wc_tabelaconteudo As String, ByVal wn_linha As Integer, ByVal wc_nomecampo As String, ByRef cmbconteudo As DevExpress.XtraEditors.ComboBoxEdit, ByVal wc_tabelaconteudods As String)

        Dim cmAux As OleDb.OleDbCommand
        Dim da As OleDb.OleDbDataAdapter
        Dim n As Integer

        cmAux = New OleDb.OleDbCommand
        cmAux.Connection = cn
        ' The table name is concatenated into the SQL text and comes only from the literals passed
        ' by the handlers; GROUP BY descricao returns each answer once, in alphabetical order.
        cmAux.CommandText = "select descricao from " & wc_tabelaconteudo & " where codcampo=@pcodcampo group by descricao order by descricao"
        cmAux.Parameters.Add("pcodcampo", OleDb.OleDbType.Integer)
        ' The key passed to the query is taken from column wc_nomecampo of the definition row,
        ' which is "codigo" for client fields and "chavecampo" for cover and item fields.
        cmAux.Parameters("pcodcampo").Value = ds.Tables(wc_tabela).Rows(wn_linha).Item(wc_nomecampo)
        ' Both targets are cleared before filling so answers from the previously selected field
        ' cannot remain.
        ds.Tables(wc_tabelaconteudods).Rows.Clear()
        cmbconteudo.Properties.Items.Clear()
        Try
            abrir_cn()
            da = New OleDb.OleDbDataAdapter(cmAux)
            ' Any exception from the fill is caught and ignored, and the connection is still
            ' closed in Finally; the table then has no rows and the combo takes the empty branch
            ' below.
            da.Fill(ds.Tables(wc_tabelaconteudods))
        Catch ex As Exception
        Finally
            cn.Close()
        End Try
        ' With answers, the first one is selected; with none, the text is blanked, and cmdConfirma
        ' later rejects the search because Items.Count is 0.
        If ds.Tables(wc_tabelaconteudods).Rows.Count <> 0 Then
            For n = 0 To ds.Tables(wc_tabelaconteudods).Rows.Count - 1
                cmbconteudo.Properties.Items.Add(ds.Tables(wc_tabelaconteudods).Rows(n).Item("descricao"))
            Next
            cmbconteudo.SelectedIndex = 0
        Else
            cmbconteudo.Text = ""
        End If

        Return True

    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name through wc_formhelp before showing frmHelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
