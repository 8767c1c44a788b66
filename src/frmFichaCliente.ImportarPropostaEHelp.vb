Partial Public Class frmFichaCliente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the proposal confirmed in frmImportacaoProposta from dsImportaMemoria into this
    ''' form's in-memory tables. Only DsetCliente and the option buttons change here;
    ''' cmdSalvar_Click is what later writes these tables to the database.
    ''' </summary>
    Private Sub cmdImportarProposta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImportarProposta.Click
        Dim wc_codigocliente As String
        Dim confirma As Boolean
        Dim novoREgistro As DataRow
        Dim i As Integer

        Dim novoREgistroFone As DataRow

        stImporta.local = "C"
        ' ShowDialog is modal, so stImporta.confirma is read only after the dialog has closed.
        frmImportacaoProposta.ShowDialog()

        If stImporta.confirma Then
            Try
                ' The on-screen code is captured before the lookups below run and is written back
                ' into the row afterwards, so the row ends up with the code typed on screen.
                wc_codigocliente = txtCodigo.Text

                ' Only the first imported customer row is read. An empty table throws here and
                ' lands in the catch.
                With dsImportaMemoria.cliente.Rows(0)
                    ' Any pessoa other than "F" is treated as a company ("J").
                    If .Item("pessoa") = "F" Then

                        DsetCliente.clientes.Rows(0)("pessoa") = "F"
                        optFisica.Checked = True
                        DsetCliente.clientes.Rows(0)("cpf") = .Item("cpf")
                        DsetCliente.clientes.Rows(0)("tipodoc") = .Item("tipodoc")
                        DsetCliente.clientes.Rows(0)("numdoc") = UCase(.Item("numerodoc"))
                        DsetCliente.clientes.Rows(0)("datadoc") = .Item("emissaodoc")
                        ' The issuing body is upper-cased and cut to at most 10 characters.
                        DsetCliente.clientes.Rows(0)("orgaodoc") = Mid(UCase(.Item("orgaodoc")), 1, 10)
                        DsetCliente.clientes.Rows(0)("numerocnh") = .Item("numerocnh")

                        ' Only the first letter is tested. Any other letter leaves both the row's
                        ' sex and the option buttons as they were.
                        Select Case Mid(.Item("sexo"), 1, 1)
                            Case "M"
                                DsetCliente.clientes.Rows(0)("sexo") = "M"
                                optMasculino.Checked = True
                            Case "F"
                                DsetCliente.clientes.Rows(0)("sexo") = "F"
                                optFeminino.Checked = True
                        End Select

                        DsetCliente.clientes.Rows(0)("nascimento") = .Item("nascimento")
                        ' An imported ecivil of -1 keeps the value already in the row.
                        If .Item("ecivil") <> -1 Then
                            DsetCliente.clientes.Rows(0)("ecivil") = .Item("ecivil")
                        End If

                        lost_focus_cpf()

                    Else
                        DsetCliente.clientes.Rows(0)("pessoa") = "J"
                        optJuridica.Checked = True
                        DsetCliente.clientes.Rows(0)("cnpj") = .Item("cnpj")

                        lost_focus_cnpj()
                    End If

                    DsetCliente.clientes.Rows(0)("nome") = UCase(.Item("nome"))
                End With

                DsetCliente.clientes.Rows(0)("codigocliente") = wc_codigocliente

                ' A nonzero count counts as True. Only the first imported address is ever
                ' considered.
                If dsImportaMemoria.endereco.Rows.Count Then
                    'VERIFICA DUPLICIDADE
                    confirma = True
                    If DsetCliente.enderecoscliente.Rows.Count Then
                        For i = 0 To DsetCliente.enderecoscliente.Rows.Count - 1
                            ' Only the street name is compared, after acentos and Trim. Any
                            ' existing address on the same street blocks the import, whatever its
                            ' number or city.
                            If Trim(acentos(DsetCliente.enderecoscliente.Rows(i).Item("logradouro"))) = _
                              Trim(acentos(dsImportaMemoria.endereco.Rows(0).Item("logradouro"))) Then
                                confirma = False
                                Exit For
                            End If
                        Next
                    End If

                    If confirma Then
                        ' The flag is cleared first, so the address is added only if
                        ' frmNumeroComplemento sets it to True. cmdSalvar_Click also sets this
                        ' shared flag.
                        wl_confirma = False
                        frmNumeroComplemento.ShowDialog()
                        If wl_confirma Then
                            novoREgistro = DsetCliente.enderecoscliente.NewRow
                            With dsImportaMemoria.endereco.Rows(0)
                                novoREgistro("codtipoendereco") = .Item("tipoendereco")
                                novoREgistro("tipoendereco") = find_dataset(DsetApoio.apoioendereco, "codigo", "descricao", .Item("tipoendereco"))

                                novoREgistro("cep") = .Item("cep")
                                novoREgistro("tipologradouro") = UCase(.Item("tipologradouro"))
                                novoREgistro("logradouro") = UCase(.Item("logradouro"))
                                novoREgistro("numero") = UCase(.Item("numero"))
                                novoREgistro("complemento") = UCase(.Item("complemento"))
                                novoREgistro("bairro") = UCase(.Item("bairro"))
                                novoREgistro("cidade") = UCase(.Item("cidade"))
                                novoREgistro("estado") = UCase(.Item("estado"))
                                ' cmdSalvar_Click reads unb_check, not padrao, to store the
                                ' default flag as "S" or "N".
                                novoREgistro("padrao") = "S"
                                novoREgistro("unb_check") = True
                                ' The parts are joined with single spaces in a fixed order, so an
                                ' empty complemento leaves two spaces in a row.
                                novoREgistro("endereco_completo") = UCase(.Item("tipologradouro") & " " & .Item("logradouro") & " " & .Item("numero") & " " & .Item("complemento") & " " & .Item("bairro") & " " & .Item("cidade") & " " & .Item("estado") & " " & .Item("cep"))

                                DsetCliente.enderecoscliente.Rows.Add(novoREgistro)
                            End With
                        End If
                    End If
                End If

                'telefones
                For i = 0 To dsImportaMemoria.fones.Rows.Count - 1
                    ' Every imported phone is processed, unlike the address and the e-mail, where
                    ' only row 0 is used.
                    With dsImportaMemoria.fones.Rows(i)
                        'VERIFICA DUPLICIDADE
                        confirma = True
                        If DsetCliente.fonescliente.Rows.Count Then
                            For j As Integer = 0 To DsetCliente.fonescliente.Rows.Count - 1
                                ' The duplicate test compares trimmed numbers only. The same
                                ' number with a different type is still skipped.
                                If Trim(DsetCliente.fonescliente.Rows(j).Item("telefone")) = Trim(.Item("numero")) Then
                                    confirma = False
                                    Exit For
                                End If
                            Next
                        End If

                        If confirma Then
                            ' The same variable is reused for the e-mail row below.
                            novoREgistroFone = DsetCliente.fonescliente.NewRow

                            novoREgistroFone("tipotelefone") = find_dataset(DsetApoio.apoiofone, "codigo", "descricao", .Item("tipo"))
                            novoREgistroFone("codtipotelefone") = .Item("tipo")
                            novoREgistroFone("telefone") = Trim(.Item("numero"))
                            ' obs is set to an empty string rather than left null.
                            novoREgistroFone("obs") = ""

                            DsetCliente.fonescliente.Rows.Add(novoREgistroFone)
                        End If

                    End With
                Next

                If dsImportaMemoria.internet.Rows.Count Then
                    With dsImportaMemoria.internet.Rows(0)
                        'VERIFICA DUPLICIDADE
                        confirma = True
                        If DsetCliente.internetcliente.Rows.Count Then
                            For j As Integer = 0 To DsetCliente.internetcliente.Rows.Count - 1
                                ' The e-mail is compared exactly as stored, without Trim, so a
                                ' copy that differs only in spaces is added again.
                                If DsetCliente.internetcliente.Rows(j).Item("internet") = .Item("email") Then
                                    confirma = False
                                    Exit For
                                End If
                            Next
                        End If

                        If confirma Then
                            novoREgistroFone = DsetCliente.internetcliente.NewRow

                            ' Imported e-mails always get type code 1. Its description is looked
                            ' up in apoiointernet.
                            novoREgistroFone("tipointernet") = find_dataset(DsetApoio.apoiointernet, "codigo", "descricao", 1)
                            novoREgistroFone("codtipointernet") = 1
                            novoREgistroFone("internet") = .Item("email")
                            novoREgistroFone("obs") = ""
                            novoREgistroFone("padrao") = "S"
                            novoREgistroFone("unb_check") = True

                            DsetCliente.internetcliente.Rows.Add(novoREgistroFone)
                        End If

                    End With
                End If

                ' Pushes pending edits from the bound controls into the customer row.
                ' cmdSalvar_Click starts with the same call.
                clientesBindingSource.EndEdit()
            Catch ex As Exception
                ' Rows already added before a failure stay in the tables, since nothing here
                ' undoes them.
                Call erro_comum()
            End Try
        End If
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name is passed through a shared variable. frmHelp is opened with Show, so it
        ' is not modal and this form stays usable.
        wc_formhelp = Trim(Me.Name)

        frmHelp.Show()
    End Sub

End Class
