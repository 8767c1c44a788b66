''' <summary>
''' Lets the user pick another questionnaire for the insurer and item row selected on
''' frmPropostaAuto; Load lists the choices, and confirming stores the pick in the shared
''' wn_auxvarint and sets wl_confirma before closing.
''' </summary>
Public Class frmTrocaQuestionario

    Private Sub frmTrocaQuestionario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.lblSeguradora.Text = frmPropostaAuto.cmbSeguradora.Text

        ' The adapter must use the shared connection cn before the fill below runs.
        Me.Perfil_seguradoraTableAdapter.Connection = cn

        Dim wn_seg As Integer = frmPropostaAuto.cmbSeguradora.EditValue
        ' Current questionnaire key of the item row selected in GridView1, passed to the fill with
        ' the insurer key.
        Dim wn_questionario As Integer = frmPropostaAuto.DsetAuto.seg_itensauto.Rows(wn_linhadev(frmPropostaAuto.GridView1))("chavequest")

        Me.Perfil_seguradoraTableAdapter.Fill_chavequest(Me.DsetCadastro.perfil_seguradora, wn_seg, wn_questionario)

        ' With no alternatives, the combo and swap button are disabled and the warning shown, so
        ' nothing can be confirmed.
        If Me.DsetCadastro.perfil_seguradora.Rows.Count = 0 Then

            Me.cmbQuestionario.Enabled = False
            Me.pnlAviso.Visible = True
            Me.cmdTrocar.Enabled = False

        Else

            Me.cmbQuestionario.Enabled = True
            ' Preselects the first option so EditValue holds a value even if the user confirms
            ' without choosing.
            Me.cmbQuestionario.ItemIndex = 0
            Me.pnlAviso.Visible = False
            Me.cmdTrocar.Enabled = True

        End If


    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click

        ' Closes without touching wl_confirma or wn_auxvarint.
        Me.Dispose()

    End Sub

    Private Sub cmdTrocar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrocar.Click

        wl_confirma = True
        wn_auxvarint = Me.cmbQuestionario.EditValue

        Me.Dispose()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click

        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()

    End Sub
End Class
