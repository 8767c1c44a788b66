''' <summary>
''' Edits a single record of the nfe_prestadores table, either a new one or one loaded by key. On
''' load both table adapters share the connection cn, and the global wc_auxoperacao picks the mode.
''' The CEP button fills the address fields from a lookup table. For a city-only CEP it opens a
''' dialog instead, which hands back its result through the shared stEndereco structure. Confirm
''' commits the binding edit, validates, saves and sets wl_confirma, while cancel closes the form
''' without saving.
''' </summary>
Public Class frmCadastroPrestadoresManutencao

    Private Sub frmCadastroPrestadoresManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ApoioestadoTableAdapter.Connection = cn
        Me.ApoioestadoTableAdapter.Fill(Me.DsetApoio.apoioestado)
        Me.Nfe_prestadoresTableAdapter.Connection = cn
        '===========================================================================
        If wc_auxoperacao = "I" Then
            ' Clearing and then adding leaves exactly one row, so row 0 is the record that is
            ' edited, validated and saved; the state default needs apoioestado, filled above, to
            ' hold at least one row.
            DsNFE.nfe_prestadores.Rows.Clear()
            DsNFE.nfe_prestadores.Rows.Add()
            DsNFE.nfe_prestadores.Rows(0).Item("estado") = DsetApoio.apoioestado.Rows(0).Item("sigla")
        Else
            ' Later code reads Rows(0), so the key in wn_auxvarint must match an existing
            ' provider.
            Nfe_prestadoresTableAdapter.Fill_chave(Me.DsNFE.nfe_prestadores, wn_auxvarint)
        End If
    End Sub

#Region " ==================  T R A T A   C E P   E N D E R E Ç O  ================== "
    Private Sub cmdCompletarCEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCompletarCEP.Click
        '==========================================================================================
        'Verificar se existe algum dado digitado no CEP
        Dim ws_mask1, ws_mask2 As String
        Dim wl_ok1, wl_ok2 As Boolean
        ' The CEP mask is read as five digits, a separator and three digits, with underscores
        ' marking blank positions; for example "12345-___" gives wl_ok1 True and wl_ok2 False,
        ' which leads to the city-only branch.
        ws_mask1 = Mid(Trim(txtCEP.Text), 1, 5)
        ws_mask2 = Mid(Trim(txtCEP.Text), 7, 3)
        wl_ok1 = InStr(ws_mask1, "_") = 0
        wl_ok2 = InStr(ws_mask2, "_") = 0
        If wl_ok1 And wl_ok2 Then
            'Popular tabelas
            DsetCEP.cepRUA.Rows.Clear()
            ' Only the first row of the lookup result is used.
            popular_tabela_cep(txtCEP.Text, 1, DsetCEP.cepRUA)
            If DsetCEP.cepRUA.Rows.Count = 0 Then
                mensagem("CEP não encotrado.")
                txtCEP.Focus()
            Else
                With DsetCEP.cepRUA.Rows(0)
                    cmbTipoLogradouro.Text = .Item("tiporua")
                    txtLogradouro.Text = .Item("nomerua")
                    txtBairro.Text = .Item("NOMEBAIRRO")
                    ' The city is cut to 40 characters and copied into both the address city and
                    ' TextEdit1, the field checked as the issuing city.
                    txtCidade.Text = Mid(.Item("NOMECIDADE"), 1, 40)
                    TextEdit1.Text = Mid(.Item("NOMECIDADE"), 1, 40)
                    cmbEstado.EditValue = .Item("CODIGOUF")
                End With
                'Colocar cursor no número
                txtNumero.Focus()
            End If
        Else
            If wl_ok1 And ws_mask2 = "___" Then
                'Informado apenas o cep da CIDADE
                wc_auxvarchar = Mid(txtCEP.Text, 1, 5)
                ' confirma is reset before the dialog so that closing it without confirming leaves
                ' the fields untouched.
                stEndereco.confirma = False
                frmCEPIncompleto.ShowDialog()
                If stEndereco.confirma Then
                    ' The user's number and complement go into stEndereco first, because
                    ' preenche_campos overwrites those boxes from it.
                    stEndereco.numero = txtNumero.Text
                    stEndereco.complemento = txtComplemento.Text
                    preenche_campos()
                    txtNumero.Focus()
                End If
            Else
                'CEP INCORRETO.
                mensagem("CEP incorreto.")
            End If
        End If
    End Sub

    'esta função preenche os controles da tela com os dados obtidos no lookup
    'CEP.
    Function preenche_campos()
        ' It always returns True, and the caller ignores the result.
        txtCEP.Text = stEndereco.cep
        cmbTipoLogradouro.Text = stEndereco.tipologradouro
        txtLogradouro.Text = stEndereco.logradouro
        txtNumero.Text = stEndereco.numero
        txtComplemento.Text = stEndereco.complemento
        txtBairro.Text = stEndereco.bairro
        txtCidade.Text = stEndereco.cidade

        TextEdit1.Text = stEndereco.cidade

        cmbEstado.EditValue = stEndereco.estado
        Return True
    End Function
#End Region

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' EndEdit pushes any pending control values into the row so that validation and Update
        ' both see what was typed.
        Me.BindingSource.EndEdit()
        If Not consiste_campos() Then Exit Sub
        '===========================================================================
        Try
            '.  Atualiza tabela 
            Me.Nfe_prestadoresTableAdapter.Update(Me.DsNFE.nfe_prestadores)
            ' The flag is set only after Update succeeds; on an exception erro_comum runs and the
            ' form stays open.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure with a message and focus on the field; the
    ''' first three read the bound row and the rest read the text boxes.
    ''' </summary>
    Function consiste_campos()
        With DsNFE.nfe_prestadores.Rows(0)
            '.  CNPJ
            If Not Valida_CNPJ(.Item("cnpj")) Then
                mensagem("CNPJ inválido")
                txtCNPJ.Focus()
                Return False
            End If
            '.  Razão Social
            If Trim(.Item("razao").ToString) = "" Then
                mensagem("Razão Social ser preenchida.")
                TextEdit3.Focus()
                Return False
            End If
            '.  Cidade Emissao
            If Trim(.Item("cidade_emissao").ToString) = "" Then
                mensagem("Cidade de emissão ser preenchida.")
                TextEdit1.Focus()
                Return False
            End If
        End With

        '.  Verificar (Checar) CEP
        If Trim(txtCEP.Text) = "" Then
            mensagem("CEP deve ser preenchido.")
            txtCEP.Focus()
            Return False
        Else
            ' A length of 9 matches the 5+1+3 mask, and any underscore means the CEP is only
            ' partly filled.
            If Len(Trim(txtCEP.Text)) <> 9 Or InStr(txtCEP.Text, "_") > 0 Then
                mensagem("CEP incompleto.")
                txtCEP.Focus()
                Return False
            End If
        End If

        '.  Verificar (Checar) Logradouro
        If Trim(txtLogradouro.Text) = "" Then
            mensagem("Logradouro deve ser preenchido.")
            txtLogradouro.Focus()
            Return False
        End If

        '.  Verificar (Checar) Numero
        If Trim(txtNumero.Text) = "" Then
            mensagem("Número deve ser preenchido.")
            txtNumero.Focus()
            Return False
        End If

        '.  Verificar (Checar) Cidade
        If Trim(txtCidade.Text) = "" Then
            mensagem("Cidade deve ser preenchida.")
            txtCidade.Focus()
            Return False
        End If

        '.  Sucesso (True)
        Return True
    End Function

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name is passed through wc_formhelp before the help window is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
