''' <summary>
''' Edits one address held in the shared stEndereco structure and hands the result back through that
''' same structure. On load it fills the lookup tables, seeds defaults when stEndereco.operacao is
''' "I", and copies the structure into the controls. The OK handler validates, copies the controls
''' back and sets confirma to True, while cancel sets it to False; the caller reads confirma after
''' the form is disposed. The two CEP buttons either query the typed code directly or open another
''' dialog, and after that dialog confirms, the form refreshes every control from stEndereco.
''' </summary>
Public Class frmEnderecoDev

    Private Sub frmEnderecoDev_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_combos()
        If stEndereco.operacao = "I" Then
            ' Defaults the address type to the first apoioendereco row, so carrega_combos must run
            ' first (it does, just above); an empty table would make Rows(0) throw.
            stEndereco.tipoendereco = DsetApoio.apoioendereco.Rows(0)("codigo")
            stEndereco.tipoenderecodescr = ""
            stEndereco.cep = ""
            stEndereco.tipologradouro = "RUA"
            stEndereco.logradouro = ""
            stEndereco.numero = ""
            stEndereco.complemento = ""
            stEndereco.bairro = ""
            stEndereco.cidade = ""
            ' The state defaults to the parameters row's estado, falling back to "SP" only when
            ' that column is DBNull.
            If Not IsDBNull(dsParametros.Tables.Item("parametros").Rows(0)("estado")) Then
                stEndereco.estado = dsParametros.Tables.Item("parametros").Rows(0)("estado")
            Else
                stEndereco.estado = "SP"
            End If
        End If

        cmbTipoEndereco.EditValue = stEndereco.tipoendereco
        txtCEP.Text = stEndereco.cep
        cmbTipoLogradouro.Text = stEndereco.tipologradouro
        txtLogradouro.Text = stEndereco.logradouro
        txtNumero.Text = stEndereco.numero
        txtComplemento.Text = stEndereco.complemento
        txtBairro.Text = stEndereco.bairro
        txtCidade.Text = stEndereco.cidade
        cmbEstado.EditValue = stEndereco.estado

    End Sub

    ''' <summary>
    ''' Repeats the load-time copy from stEndereco to the controls and returns True as an untyped
    ''' Object; callers ignore the value.
    ''' </summary>
    Function preenche_campos()
        cmbTipoEndereco.EditValue = stEndereco.tipoendereco
        txtCEP.Text = stEndereco.cep
        cmbTipoLogradouro.Text = stEndereco.tipologradouro
        txtLogradouro.Text = stEndereco.logradouro
        txtNumero.Text = stEndereco.numero
        txtComplemento.Text = stEndereco.complemento
        txtBairro.Text = stEndereco.bairro
        txtCidade.Text = stEndereco.cidade
        cmbEstado.EditValue = stEndereco.estado

        Return True
    End Function

    Function carrega_combos()
        ApoiotipologradouroTableAdapter.Connection = cn
        ApoiotipologradouroTableAdapter.Fill(DsetApoio.apoiotipologradouro)

        ApoioestadoTableAdapter.Connection = cn
        ApoioestadoTableAdapter.Fill(DsetApoio.apoioestado)

        ApoioenderecoTableAdapter.Connection = cn
        ApoioenderecoTableAdapter.Fill(DsetApoio.apoioendereco)

        ' Clearing first keeps a repeated call from doubling the street-type list.
        cmbTipoLogradouro.Properties.Items.Clear()
        For i As Integer = 0 To DsetApoio.apoiotipologradouro.Rows.Count - 1
            cmbTipoLogradouro.Properties.Items.Add(DsetApoio.apoiotipologradouro.Rows(i)("descricao"))
        Next

        Return True
    End Function

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' The form is disposed rather than hidden, so confirma is the only outcome the caller
        ' sees.
        stEndereco.confirma = False
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' A failed check returns before anything is written, leaving stEndereco exactly as the
        ' caller passed it.
        If Not consiste_campos() Then Exit Sub

        stEndereco.tipoendereco = cmbTipoEndereco.EditValue
        stEndereco.tipoenderecodescr = cmbTipoEndereco.Text
        stEndereco.cep = txtCEP.Text
        stEndereco.tipologradouro = cmbTipoLogradouro.Text
        stEndereco.logradouro = txtLogradouro.Text
        stEndereco.numero = txtNumero.Text
        stEndereco.complemento = txtComplemento.Text
        stEndereco.bairro = txtBairro.Text
        stEndereco.cidade = txtCidade.Text
        stEndereco.estado = cmbEstado.EditValue

        stEndereco.confirma = True
        Me.Dispose()
    End Sub

    Function consiste_campos()
        ' Checks stop at the first failure, show its message and focus that field, so only one
        ' problem is reported per click.
        If Trim(txtCEP.Text) = "" Then mensagem("CEP deve ser preenchido.") : txtCEP.Focus() : Return False
        ' Nine characters with no "_" placeholder means all eight digits plus the mask's hyphen.
        If Len(Trim(txtCEP.Text)) <> 9 Or InStr(txtCEP.Text, "_") > 0 Then mensagem("CEP incompleto.") : txtCEP.Focus() : Return False

        If Trim(txtLogradouro.Text) = "" Then mensagem("Logradouro deve ser preenchido.") : txtLogradouro.Focus() : Return False
        If Trim(txtNumero.Text) = "" Then mensagem("Número deve ser preenchido.") : txtNumero.Focus() : Return False
        If Trim(txtCidade.Text) = "" Then mensagem("Cidade deve ser preenchida.") : txtCidade.Focus() : Return False

        Return True
    End Function

    Private Sub cmdCompletarCEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCompletarCEP.Click

        If wl_demo Then
            mensagem("Opção disponível apenas na versão completa do sistema.")
            Exit Sub
        End If

        ' Assumes the masked form "12345-678": characters 1–5 and 7–9 are taken, skipping the
        ' hyphen at position 6.
        Dim wc_cep1 As String = Mid(Trim(txtCEP.Text), 1, 5)
        Dim wc_cep2 As String = Mid(Trim(txtCEP.Text), 7, 3)
        Dim wl_cep_ok1, wl_cep_ok2 As Boolean

        wl_cep_ok1 = InStr(wc_cep1, "_") = 0
        wl_cep_ok2 = InStr(wc_cep2, "_") = 0

        ' For example, "01310-100" has no "_" in either part and is looked up directly,
        ' "01310-___" goes to the prefix branch below, and "013__-100" is rejected as incorrect.
        If wl_cep_ok1 And wl_cep_ok2 Then

            DsetCEP.cepRUA.Rows.Clear()
            popular_tabela_cep(txtCEP.Text, 1, DsetCEP.cepRUA)


            If DsetCEP.cepRUA.Count = 0 Then
                mensagem("CEP não encotrado.")
                txtCEP.Focus()
            Else
                With DsetCEP.cepRUA.Rows(0)
                    ' Lookup values are uppercased and cut to 10, 60, 40 and 40 characters before
                    ' being placed in the controls.
                    cmbTipoLogradouro.Text = UCase(Mid(.Item("tiporua"), 1, 10))
                    txtLogradouro.Text = UCase(Mid(.Item("nomerua"), 1, 60))
                    txtBairro.Text = UCase(Mid(.Item("NOMEBAIRRO"), 1, 40))
                    txtCidade.Text = UCase(Mid(.Item("NOMECIDADE"), 1, 40))
                    cmbEstado.EditValue = .Item("CODIGOUF")
                End With
                txtNumero.Focus()
            End If

        ElseIf wl_cep_ok1 And wc_cep2 = "___" Then
            ' The five-digit prefix goes into the shared wc_auxvarchar before the dialog opens.
            wc_auxvarchar = Mid(txtCEP.Text, 1, 5)

            ' confirma is reset first so a True left by an earlier dialog cannot be mistaken for
            ' this one's answer.
            stEndereco.confirma = False
            frmCEPIncompleto.ShowDialog()

            If stEndereco.confirma Then
                ' The type, number and complement already typed are stored back first, because
                ' preenche_campos reloads every control from stEndereco and would otherwise
                ' replace them with older values.
                stEndereco.tipoendereco = cmbTipoEndereco.EditValue
                stEndereco.tipoenderecodescr = cmbTipoEndereco.Text
                stEndereco.numero = txtNumero.Text
                stEndereco.complemento = txtComplemento.Text
                preenche_campos()
                txtNumero.Focus()
            End If
        Else
            mensagem("CEP incorreto.")
        End If
    End Sub

    Private Sub cmdBuscaCEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuscaCEP.Click
        ' Same reset-then-check pattern as the prefix branch: only a True set during this dialog
        ' counts.
        stEndereco.confirma = False
        frmBuscaCEP.ShowDialog()
        If stEndereco.confirma Then
            ' Keeps the user's type, number and complement while the other fields are reloaded
            ' from what stEndereco holds after the dialog.
            stEndereco.tipoendereco = cmbTipoEndereco.EditValue
            stEndereco.tipoenderecodescr = cmbTipoEndereco.Text
            stEndereco.numero = txtNumero.Text
            stEndereco.complemento = txtComplemento.Text
            preenche_campos()
            txtNumero.Focus()
        End If

    End Sub

    Private Sub pctHelp_Click(sender As System.Object, e As System.EventArgs) Handles pctHelp.Click
        ' The form's own name is placed in the shared wc_formhelp before the help form is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
