''' <summary>
''' Dialog for adding or editing one phone entry, exchanging data with its caller through the shared
''' stTelefone record. Load fills the phone-type list and shows stTelefone, clearing it first when
''' operacao is "I"; OK validates, writes the fields back and sets confirma True; Cancel sets
''' confirma False. Both buttons dispose the form.
''' </summary>
Public Class frmTelefone


    Private Sub frmTelefone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ApoiofoneTableAdapter.Connection = cn
        Me.ApoiofoneTableAdapter.Fill(Me.DsetApoio.apoiofone)

        If stTelefone.operacao = "I" Then
            ' A new entry defaults to the type in the first row returned by Fill.
            stTelefone.codtipotelefone = DsetApoio.apoiofone.Rows(0)("codigo")
            stTelefone.tipotelefone = ""
            stTelefone.telefone = ""
            stTelefone.obs = ""
        End If

        Me.cmbTipoTelefone.EditValue = stTelefone.codtipotelefone
        Me.txtFones.Text = stTelefone.telefone
        Me.txtObs.Text = stTelefone.obs

    End Sub


    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        ' On failure the form stays open and stTelefone is left unchanged.
        If Not consiste_campos() Then Exit Sub

        stTelefone.codtipotelefone = Me.cmbTipoTelefone.EditValue
        stTelefone.tipotelefone = Me.cmbTipoTelefone.Text
        stTelefone.telefone = Me.txtFones.Text
        stTelefone.obs = Me.txtObs.Text
        stTelefone.confirma = True

        Me.Dispose()

    End Sub

    Public Function consiste_campos()

        ' Trim makes an all-blank number count as empty.
        If Trim(Me.txtFones.Text) = "" Then
            Call mensagem("Telefone deve ser preenchido.")
            Me.txtFones.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        stTelefone.confirma = False

        Me.Dispose()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' frmHelp learns which form asked for help through the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
