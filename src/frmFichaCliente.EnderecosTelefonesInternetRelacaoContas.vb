' Handles the client form's sub-lists of addresses, phones, internet contacts, relationships,
' accounts and cards, each kept as a table in DsetCliente and shown in a grid. Most add and edit
' handlers set a shared structure (stEndereco, stTelefone, stInternet) to operation "I" or "A"
' with confirma False. They then open a modal dialog and copy values back into a table row only if
' the dialog set confirma True. Relationship, account and card handlers signal through the form
' fields wc_auxoperacao and wl_confirmanivel2 instead. Grid focus is mapped to a table row index
' by wn_linhadev, and wl_primeira mutes the check-box and focus handlers while it is True.
Partial Public Class frmFichaCliente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Edits the focused address. The values go out to the dialog through stEndereco and come back
    ''' only on confirmation.
    ''' </summary>
    Private Sub cmdAlterarEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarEndereco.Click
        Dim lwo_dados As DataRow

        ' Stops when the grid is empty or no data row is focused (negative handle), so wn_linhadev
        ' is only called with a real row.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' Reads the table row that wn_linhadev maps to the focused grid row. Here it is used only
        ' to fill the dialog's starting values.
        lwo_dados = DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))

        ' "A" tells the dialog it is editing. confirma starts False so that closing the dialog
        ' without confirming leaves the row untouched.
        stEndereco.operacao = "A"
        stEndereco.confirma = False

        ' Loads the type code, not the description. The description is only received back, as
        ' tipoenderecodescr.
        stEndereco.tipoendereco = lwo_dados("codtipoendereco")
        stEndereco.cep = lwo_dados("cep")
        stEndereco.tipologradouro = lwo_dados("tipologradouro")
        stEndereco.logradouro = lwo_dados("logradouro")
        stEndereco.numero = lwo_dados("numero")
        stEndereco.complemento = lwo_dados("complemento")
        stEndereco.bairro = lwo_dados("bairro")
        stEndereco.cidade = lwo_dados("cidade")
        stEndereco.estado = lwo_dados("estado")

        lwo_dados = Nothing

        ' Modal call: the code below runs after the dialog closes, and reads whatever the dialog
        ' left in stEndereco.
        frmEnderecoDev.ShowDialog()

        If stEndereco.confirma Then
            ' Looks the row up again through wn_linhadev rather than reusing the earlier
            ' reference, which was released before the dialog opened.
            lwo_dados = DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))
            ' The address type is stored twice: the description in tipoendereco for display, and
            ' the code in codtipoendereco.
            lwo_dados("tipoendereco") = stEndereco.tipoenderecodescr
            lwo_dados("codtipoendereco") = stEndereco.tipoendereco
            lwo_dados("cep") = stEndereco.cep
            lwo_dados("tipologradouro") = stEndereco.tipologradouro
            lwo_dados("logradouro") = stEndereco.logradouro
            lwo_dados("numero") = stEndereco.numero
            lwo_dados("complemento") = stEndereco.complemento
            lwo_dados("bairro") = stEndereco.bairro
            lwo_dados("cidade") = stEndereco.cidade
            lwo_dados("estado") = stEndereco.estado
            ' Rebuilds the display text that the delete prompt shows, by joining the fields with
            ' single spaces and no trimming. For example, Rua, A, 10, an empty complement, Centro,
            ' X, SP and 01000 give "Rua A 10  Centro X SP 01000", with a double space where the
            ' complement is empty.
            lwo_dados("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep
            lwo_dados = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Deletes the focused address after a Yes/No prompt, using the same empty and focus guards as
    ''' the edit handler.
    ''' </summary>
    Private Sub cmdExcluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirEndereco.Click

        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        ' The prompt shows endereco_completo, so an address saved through the edit handler above
        ' shows its rebuilt text.
        If MsgBox("Pode excluir o endereço " & DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))("endereco_completo") & " ?", MsgBoxStyle.YesNo, "Excluir Endereço") = vbYes Then
            ' Rows.Remove takes the row out of the collection. The table-wide AcceptChanges that
            ' follows also marks every other pending added or modified row in this table as
            ' Unchanged.
            DsetCliente.enderecoscliente.Rows.Remove(DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1)))
            DsetCliente.enderecoscliente.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Makes the address check column behave like a single choice: every row is cleared, then the
    ''' focused row is set.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.EditValueChanged
        Dim wi_cont As Integer
        ' While wl_primeira is True, check-box edits don't clear the other rows.
        If wl_primeira Then
            Exit Sub
        End If
        ' Clears unb_check on every address row. This includes the focused one, so the test below
        ' always finds False there.
        For wi_cont = 0 To DsetCliente.enderecoscliente.Rows.Count - 1
            DsetCliente.enderecoscliente.Rows(wi_cont)("unb_check") = False
        Next
        ' After the loop, the focused row reads False, so this branch sets it True and leaves
        ' exactly one checked address.
        If DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))("unb_check") = False Then
            DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))("unb_check") = True
        Else
            DsetCliente.enderecoscliente.Rows(wn_linhadev(GridView1))("unb_check") = False
        End If
    End Sub

    ''' <summary>
    ''' Adds a phone row only when the dialog confirms. Cancelling leaves fonescliente unchanged.
    ''' </summary>
    Private Sub cmdIncluirTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirTelefone.Click
        Dim lwo_dados As DataRow

        stTelefone.operacao = "I"
        stTelefone.confirma = False

        frmTelefone.ShowDialog()

        If stTelefone.confirma Then
            ' NewRow builds a detached row with the table's schema. It joins the table, and so the
            ' grid, only at Rows.Add below.
            lwo_dados = DsetCliente.fonescliente.NewRow
            lwo_dados("tipotelefone") = stTelefone.tipotelefone
            lwo_dados("codtipotelefone") = stTelefone.codtipotelefone
            lwo_dados("telefone") = stTelefone.telefone
            lwo_dados("obs") = stTelefone.obs
            DsetCliente.fonescliente.Rows.Add(lwo_dados)
        End If

    End Sub

    ''' <summary>
    ''' Edits the focused phone in the same way as the address edit: the values are copied into
    ''' stTelefone, the dialog runs, and the values are written back on confirmation.
    ''' </summary>
    Private Sub cmdAlterarTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarTelefone.Click
        Dim lwo_dados As DataRow

        If GridView3.RowCount = 0 Then
            Exit Sub
        End If
        If GridView3.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' Both the type description and the code are loaded, so the dialog receives both.
        lwo_dados = DsetCliente.fonescliente.Rows(wn_linhadev(GridView3))

        stTelefone.operacao = "A"
        stTelefone.confirma = False

        stTelefone.tipotelefone = lwo_dados("tipotelefone")
        stTelefone.codtipotelefone = lwo_dados("codtipotelefone")
        stTelefone.telefone = lwo_dados("telefone")
        stTelefone.obs = lwo_dados("obs")
        lwo_dados = Nothing

        frmTelefone.ShowDialog()

        If stTelefone.confirma Then
            ' Fetches the row again through wn_linhadev after the modal dialog, and overwrites all
            ' four fields.
            lwo_dados = DsetCliente.fonescliente.Rows(wn_linhadev(GridView3))
            lwo_dados("tipotelefone") = stTelefone.tipotelefone
            lwo_dados("codtipotelefone") = stTelefone.codtipotelefone
            lwo_dados("telefone") = stTelefone.telefone
            lwo_dados("obs") = stTelefone.obs
            lwo_dados = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Deletes the focused phone after confirmation. The prompt names it by its telephone column.
    ''' </summary>
    Private Sub cmdExcluirTelefone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirTelefone.Click

        If GridView3.RowCount = 0 Then
            Exit Sub
        End If
        If GridView3.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If MsgBox("Pode excluir o telefone " & DsetCliente.fonescliente.Rows(wn_linhadev(GridView3))("telefone") & " ?", MsgBoxStyle.YesNo, "Excluir Telefone") = vbYes Then
            ' The AcceptChanges after Remove commits all pending changes in fonescliente, not only
            ' the removal.
            DsetCliente.fonescliente.Rows.Remove(DsetCliente.fonescliente.Rows(wn_linhadev(GridView3)))
            DsetCliente.fonescliente.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Adds an internet contact. The row padrao and unb_check are decided by whether the table
    ''' already has rows.
    ''' </summary>
    Private Sub cmdIncluirInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirInternet.Click
        Dim lwo_dados As DataRow

        stInternet.operacao = "I"
        stInternet.confirma = False

        frmInternet.ShowDialog()

        If stInternet.confirma Then
            lwo_dados = DsetCliente.internetcliente.NewRow
            lwo_dados("tipointernet") = stInternet.tipointernet
            lwo_dados("codtipointernet") = stInternet.codtipointernet
            lwo_dados("internet") = stInternet.internet
            lwo_dados("obs") = stInternet.obs
            ' The count is taken before Rows.Add. The first contact in an empty table becomes
            ' padrao "S" and checked, and every later one is "N" and unchecked.
            If DsetCliente.internetcliente.Rows.Count = 0 Then
                lwo_dados("padrao") = "S"
                lwo_dados("unb_check") = True
            Else
                lwo_dados("padrao") = "N"
                lwo_dados("unb_check") = False
            End If
            DsetCliente.internetcliente.Rows.Add(lwo_dados)
        End If

    End Sub

    ''' <summary>
    ''' Edits the focused internet contact. Only the type code, address and notes are preloaded into
    ''' stInternet.
    ''' </summary>
    Private Sub cmdAlterarInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarInternet.Click
        Dim lwo_dados As DataRow

        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        lwo_dados = DsetCliente.internetcliente.Rows(wn_linhadev(GridView2))

        stInternet.operacao = "A"
        stInternet.confirma = False

        ' tipointernet is not loaded here. After confirmation, the row's tipointernet is taken
        ' from whatever the dialog left in stInternet.
        stInternet.codtipointernet = lwo_dados("codtipointernet")
        stInternet.internet = lwo_dados("internet")
        stInternet.obs = lwo_dados("obs")
        lwo_dados = Nothing

        frmInternet.ShowDialog()

        If stInternet.confirma Then
            ' padrao and unb_check are not touched on edit, so the default marking survives any
            ' change to the contact.
            lwo_dados = DsetCliente.internetcliente.Rows(wn_linhadev(GridView2))
            lwo_dados("tipointernet") = stInternet.tipointernet
            lwo_dados("codtipointernet") = stInternet.codtipointernet
            lwo_dados("internet") = stInternet.internet
            lwo_dados("obs") = stInternet.obs
            lwo_dados = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Deletes the focused internet contact after a Yes/No prompt, then commits the table with
    ''' AcceptChanges.
    ''' </summary>
    Private Sub cmdExcluirInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirInternet.Click

        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        If GridView2.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If MsgBox("Pode excluir o contato via internet " & DsetCliente.internetcliente.Rows(wn_linhadev(GridView2))("internet") & " ?", MsgBoxStyle.YesNo, "Excluir Internet") = vbYes Then
            ' padrao on the remaining rows is not changed by the removal.
            DsetCliente.internetcliente.Rows.Remove(DsetCliente.internetcliente.Rows(wn_linhadev(GridView2)))
            DsetCliente.internetcliente.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' The same single-check rule as the address grid, applied to internetcliente. Only unb_check
    ''' changes, not padrao.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit2.EditValueChanged
        Dim wi_cont As Integer
        If wl_primeira Then
            Exit Sub
        End If
        ' Clears every row first, so the focused row always ends up as the only one checked.
        For wi_cont = 0 To DsetCliente.internetcliente.Rows.Count - 1
            DsetCliente.internetcliente.Rows(wi_cont)("unb_check") = False
        Next
        If DsetCliente.internetcliente.Rows(wn_linhadev(GridView2))("unb_check") = False Then
            DsetCliente.internetcliente.Rows(wn_linhadev(GridView2))("unb_check") = True
        Else
            DsetCliente.internetcliente.Rows(wn_linhadev(GridView2))("unb_check") = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps the relationship detail grid in step with the focused relationship in GridView4.
    ''' </summary>
    Private Sub GridView4_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView4.FocusedRowChanged
        If wl_primeira Then
            Exit Sub
        End If
        ' With no relationships, the detail table is emptied here, because
        ' exibe_dados_relacionamento needs a row to read.
        If GridView4.RowCount = 0 Then
            DsDevClientes.relacionamento_detalhe.Rows.Clear()
            Exit Sub
        End If
        If GridView4.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        ' Rebuilds the detail rows for the newly focused relationship.
        exibe_dados_relacionamento(wn_linhadev(GridView4))
    End Sub

    ''' <summary>
    ''' Opens the relationship dialog in insert mode. The dialog reports success through
    ''' wl_confirmanivel2.
    ''' </summary>
    Private Sub cmdIncluirRelacionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirRelacionamento.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        frmRelacionamento.ShowDialog()

        ' The Then branch is empty: only a confirmed dialog leads to the detail grid being rebuilt
        ' for the focused row.
        If Not wl_confirmanivel2 Then
        Else
            exibe_dados_relacionamento(wn_linhadev(GridView4))
        End If
    End Sub

    ''' <summary>
    ''' Edit mode for the relationship dialog. The guards ensure a relationship row is focused
    ''' before it opens.
    ''' </summary>
    Private Sub cmdAlterarRelacionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarRelacionamento.Click

        If GridView4.RowCount = 0 Then
            Exit Sub
        End If
        If GridView4.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        wc_auxoperacao = "A"
        wl_confirmanivel2 = False
        ' The dialog receives its mode through wc_auxoperacao, not through parameters.
        frmRelacionamento.ShowDialog()

        If Not wl_confirmanivel2 Then
        Else
            exibe_dados_relacionamento(wn_linhadev(GridView4))
        End If

    End Sub

    ''' <summary>
    ''' Removes the focused relationship after confirmation. This handler does not rebuild the
    ''' detail table.
    ''' </summary>
    Private Sub cmdExcluirRelacionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirRelacionamento.Click

        If GridView4.RowCount = 0 Then
            Exit Sub
        End If
        If GridView4.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If MsgBox("Pode excluir o relacionamento " & DsetCliente.relacao_cliente.Rows(wn_linhadev(GridView4))("relacaocliente_nome") & " ?", MsgBoxStyle.YesNo, "Excluir") = vbYes Then
            DsetCliente.relacao_cliente.Rows.Remove(DsetCliente.relacao_cliente.Rows(wn_linhadev(GridView4)))
            DsetCliente.relacao_cliente.AcceptChanges()
        End If

    End Sub
    ''' <summary>
    ''' Fills DsDevClientes.relacionamento_detalhe with label/text pairs (coluna1, coluna2) for one
    ''' relationship row. The order is CNH, CPF, DOCUMENTO, E.CIVIL, ENDEREÇO, TELEFONE and EMAIL,
    ''' and the function returns True.
    ''' </summary>
    Function exibe_dados_relacionamento(ByVal wn_linha As Integer)
        Dim ws_detalhe As String = ""
        Dim ws_aux As String
        Dim wr_dados As DataRow

        ws_aux = ""
        ' Clearing first means the detail table only ever holds data for the relationship passed
        ' in.
        DsDevClientes.relacionamento_detalhe.Rows.Clear()
        wr_dados = DsetCliente.relacao_cliente.Rows(wn_linha)
        ' A CNH row appears only if numerocnh is set. The optional parts are appended with " - ",
        ' so a number of 123 and category B give "Número CNH: 123 - Categoria: B".
        If Not IsDBNull(wr_dados("numerocnh")) Then
            ws_detalhe = ""
            ws_detalhe = "Número CNH: " & Trim(wr_dados("numerocnh"))
            If Not IsDBNull(wr_dados("validadecnh")) Then
                ws_detalhe = ws_detalhe & " - Validade: " & formatdate(wr_dados("validadecnh"))
            End If
            If Not IsDBNull(wr_dados("categoriacnh")) Then
                ws_detalhe = ws_detalhe & " - Categoria: " & Trim(wr_dados("categoriacnh"))
            End If
            If Not IsDBNull(wr_dados("primeiracnh")) Then
                ws_detalhe = ws_detalhe & " - Primeira Habilitação: " & formatdate(wr_dados("primeiracnh"))
            End If
            ' Rows.Add() with no arguments appends an empty row. The row at index Count - 1 is
            ' that new row, and it is then filled.
            DsDevClientes.relacionamento_detalhe.Rows.Add()
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna1") = "CNH"
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna2") = ws_detalhe
        End If
        If Not IsDBNull(wr_dados("cpfrel")) Then
            ' Skips a CPF that is blank or equals the mask literal with no digits, both checked
            ' after Trim.
            If Trim(wr_dados("cpfrel")) <> ".   .   -" And Trim(wr_dados("cpfrel")) <> "" Then
                DsDevClientes.relacionamento_detalhe.Rows.Add()
                DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna1") = "CPF"
                DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna2") = wr_dados("cpfrel")
            End If
        End If
        If Not IsDBNull(wr_dados("numdocrel")) Then
            If Trim(wr_dados("numdocrel")) <> "" Then
                ws_detalhe = ""
                ' find_dataset receives the apoiotipodocumento table, the column names codigo and
                ' descricao, and the row's tipodocrel. Its result becomes the document type label.
                ws_aux = find_dataset(DsetApoio.apoiotipodocumento, "codigo", "descricao", wr_dados("tipodocrel"))
                ws_detalhe = ws_detalhe & "Tipo de Documento: " & Trim(ws_aux)
                If Not IsDBNull(wr_dados("numdocrel")) Then
                    ws_detalhe = ws_detalhe & " - Número: " & Trim(wr_dados("numdocrel"))
                End If
                If Not IsDBNull(wr_dados("datadocrel")) Then
                    ws_detalhe = ws_detalhe & " - Emissão: " & formatdate(wr_dados("datadocrel"))
                End If
                ' Adds the issuing body only when it is present and not blank after trimming.
                If Not IsDBNull(wr_dados("orgaodocrel")) Then
                    If Trim(wr_dados("orgaodocrel")) <> "" Then
                        ws_detalhe = ws_detalhe & " - Orgão Emissor: " & Trim(wr_dados("orgaodocrel"))
                    End If
                End If
                DsDevClientes.relacionamento_detalhe.Rows.Add()
                DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna1") = "DOCUMENTO"
                DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna2") = ws_detalhe
            End If
        End If
        ' Unlike the other sections, the marital status row is added every time, whatever
        ' ecivilrel holds.
        ws_aux = find_dataset(DsetApoio.apoioecivil, "codigo", "descricao", wr_dados("ecivilrel"))
        DsDevClientes.relacionamento_detalhe.Rows.Add()
        DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna1") = "E.CIVIL"
        DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna2") = Trim(ws_aux)


        ' A type code of 0 means no address, so no ENDEREÇO row is added. The lookup result
        ' becomes part of the label, for example "ENDEREÇO " followed by the description.
        If wr_dados("CODTIPOENDERECO") <> 0 Then
            ws_detalhe = ""
            ws_aux = 0
            ws_aux = find_dataset(DsetApoio.apoioendereco, "codigo", "descricao", wr_dados("CODTIPOENDERECO"))
            ' Each part is trimmed and joined with single spaces. CEP is appended untrimmed, and
            ' the whole text is trimmed once more when stored.
            ws_detalhe = Trim(wr_dados("TIPOLOGRADOURO")) & " " & Trim(wr_dados("LOGRADOURO")) & " " & Trim(wr_dados("NUMERO")) & " " & Trim(wr_dados("COMPLEMENTO")) & " " & Trim(wr_dados("BAIRRO")) & " " & Trim(wr_dados("CIDADE")) & " " & Trim(wr_dados("ESTADO")) & " " & wr_dados("CEP")
            DsDevClientes.relacionamento_detalhe.Rows.Add()
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna1") = "ENDEREÇO " & ws_aux
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna2") = Trim(ws_detalhe)
        End If

        ' Telephone 1 and telephone 2 each produce a row only when their type code is nonzero. The
        ' label carries the phone type description.
        If wr_dados("CODTIPOTELEFONE1") <> 0 Then
            ws_aux = 0
            ws_aux = find_dataset(DsetApoio.apoiofone, "codigo", "descricao", wr_dados("CODTIPOTELEFONE1"))
            DsDevClientes.relacionamento_detalhe.Rows.Add()
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna1") = "TELEFONE " & Trim(ws_aux)
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna2") = wr_dados("telefone1")
        End If
        If wr_dados("CODTIPOTELEFONE2") <> 0 Then
            ws_aux = 0
            ws_aux = find_dataset(DsetApoio.apoiofone, "codigo", "descricao", wr_dados("CODTIPOTELEFONE2"))
            ws_detalhe = ws_detalhe & "TELEFONE " & Trim(ws_aux) & ": " & wr_dados("telefone2") & vbCrLf & vbCrLf
            DsDevClientes.relacionamento_detalhe.Rows.Add()
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna1") = "TELEFONE " & Trim(ws_aux)
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna2") = wr_dados("telefone2")
        End If
        ' Adds the e-mail row only when the e-mail trimmed is not empty.
        If Trim(wr_dados("email")) <> "" Then
            ws_detalhe = ws_detalhe & "EMAIL: " & wr_dados("email")
            DsDevClientes.relacionamento_detalhe.Rows.Add()
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna1") = "EMAIL"
            DsDevClientes.relacionamento_detalhe.Rows(DsDevClientes.relacionamento_detalhe.Rows.Count - 1)("coluna2") = wr_dados("email")
        End If
        wr_dados = Nothing
        ' The function result is set to True on every path that reaches the end.
        exibe_dados_relacionamento = True
    End Function

    ''' <summary>
    ''' Opens the account dialog in insert mode. Nothing else in this handler depends on the
    ''' dialog's outcome.
    ''' </summary>
    Private Sub cmdIncluirConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirConta.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        frmConta.ShowDialog()

        If Not wl_confirmanivel2 Then
        End If
    End Sub

    ''' <summary>
    ''' Opens the account dialog in edit mode, but only while an account row is focused in
    ''' GridView6.
    ''' </summary>
    Private Sub cmdAlterarConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarConta.Click

        If GridView6.RowCount = 0 Then
            Exit Sub
        End If
        If GridView6.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        wc_auxoperacao = "A"
        frmConta.ShowDialog()

        If Not wl_confirmanivel2 Then
        End If

    End Sub

    ''' <summary>
    ''' Deletes the focused account after a prompt that shows its conta column, and commits
    ''' contasdocliente with AcceptChanges.
    ''' </summary>
    Private Sub cmdExcluirConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirConta.Click

        If GridView6.RowCount = 0 Then
            Exit Sub
        End If
        If GridView6.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        If MsgBox("Pode excluir a conta " & DsetCliente.contasdocliente.Rows(wn_linhadev(GridView6))("conta") & " ?", MsgBoxStyle.YesNo, "Excluir") = vbYes Then
            DsetCliente.contasdocliente.Rows.Remove(DsetCliente.contasdocliente.Rows(wn_linhadev(GridView6)))
            DsetCliente.contasdocliente.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Opens the card dialog in insert mode, with wl_confirmanivel2 reset to False before it is
    ''' shown.
    ''' </summary>
    Private Sub cmdIncluirCartao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirCartao.Click
        wc_auxoperacao = "I"
        wl_confirmanivel2 = False
        frmCartao.ShowDialog()

        If Not wl_confirmanivel2 Then
        End If
    End Sub
End Class
