''' <summary>
''' Lets the user choose an envelope type and the sender options, and hands the choice to other code
''' through shared wc_env*, wn_env*, wn_subir and wl_orientacao variables. On load the envelope
''' types are read into a private DataSet and listed in the combo, and the controls are restored
''' from the values saved by the last confirm. remetente enables the sender fields only while the
''' footer is checked, and the custom sender texts only while the other-sender option is chosen.
''' wl_confirma is cleared on load and cancel and set True only after a confirm has stored
''' everything.
''' </summary>
Public Class frmSelecionaEnvelope
    Dim ds As New DataSet

    Private Sub frmSelecionaEnvelope_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wl_confirma = False
        criar_tabela("apoioenvelope", ds)
        Try
            carrega_tabela("apoioenvelope", "apoioenvelope", "descricao", ds)
        Catch ex As Exception
            erro_comum()
        End Try
        preenche_combo(cmbEnvelope, "apoioenvelope", "descricao", ds)
        chkLogo.Checked = (wc_envimprimelogo = "S")
        chkRodape.Checked = (wc_envimprimerodape = "S")
        ' Unlike logo and footer, which need "S", the name box is checked for any value except
        ' "N", including an empty one.
        chkNome.Checked = (wc_envimprimenome <> "N")
        If wc_envusacorretora = "N" Then optOutro.Checked = True Else optCorretora.Checked = True
        txtCorretora.Text = wc_envcorretora
        txtEndereco.Text = wc_envendereco
        remetente()
    End Sub

    Function remetente()
        ' Always returns True; the callers here ignore the result.
        txtCorretora.Enabled = optOutro.Checked And chkRodape.Checked
        txtEndereco.Enabled = optOutro.Checked And chkRodape.Checked
        chkNome.Enabled = chkRodape.Checked
        Return True
    End Function

    Private Sub opcoes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutro.CheckedChanged, optCorretora.CheckedChanged, chkRodape.CheckedChanged
        remetente()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If cmbEnvelope.SelectedIndex < 0 Then
            mensagem("Nenhum envelope cadastrado. Cadastre um na opção TIPO DE ENVELOPE.")
            Exit Sub
        End If
        ' One of the two sender fields may be empty; only both blank is rejected, and only when
        ' the footer uses another sender.
        If chkRodape.Checked And optOutro.Checked And Trim(txtCorretora.Text & txtEndereco.Text) = "" Then
            mensagem("Informe o remetente.")
            txtCorretora.Focus()
            Exit Sub
        End If
        ' Medidas gravadas em milímetros; o relatório usa centésimos de polegada.
        With ds.Tables("apoioenvelope").Rows(cmbEnvelope.SelectedIndex)
            wl_orientacao = (Val(.Item("orientacao").ToString) = 1)
            ' For example, a width of 110 gives 110 * 100 / 25.4 = 433.07, which rounds to 433.
            wn_envlargura = Math.Round(Val(.Item("largura").ToString) * 100 / 25.4)
            wn_envaltura = Math.Round(Val(.Item("altura").ToString) * 100 / 25.4)
            ' subir is copied with no unit conversion; Val turns non-numeric text into 0.
            wn_subir = Val(.Item("subir").ToString)
        End With
        wc_envimprimelogo = IIf(chkLogo.Checked, "S", "N")
        wc_envimprimerodape = IIf(chkRodape.Checked, "S", "N")
        wc_envimprimenome = IIf(chkNome.Checked, "S", "N")
        wc_envusacorretora = IIf(optCorretora.Checked, "S", "N")
        wc_envcorretora = Trim(txtCorretora.Text)
        wc_envendereco = Trim(txtEndereco.Text)
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        wl_confirma = False
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
