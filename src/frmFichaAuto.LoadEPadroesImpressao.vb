' On load, clears the impressao_proposta table, calls carrega_dataset, then fills the print-option
' controls from the first row of the padroesimpressao table in ds. Flag columns become checkbox
' states through marcarcheck. The address and internet columns each select one of three option
' buttons.
Partial Public Class frmFichaAuto
    Inherits System.Windows.Forms.Form

    Private Sub frmFichaAuto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DsetOutros.impressao_proposta.Rows.Clear()

        carrega_dataset()

        padroes_impressao()

    End Sub

    Public Function padroes_impressao()

        ' Only row 0 is read, so the table must hold at least one row; if it is empty, Rows(0)
        ' throws.
        Dim reg As DataRow = ds.Tables("padroesimpressao").Rows(0)

        Me.txtTitulo.Text = Trim(reg("a_titulo"))

        Me.chkCor.Checked = marcarcheck(reg("a_cor"))

        Me.chkClientePF.Checked = marcarcheck(reg("a_clientepf"))

        Me.chkClientePJ.Checked = marcarcheck(reg("a_clientepj"))

        Me.chkTelefones.Checked = marcarcheck(reg("a_telefones"))

        ' P, T and N each select one button; any other value leaves all three buttons unchanged.
        Select Case reg("a_endereco")

            Case "P"

                Me.optEnderecoPadrao.Checked = True

            Case "T"

                Me.optEnderecoTodos.Checked = True

            Case "N"

                Me.optEnderecoNao.Checked = True

        End Select

        Select Case reg("a_internet")

            Case "P"

                Me.optInternetPadrao.Checked = True

            Case "T"

                Me.optInternetTodos.Checked = True

            Case "N"

                Me.optInternetNao.Checked = True

        End Select

        Me.chkParcelas.Checked = marcarcheck(reg("a_parcelas"))

        Me.chkPremios.Checked = marcarcheck(reg("a_premios"))

        Me.chkComissoes.Checked = marcarcheck(reg("a_comissoes"))

        Me.chkObsProposta.Checked = marcarcheck(reg("a_obsproposta"))

        Me.chkExtraProposta.Checked = marcarcheck(reg("a_extraproposta"))

        Me.chkCoberturas.Checked = marcarcheck(reg("a_coberturas"))

        Me.chkClausulas.Checked = marcarcheck(reg("a_clausulas"))

        Me.chkCondutores.Checked = marcarcheck(reg("a_condutores"))

        Me.chkPerfil.Checked = marcarcheck(reg("a_perfil"))

        Me.chkAcessorios.Checked = marcarcheck(reg("a_acessorios"))

        Me.chkObsItem.Checked = marcarcheck(reg("a_obsitem"))

        Me.chkExtraItem.Checked = marcarcheck(reg("a_extraitem"))

        Me.chkAssina.Checked = marcarcheck(reg("a_assina"))

        Me.chkSinistro.Checked = marcarcheck(reg("a_sinistro"))

        ' The signature choice does not come from the row; every call resets it to this option.
        Me.optAssinaSegurado.Checked = True

        reg = Nothing

        ' No path returns False, so callers cannot detect a failure through this result.
        padroes_impressao = True

    End Function

    ''' <summary>
    ''' Maps a stored flag to a checkbox state: "S" gives True, and any other value, such as "N" or
    ''' blank, gives False.
    ''' </summary>
    Function marcarcheck(ByVal wc_valor As String) As Boolean

        If wc_valor = "S" Then

            marcarcheck = True

        Else

            marcarcheck = False

        End If

    End Function

End Class
