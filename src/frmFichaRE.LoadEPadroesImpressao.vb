' Fills the report-printing options of the form from stored defaults when it loads. Loading clears
' two print tables in DsetOutros, runs carrega_dataset, then padroes_impressao. That last step
' reads the first row of ds's "padroesimpressao" table into the check boxes and option buttons,
' using marcarcheck for "S" flags.
Partial Public Class frmFichaRE
    Inherits System.Windows.Forms.Form

    Private Sub frmFichaRE_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' padroes_impressao tests impressao_proposta_fatura's row count after this clear and the
        ' dataset load.
        DsetOutros.impressao_proposta.Rows.Clear()
        DsetOutros.impressao_proposta_fatura.Rows.Clear()

        carrega_dataset()

        padroes_impressao()

    End Sub

    Function padroes_impressao()

        Dim drwPar As DataRow
        ' Only the first row is used; an empty table makes Rows(0) throw.
        drwPar = ds.Tables("padroesimpressao").Rows(0)

        txtTitulo.Text = Trim(drwPar("r_titulo"))
        chkCor.Checked = marcarcheck(drwPar("r_cor"))
        chkClientePF.Checked = marcarcheck(drwPar("r_clientepf"))
        chkClientePJ.Checked = marcarcheck(drwPar("r_clientepj"))
        chkTelefones.Checked = marcarcheck(drwPar("r_telefones"))

        ' Only "P", "T" or "N" picks an option; any other code leaves these buttons as they were.
        Select Case drwPar("r_endereco")
            Case "P"
                Me.optEnderecoPadrao.Checked = True
            Case "T"
                Me.optEnderecoTodos.Checked = True
            Case "N"
                Me.optEnderecoNao.Checked = True
        End Select

        Select Case drwPar("r_internet")
            Case "P"
                Me.optInternetPadrao.Checked = True
            Case "T"
                Me.optInternetTodos.Checked = True
            Case "N"
                Me.optInternetNao.Checked = True
        End Select

        chkParcelas.Checked = marcarcheck(drwPar("r_parcelas"))
        chkPremios.Checked = marcarcheck(drwPar("r_premios"))
        chkComissoes.Checked = marcarcheck(drwPar("r_comissoes"))
        chkObsProposta.Checked = marcarcheck(drwPar("r_obsproposta"))
        chkExtraProposta.Checked = marcarcheck(drwPar("r_extraproposta"))
        chkCoberturas.Checked = marcarcheck(drwPar("r_coberturas"))
        chkClausulas.Checked = marcarcheck(drwPar("r_clausulas"))
        chkObsItem.Checked = marcarcheck(drwPar("r_obsitem"))
        chkExtraItem.Checked = marcarcheck(drwPar("r_extraitem"))
        chkAssina.Checked = marcarcheck(drwPar("r_assina"))
        chkSinistro.Checked = marcarcheck(drwPar("a_sinistro"))

        ' The signer choice is not stored in the row and is always reset to the insured.
        optAssinaSegurado.Checked = True

        drwPar = Nothing

        ' This changes only whether the premiums box is enabled, not its checked state from the
        ' row.
        If DsetOutros.impressao_proposta_fatura.Rows.Count = 0 Then
            chkPremios.Enabled = True
        Else
            chkPremios.Enabled = False
        End If

        ' The result is always True.
        padroes_impressao = True

    End Function

    Function marcarcheck(ByVal wc_valor As String) As Boolean

        ' This is an exact, case-sensitive match, so "s" or " S" give False.
        If wc_valor = "S" Then
            marcarcheck = True
        Else
            marcarcheck = False
        End If

    End Function

End Class
