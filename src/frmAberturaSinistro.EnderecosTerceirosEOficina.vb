' Event handlers that let the user keep the claim's single driver address, third parties and
' repair workshop. Address editing goes through the shared stEndereco record: a handler sets
' operacao and resets confirma, opens a modal dialog, and copies the fields into a
' DsetCliente.enderecoscliente row only if confirma comes back True. Third-party screens get their
' mode through wc_auxoperacao2. The workshop combo is refreshed while the wl_primeira flag mutes
' its change handler, and posiciona_oficina then loads the chosen workshop's details.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmAberturaSinistro
    Inherits System.Windows.Forms.Form

    Private Sub cmdIncluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirEndereco.Click
        ' One address at most: with a row already in the grid, inclusion stops here and the dialog
        ' never opens.
        If GridView4.RowCount = 1 Then
            Rotinas.mensagem("Pode ser incluido apenas um endereço para o condutor.")
            Return
        End If
        stEndereco.operacao = "I"
        ' confirma is reset before the dialog opens so that a True left over from an earlier
        ' dialog cannot add a row when this one is cancelled.
        stEndereco.confirma = False
        frmEnderecoDev.ShowDialog()
        If stEndereco.confirma Then
            Dim rowItem As DataRow = DsetCliente.enderecoscliente.NewRow()
            rowItem("tipoendereco") = stEndereco.tipoenderecodescr
            rowItem("codtipoendereco") = stEndereco.tipoendereco
            rowItem("cep") = stEndereco.cep
            rowItem("tipologradouro") = stEndereco.tipologradouro
            rowItem("logradouro") = stEndereco.logradouro
            rowItem("numero") = stEndereco.numero
            rowItem("complemento") = stEndereco.complemento
            rowItem("bairro") = stEndereco.bairro
            rowItem("cidade") = stEndereco.cidade
            rowItem("estado") = stEndereco.estado
            ' Parts are joined with single spaces and nothing is skipped, so an empty part leaves
            ' a double space. For example RUA, X, 5, empty complement, B, C, SP and a CEP give
            ' "RUA X 5  B C SP" followed by the CEP.
            rowItem("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep
            DsetCliente.enderecoscliente.Rows.Add(rowItem)
        End If
    End Sub

    Private Sub cmdAlterarEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarEndereco.Click
        If GridView4.RowCount = 0 Then
            Exit Sub
        End If
        ' A negative handle means no data row is focused, so there is no table row to edit.
        If GridView4.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Dim rowItem As DataRow = DsetCliente.enderecoscliente.Rows(Rotinas.wn_linhadev(GridView4))
        stEndereco.operacao = "A"
        stEndereco.confirma = False
        ' Only the type code is passed into the dialog. The type description written back
        ' afterwards comes from tipoenderecodescr, which the dialog returns.
        stEndereco.tipoendereco = rowItem("codtipoendereco")
        stEndereco.cep = rowItem("cep")
        stEndereco.tipologradouro = rowItem("tipologradouro")
        stEndereco.logradouro = rowItem("logradouro")
        stEndereco.numero = rowItem("numero")
        stEndereco.complemento = rowItem("complemento")
        stEndereco.bairro = rowItem("bairro")
        stEndereco.cidade = rowItem("cidade")
        stEndereco.estado = rowItem("estado")
        ' The row is looked up again after the dialog closes, so the values are written to
        ' whatever row GridView4 maps to at that moment.
        rowItem = Nothing
        frmEnderecoDev.ShowDialog()
        If stEndereco.confirma Then
            rowItem = DsetCliente.enderecoscliente.Rows(Rotinas.wn_linhadev(GridView4))
            rowItem("tipoendereco") = stEndereco.tipoenderecodescr
            rowItem("codtipoendereco") = stEndereco.tipoendereco
            rowItem("cep") = stEndereco.cep
            rowItem("tipologradouro") = stEndereco.tipologradouro
            rowItem("logradouro") = stEndereco.logradouro
            rowItem("numero") = stEndereco.numero
            rowItem("complemento") = stEndereco.complemento
            rowItem("bairro") = stEndereco.bairro
            rowItem("cidade") = stEndereco.cidade
            rowItem("estado") = stEndereco.estado
            rowItem("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep
            rowItem = Nothing
        End If
    End Sub

    Private Sub cmdExcluirEndereco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirEndereco.Click
        If GridView4.RowCount = 0 Then
            Exit Sub
        End If
        If GridView4.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Dim resposta As Integer
        resposta = MsgBox("Pode excluir o endereço " & DsetCliente.enderecoscliente.Rows(Rotinas.wn_linhadev(GridView4))("endereco_completo") & " ?", MsgBoxStyle.YesNo, "Excluir Endereço")
        If resposta <> vbYes Then
            Exit Sub
        End If
        ' Rows.Remove takes the row out of the collection at once. AcceptChanges then marks every
        ' remaining row in the table as Unchanged, which also clears any pending added or modified
        ' states.
        DsetCliente.enderecoscliente.Rows.Remove(DsetCliente.enderecoscliente.Rows(Rotinas.wn_linhadev(GridView4)))
        DsetCliente.enderecoscliente.AcceptChanges()
    End Sub


    Private Sub cmdEndCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEndCliente.Click
        stEndereco.confirma = False
        ' The client code from the first row of the cabec table is stored in the shared wn_codcli
        ' before the client-address picker opens.
        wn_codcli = ds.Tables("cabec").Rows(0).Item("codcli")
        frmEndercosdoCliente.ShowDialog()
        If stEndereco.confirma Then
            ' Picking an address from the client replaces the existing one rather than adding a
            ' second, which keeps the one-address rule.
            If GridView4.RowCount <> 0 Then
                DsetCliente.enderecoscliente.Rows.Clear()
            End If
            Dim rowItem As DataRow = DsetCliente.enderecoscliente.NewRow()
            rowItem("tipoendereco") = stEndereco.tipoenderecodescr
            rowItem("codtipoendereco") = stEndereco.tipoendereco
            rowItem("cep") = stEndereco.cep
            rowItem("tipologradouro") = stEndereco.tipologradouro
            rowItem("logradouro") = stEndereco.logradouro
            rowItem("numero") = stEndereco.numero
            rowItem("complemento") = stEndereco.complemento
            rowItem("bairro") = stEndereco.bairro
            rowItem("cidade") = stEndereco.cidade
            rowItem("estado") = stEndereco.estado
            rowItem("endereco_completo") = stEndereco.tipologradouro & " " & stEndereco.logradouro & " " & stEndereco.numero & " " & stEndereco.complemento & " " & stEndereco.bairro & " " & stEndereco.cidade & " " & stEndereco.estado & " " & stEndereco.cep
            DsetCliente.enderecoscliente.Rows.Add(rowItem)
        End If
    End Sub

    Private Sub cmdIncluirTerceiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirTerceiro.Click

        ' The mode goes to frmTerceiros only through wc_auxoperacao2: "I" for a new third party
        ' and "A" for an existing one.
        wc_auxoperacao2 = "I"
        frmTerceiros.ShowDialog()
    End Sub

    Private Sub cmdAlterarTerceiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterarTerceiro.Click
        If GridView3.RowCount = 0 Then
            Exit Sub
        End If
        wc_auxoperacao2 = "A"
        frmTerceiros.ShowDialog()
    End Sub

    Private Sub cmdExcluirTerceiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirTerceiro.Click
        If GridView3.RowCount = 0 Then
            Exit Sub
        End If
        Dim resposta As Integer
        resposta = MsgBox("Confirma exclusão do terceiro " & Trim(DsSinistro.sinistro_terceiros1.Rows(Rotinas.wn_linhadev(GridView3)).Item("nome")) & " ?", vbYesNo, "Excluir Terceiro")
        If resposta <> vbYes Then
            Exit Sub
        End If
        ' Delete only marks the row as Deleted. The AcceptChanges call that follows removes it
        ' from the collection.
        DsSinistro.sinistro_terceiros1.Rows(Rotinas.wn_linhadev(GridView3)).Delete()
        DsSinistro.sinistro_terceiros1.AcceptChanges()
    End Sub

    Private Sub cmbOficinas_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbOficinas.EditValueChanged
        ' While wl_primeira is True, changes to the combo made by code do not trigger
        ' posiciona_oficina.
        If Me.wl_primeira = True Then Exit Sub
        posiciona_oficina()
    End Sub

    Private Sub cmdOficina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOficina.Click
        'OFICINAS


        wl_primeira = True
        wc_auxoperacao3 = "I"
        wl_confirmanivel2 = False
        frmOficinaManutencao.ShowDialog()
        If wl_confirmanivel2 Then


            Oficinas_sinistroTableAdapter.Connection = cn
            Oficinas_sinistroTableAdapter.Fill(DsSinistro.oficinas_sinistro)
            ' After the refill, a placeholder row with key 0 and the name "NÃO INFORMADO" is added
            ' at the end of the list.
            Me.DsSinistro.oficinas_sinistro.Rows.Add()
            Me.DsSinistro.oficinas_sinistro.Rows(Me.DsSinistro.oficinas_sinistro.Rows.Count - 1).Item("chaveoficina") = 0
            Me.DsSinistro.oficinas_sinistro.Rows(Me.DsSinistro.oficinas_sinistro.Rows.Count - 1).Item("nomeoficina") = "NÃO INFORMADO"
            ' The highest key is selected, counting the placeholder. For keys 3 and 7 plus 0, this
            ' gives 7. If the list was empty, only 0 remains, so the placeholder is chosen.
            cmbOficinas.EditValue = Me.DsSinistro.oficinas_sinistro.Compute("MAX(CHAVEOFICINA)", "")
        End If
        ' The flag is lowered and posiciona_oficina is called directly, so the details load once
        ' whether or not the dialog was confirmed.
        wl_primeira = False
        posiciona_oficina()
    End Sub

    ''' <summary>
    ''' Fills oficinas1 for the key currently in cmbOficinas. A Nothing EditValue converts to 0, the
    ''' placeholder key. The return value is always True.
    ''' </summary>
    Public Function posiciona_oficina()
        Oficinas1TableAdapter.Connection = cn
        Oficinas1TableAdapter.Fill(DsSinistro.oficinas1, CInt(cmbOficinas.EditValue))
        Return True
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's trimmed name goes into the shared wc_formhelp before the help form opens
        ' without blocking this one.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()


    End Sub

End Class
