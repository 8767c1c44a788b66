' Edits one nfe_tomadores record. On load it either starts a single blank row, when wc_auxoperacao
' is "I", or fills the row keyed by wn_auxvarint. The CEP button splits the masked postal code
' into two parts. A complete code is looked up in DsetCEP.cepRUA to fill the address controls,
' while a code with only the first five digits goes to frmCEPIncompleto and comes back through the
' shared stEndereco structure. Confirm saves the row only after consiste_campos passes.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.Form


Public Class frmCadastroTomadoresManutencao

    Private Sub frmCadastroTomadoresManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ApoioestadoTableAdapter.Connection = cn
        Me.ApoioestadoTableAdapter.Fill(Me.DsetApoio.apoioestado)
        Me.Nfe_tomadoresTableAdapter.Connection = cn
        If wc_auxoperacao = "I" Then
            DsNFE.nfe_tomadores.Rows.Clear()
            DsNFE.nfe_tomadores.Rows.Add()
            ' The new row's state defaults to the sigla of the first apoioestado row, so an empty
            ' state table makes Rows(0) fail here.
            DsNFE.nfe_tomadores.Rows(0)("estado") = DsetApoio.apoioestado.Rows(0)("sigla")
        Else
            Me.Nfe_tomadoresTableAdapter.Fill_chave(Me.DsNFE.nfe_tomadores, wn_auxvarint)
        End If
    End Sub

    Private Sub cmdCompletarCEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCompletarCEP.Click
        Dim wd_parte1 As String
        Dim wd_parte2 As String
        ' Takes characters 1–5 and 7–9, skipping position 6 as the mask separator: "12345-678"
        ' gives "12345" and "678". Underscores mark mask positions still unfilled.
        wd_parte1 = Mid(Trim(Me.txtCEP.Text), 1, 5)
        wd_parte2 = Mid(Trim(Me.txtCEP.Text), 7, 3)
        Dim wl1, wl2 As Boolean
        wl1 = InStr(wd_parte1, "_") = 0
        wl2 = InStr(wd_parte2, "_") = 0
        If wl1 And wl2 Then
            DsetCEP.cepRUA.Rows.Clear()
            popular_tabela_cep(txtCEP.Text, 1, DsetCEP.cepRUA)
            If DsetCEP.cepRUA.Rows.Count = 0 Then
                mensagem("CEP não encotrado.")
                txtCEP.Focus()
            Else
                With DsetCEP.cepRUA.Rows(0)
                    cmbTipoLogradouro.Text = .Item("tiporua")
                    txtLogradouro.Text() = .Item("nomerua")
                    txtBairro.Text() = .Item("NOMEBAIRRO")
                    ' Cuts the city name to its first 40 characters.
                    txtCidade.Text = Mid(.Item("NOMECIDADE"), 1, 40)
                    cmbEstado.EditValue = .Item("CODIGOUF")
                End With
                txtNumero.Focus()
            End If
        ElseIf wl1 = True And wd_parte2 = "___" Then
            '+++++ROTINA PARA COMPLETAR O CEP MANUALMENTE, QUANDO O MESMO NÃO EXISTIR
            wc_auxvarchar = Mid(txtCEP.Text, 1, 5)
            ' Cleared before the dialog so that an earlier confirmation is not read again if this
            ' dialog closes without confirming.
            stEndereco.confirma = False
            frmCEPIncompleto.ShowDialog()
            If stEndereco.confirma Then
                ' Copies the number and complement already typed into stEndereco, so
                ' preenche_campos writes them back instead of replacing them.
                stEndereco.numero = Me.txtNumero.Text
                stEndereco.complemento = txtComplemento.Text
                preenche_campos()
                txtNumero.Focus()
            End If
        Else
            Rotinas.mensagem("CEP incorreto.")
        End If
    End Sub
    ''' <summary>
    ''' Copies every stEndereco field into its control and always returns True.
    ''' </summary>
    Function preenche_campos()
        Me.txtCEP.Text = stEndereco.cep

        Me.cmbTipoLogradouro.Text = stEndereco.tipologradouro
        Me.txtLogradouro.Text() = stEndereco.logradouro
        Me.txtNumero.Text = stEndereco.numero
        Me.txtComplemento.Text = stEndereco.complemento
        Me.txtBairro.Text() = stEndereco.bairro
        Me.txtCidade.Text = stEndereco.cidade
        Me.cmbEstado.EditValue() = stEndereco.estado
        Return True
    End Function

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Pushes pending control edits into the bound row, because consiste_campos reads the
        ' values from Rows(0).
        BindingSource.EndEdit()
        If Not consiste_campos() Then Exit Sub

        Try
            Me.Nfe_tomadoresTableAdapter.Update(Me.DsNFE.nfe_tomadores)
            ' Set only after a successful Update. On an exception, wl_confirma is left as it was
            ' and the form stays open.
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            Rotinas.erro_comum()
        End Try

    End Sub
    ''' <summary>
    ''' Checks run in order. The first failure shows a message, focuses its control and returns
    ''' False.
    ''' </summary>
    Function consiste_campos()
        With DsNFE.nfe_tomadores.Rows(0)
            If Valida_CNPJ(.Item("cnpj")) = False Then
                mensagem("CNPJ inválido")
                txtCNPJ.Focus()
                Return False
            End If
            If Trim(.Item("razao")) = "" Then
                mensagem("Razão Social ser preenchida.")
                TextEdit3.Focus()
                Return False
            End If
        End With
        If Trim(Me.txtCEP.Text) = "" Then
            Rotinas.mensagem("CEP deve ser preenchido.")
            Me.txtCEP.Focus()
            Return False
        End If
        ' A complete masked CEP such as "12345-678" is exactly 9 characters long and contains no
        ' underscore.
        If Len(Trim(Me.txtCEP.Text)) <> 9 Or InStr(Me.txtCEP.Text, "_") > 0 Then
            Rotinas.mensagem("CEP incompleto.")
            Me.txtCEP.Focus()
            Return False
        End If
        If Trim(txtLogradouro.Text) = "" Then
            mensagem("Logradouro deve ser preenchido.")
            txtLogradouro.Focus()
            Return False
        End If
        If Trim(txtNumero.Text) = "" Then
            mensagem("Número deve ser preenchido.")
            txtNumero.Focus()
            Return False
        End If
        If Trim(txtCidade.Text) = "" Then
            mensagem("Cidade deve ser preenchida.")
            Me.txtCidade.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form name reaches frmHelp through the shared wc_formhelp variable.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
