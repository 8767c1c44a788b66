' On load, the form resets the invoice key, clears both print tables, calls carrega_dataset and
' then applies stored print defaults to the controls. padroes_impressao reads the first row of the
' "padroesimpressao" table. It maps "S" flags to checkboxes through marcarcheck and letter codes
' to option buttons. Last, it locks the installment and commission boxes when
' impressao_proposta_fatura has no rows.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Partial Public Class frmFichaPessoas
    Inherits System.Windows.Forms.Form

    Private Sub frmFichaPessoas_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        wn_chavefatura = 0
        ' Both print tables are emptied before reloading, so the row count checked at the end of
        ' padroes_impressao sees only rows added from here on.
        DsetOutros.impressao_proposta.Rows.Clear()
        DsetOutros.impressao_proposta_fatura.Rows.Clear()

        carrega_dataset()


        padroes_impressao()
    End Sub
    Public Function padroes_impressao()
        ' Only the first row is read. An empty table raises an exception here.
        Dim drpadroes As Data.DataRow = ds.Tables("padroesimpressao").Rows(0)
        txtTitulo.Text = Trim(drpadroes.Item("p_titulo"))
        chkCor.Checked = marcarcheck(drpadroes.Item("p_cor"))
        chkClientePF.Checked = marcarcheck(drpadroes.Item("p_clientepf"))
        chkClientePJ.Checked = marcarcheck(drpadroes.Item("p_clientepj"))
        chkTelefones.Checked = marcarcheck(drpadroes.Item("p_telefones"))
        ' A code other than "P", "T" or "N" leaves all three address options as they were.
        Select Case drpadroes.Item("p_endereco")
            Case "P"
                optEnderecoPadrao.Checked = True
            Case "T"
                optEnderecoTodos.Checked = True
            Case "N"
                optEnderecoNao.Checked = True
        End Select
        Select Case drpadroes.Item("p_internet")
            Case "P"
                optInternetPadrao.Checked = True
            Case "T"
                optInternetTodos.Checked = True
            Case "N"
                optInternetNao.Checked = True
        End Select
        chkParcelas.Checked = marcarcheck(drpadroes.Item("p_parcelas"))
        chkComissoes.Checked = marcarcheck(drpadroes.Item("p_comissoes"))
        chkObsProposta.Checked = marcarcheck(drpadroes.Item("p_obsproposta"))
        chkExtraProposta.Checked = marcarcheck(drpadroes.Item("p_extraproposta"))
        chkCoberturas.Checked = marcarcheck(drpadroes.Item("p_coberturas"))
        chkClausulas.Checked = marcarcheck(drpadroes.Item("p_clausulas"))
        chkDependentes.Checked = marcarcheck(drpadroes.Item("p_dependentes"))
        chkAlteracoes.Checked = marcarcheck(drpadroes.Item("p_alteracoes"))
        chkBeneficiarios.Checked = marcarcheck(drpadroes.Item("p_beneficiarios"))
        chkObsItem.Checked = marcarcheck(drpadroes.Item("p_obsitem"))
        chkExtraItem.Checked = marcarcheck(drpadroes.Item("p_extraitem"))
        chkAssina.Checked = marcarcheck(drpadroes.Item("p_assina"))
        chkSinistro.Checked = marcarcheck(drpadroes.Item("p_sinistro"))
        ' The signer option is set to optAssinaSegurado whatever the stored defaults say.
        optAssinaSegurado.Checked = True

        drpadroes = Nothing



        ' With no invoice rows, installments and commissions are unchecked and disabled,
        ' overriding the defaults applied above.
        If DsetOutros.impressao_proposta_fatura.Rows.Count = 0 Then
            chkParcelas.Checked = False
            chkComissoes.Checked = False
            chkParcelas.Enabled = False
            chkComissoes.Enabled = False
        Else
            chkParcelas.Enabled = True
            chkComissoes.Enabled = True
        End If
        Return True
    End Function
    ''' <summary>
    ''' Only the value "S" yields True. "N" or any other value yields False.
    ''' </summary>
    Public Function marcarcheck(ByVal wc_valor As String) As Boolean
        If wc_valor = "S" Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
