''' <summary>
''' Edits one dependent row in frmPropostaPessoas.DsetPessoas.seg_dependentes that belongs to the
''' item row selected in that form's GridView1. On load the form either clears its fields for an
''' insert (wc_auxoperacao "I") or finds the matching row and copies it into the controls.
''' cmdRelacionamento can prefill the fields from the client's relation list. cmdConfirma validates
''' the fields with consiste_campos and writes them back, adding a row first on insert. wl_primeira
''' mutes the change handlers while the controls are being filled, and wn_linhaalteracao carries the
''' target row index from Load to cmdConfirma.
''' </summary>
Public Class frmDependentes
    ''' <summary>
    ''' Index into seg_dependentes of the row being edited. Load's search sets it for edits, and
    ''' cmdConfirma sets it to the newly added last row for inserts.
    ''' </summary>
    Dim wn_linhaalteracao As Integer
    ''' <summary>
    ''' True while Load fills the controls, so the CheckedChanged and EditValueChanged handlers skip
    ''' their side effects.
    ''' </summary>
    Dim wl_primeira As Boolean
    Private Sub frmDependentes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before carrega_combos so that filling the lookups does not fire the relation
        ' defaults.
        wl_primeira = True
        carrega_combos()
        If wc_auxoperacao = "I" Then
            txtNOme.Text = ""
            txtNomeMae.Text = ""
            optMasculino.Checked = False
            optFeminino.Checked = False
            dteNascimento.EditValue = Nothing
            optAtivo.Checked = True
            fraExclusao.Visible = False
            ' For proposal types 1 and 3, the inclusion and start dates copy the proposal's start
            ' date when it has one. Other types default inclusion to today and leave the start
            ' date empty.
            If wn_auxtipoproposta = 1 Or wn_auxtipoproposta = 3 Then
                If frmPropostaPessoas.dteInicio.EditValue <> Nothing Then
                    dtInclusao.DateTime = frmPropostaPessoas.dteInicio.DateTime
                    dtInicio.DateTime = frmPropostaPessoas.dteInicio.DateTime
                Else
                    dtInclusao.EditValue = Nothing
                    dtInicio.EditValue = Nothing
                End If
            Else
                dtInclusao.DateTime = Today
                dtInicio.EditValue = Nothing
            End If
            dtExclusao.EditValue = Nothing
            dtFinal.EditValue = Nothing
            calValor.Value = 0
        Else
            ' Stays 0 when no row matches both keys, so row 0 is then loaded.
            wn_linhaalteracao = 0
            For i = 0 To frmPropostaPessoas.DsetPessoas.seg_dependentes.Rows.Count - 1
                With frmPropostaPessoas.DsetPessoas.seg_dependentes.Rows(i)
                    ' A row matches only when its ordem equals the ordem of GridView7's focused
                    ' row and its chaveitem equals that of the item row selected in GridView1.
                    If .Item("ordem") = frmPropostaPessoas.GridView7.GetRowCellValue(frmPropostaPessoas.GridView7.FocusedRowHandle, "ordem") And .Item("chaveitem") = frmPropostaPessoas.DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(frmPropostaPessoas.GridView1)).Item("chaveitem") Then
                        wn_linhaalteracao = i
                        Exit For
                    End If
                End With
            Next
            With frmPropostaPessoas.DsetPessoas.seg_dependentes.Rows(wn_linhaalteracao)
                txtNOme.Text = .Item("dependente")
                txtNomeMae.Text = .Item("nomemae")
                ' Any sexo value other than "M" selects feminine.
                If .Item("sexo") = "M" Then
                    optMasculino.Checked = True
                Else
                    optFeminino.Checked = True
                End If
                dteNascimento.DateTime = .Item("nascimento")
                dtInclusao.DateTime = .Item("dtinclusao")
                dtInicio.DateTime = .Item("dtiniciovig")
                ' Any status other than "A" counts as inactive and shows the exclusion frame with
                ' its dates.
                If .Item("status") = "A" Then
                    optAtivo.Checked = True
                    dtExclusao.EditValue = Nothing
                    dtFinal.EditValue = Nothing
                    fraExclusao.Visible = False
                Else
                    optInativo.Checked = True
                    dtExclusao.DateTime = .Item("dtexclusao")
                    dtFinal.DateTime = .Item("dtfinalvig")
                    fraExclusao.Visible = True
                End If
                LookUpEdit1.EditValue = .Item("relacao")
                cmbEcivil.EditValue = .Item("ecivil")
                calValor.Value = .Item("valor")
            End With
        End If
        ' Cleared only after every control is filled, so the handlers react only to later user
        ' changes.
        wl_primeira = False
    End Sub
    ''' <summary>
    ''' Fills the relation and marital-status lookup tables, and the relation list of client
    ''' wn_codcli, on the shared connection cn. It always returns True.
    ''' </summary>
    Public Function carrega_combos()
        ApoiorelacaoTableAdapter.Connection = cn
        ApoiorelacaoTableAdapter.Fill(DsetApoio.apoiorelacao)
        ApoioecivilTableAdapter.Connection = cn
        ApoioecivilTableAdapter.Fill(DsetApoio.apoioecivil)
        Relacao_clienteTableAdapter.Connection = cn
        Relacao_clienteTableAdapter.Fill_codcli(DsetCliente.relacao_cliente, wn_codcli)
        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        ' Nothing has been written to the dataset before confirmation, so closing the form
        ' discards the edits.
        Me.Dispose()
    End Sub

    Private Sub cmdRelacionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelacionamento.Click
        ' A focused row in GridView2 is required before its data is copied.
        If GridView2.RowCount = 0 Then Exit Sub
        If GridView2.FocusedRowHandle < 0 Then Exit Sub
        With DsetCliente.relacao_cliente.Rows(wn_linhadev(GridView2))
            txtNOme.Text = .Item("relacaocliente_nome")
            ' 01/01/1850 marks an empty birth date in the relation data, so the editor is cleared
            ' instead of showing that date.
            If formatdate(.Item("nascimento")) <> "01/01/1850" Then
                dteNascimento.DateTime = .Item("nascimento")
            Else
                dteNascimento.EditValue = Nothing
            End If
            ' A blank or unknown sex clears both options, which makes consiste_campos ask for it.
            Select Case .Item("sexo")
                Case "M"
                    optMasculino.Checked = True
                Case "F"
                    optFeminino.Checked = True
                Case Else
                    optMasculino.Checked = False
                    optFeminino.Checked = False
            End Select
            LookUpEdit1.EditValue = .Item("codtiporelacionamento")
            cmbEcivil.EditValue = .Item("ecivilrel")
        End With
    End Sub

    Private Sub optAtivo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAtivo.CheckedChanged
        ' Load sets the frame's visibility itself, so this handler acts only after loading.
        If wl_primeira = True Then Exit Sub
        If optAtivo.Checked = True Then
            fraExclusao.Visible = False
        Else
            fraExclusao.Visible = True
        End If
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        If wl_primeira = True Then Exit Sub
        ' The titular's name is used as the mother's name only when the field is still empty, the
        ' relation text starts with "FILH" and the titular's sex is "F". Text the user has typed
        ' is never replaced.
        If txtNomeMae.Text = "" Then
            If Mid(LookUpEdit1.Text, 1, 4) = "FILH" AndAlso frmPropostaPessoas.cmbSexo.EditValue = "F" Then
                txtNomeMae.Text = frmPropostaPessoas.txtTitular.Text
            End If
        End If
        ' The checks compare prefixes of the displayed relation text. For example, "FILHA ADOTIVA"
        ' matches only the 5-character "FILHA" test and selects feminine. The spouse relations
        ' also set the marital status to CASADO.
        If Mid(LookUpEdit1.Text, 1, 6) = "ESPOSA" Then
            optFeminino.Checked = True
            cmbEcivil.Text = "CASADO"
        End If
        If Mid(LookUpEdit1.Text, 1, 6) = "MARIDO" Then
            optMasculino.Checked = True
            cmbEcivil.Text = "CASADO"
        End If
        If Mid(LookUpEdit1.Text, 1, 5) = "FILHO" Then
            optMasculino.Checked = True
        End If
        If Mid(LookUpEdit1.Text, 1, 5) = "FILHA" Then
            optFeminino.Checked = True
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If consiste_campos() = False Then Exit Sub
        If wc_auxoperacao = "I" Then
            ' The new row is appended, so its index is Count - 1. For example, with 3 existing
            ' rows the new row gets index 3.
            frmPropostaPessoas.DsetPessoas.seg_dependentes.Rows.Add()
            wn_linhaalteracao = frmPropostaPessoas.DsetPessoas.seg_dependentes.Rows.Count - 1
        End If
        With frmPropostaPessoas.DsetPessoas.seg_dependentes.Rows(wn_linhaalteracao)
            ' chaveitem is rewritten on every confirmation from the item row currently selected in
            ' GridView1.
            .Item("chaveitem") = frmPropostaPessoas.DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(frmPropostaPessoas.GridView1)).Item("chaveitem")
            .Item("dependente") = txtNOme.Text
            .Item("nascimento") = dteNascimento.DateTime
            .Item("ecivil") = cmbEcivil.EditValue
            .Item("sexo") = IIf(optMasculino.Checked = True, "M", "F")
            .Item("dtinclusao") = dtInclusao.DateTime
            .Item("dtiniciovig") = dtInicio.DateTime
            ' The exclusion and final dates are written whatever the status is.
            .Item("dtexclusao") = dtExclusao.DateTime
            .Item("dtfinalvig") = dtFinal.DateTime
            .Item("status") = IIf(optAtivo.Checked = True, "A", "I")
            .Item("relacao") = LookUpEdit1.EditValue
            .Item("nomemae") = txtNomeMae.Text
            .Item("valor") = calValor.Value
            If wc_auxoperacao = "I" Then
                ' Only new rows get an ordem, counting down from 99999999 by row index; index 3
                ' gets 99999996. Edited rows keep their existing ordem.
                .Item("ordem") = 99999999 - wn_linhaalteracao
            End If
        End With
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure. It shows that failure's
    ''' message, focuses the control except for the sex check, and returns False. It returns True
    ''' only when every check passes.
    ''' </summary>
    Public Function consiste_campos() As Boolean
        If txtNOme.Text = "" Then
            mensagem("Nome do dependente deve ser informado.")
            txtNOme.Focus()
            Return False
        End If
        If optMasculino.Checked = False And optFeminino.Checked = False Then
            mensagem("Informe o sexo do dependente.")
            Return False
        End If
        If LookUpEdit1.ItemIndex = -1 Then
            mensagem("Relacionamento com o titular deve ser informado.")
            LookUpEdit1.Focus()
            Return False
        End If
        If cmbEcivil.ItemIndex = -1 Then
            mensagem("Estado civil deve ser informado.")
            cmbEcivil.Focus()
            Return False
        End If
        If Not myisdate(dteNascimento.DateTime) Then
            mensagem("Data de nascimento do dependente inválida.")
            dteNascimento.Focus()
            Return False
        End If
        ' The date is rejected if it equals Date.MinValue or the 01/01/1850 empty-date marker.
        If Not IsDate(dtInclusao.DateTime) Or dtInclusao.DateTime = Date.MinValue Or dtInclusao.DateTime = "01/01/1850" Then
            mensagem("Data de inclusão do dependente inválida.")
            dtInclusao.Focus()
            Return False
        End If
        If Not IsDate(dtInicio.DateTime) Or dtInicio.DateTime = Date.MinValue Or dtInicio.DateTime = "01/01/1850" Then
            mensagem("Data de início de vigência do dependente inválida.")
            dtInicio.Focus()
            Return False
        End If
        ' The exclusion and final-vigência dates are required only when the dependent is inactive.
        If optInativo.Checked = True Then
            If Not IsDate(dtExclusao.DateTime) Or dtExclusao.DateTime = Date.MinValue Or dtExclusao.DateTime = "01/01/1850" Then
                mensagem("Data de exclusão do dependente inválida.")
                dtExclusao.Focus()
                Return False
            End If
            If Not IsDate(dtFinal.DateTime) Or dtFinal.DateTime = Date.MinValue Or dtFinal.DateTime = "01/01/1850" Then
                mensagem("Data de final de vigência do dependente inválida.")
                dtFinal.Focus()
                Return False
            End If
        End If
        Return True
    End Function

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form identifies the calling form through wc_formhelp, so this value must be set
        ' before the help form is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
