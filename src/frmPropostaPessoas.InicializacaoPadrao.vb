' Prepares the proposal form on load: it fills the combos, then sets up the single proposal row
' and the header labels according to the mode held in wn_auxtipoproposta. It also enables
' cmdTitularSegurado only when the selected client's pessoa field is "F". inicializacao_padrao
' expects DsetPropostas.proposta to already hold a row at index 0 and stProposta to be filled
' before Load runs.
Partial Public Class frmPropostaPessoas
    Inherits System.Windows.Forms.Form

    Private Sub frmPropostaPessoas_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub frmPropostaPessoas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wl_tabela_nova = True
        carrega_combos()
        inicializacao_padrao()
        ' The client row is the one wn_linhadev returns for the grid on frmInicial, so that grid's
        ' focus at load time decides the button state.
        If frmInicial.DsDevClientes.clientes.Rows(wn_linhadev(frmInicial.GridView1))("pessoa") = "F" Then
            cmdTitularSegurado.Enabled = True
        Else
            cmdTitularSegurado.Enabled = False
        End If

    End Sub

    Public Overloads Function inicializacao_padrao() As Object
        GridView1.FocusedRowHandle = 0
        cmdSalvar.Enabled = True
        ' Cases 1 and 3 write identical values and differ only in the label. A value outside 1 to
        ' 6 leaves the row untouched, but the labels below are still set.
        Select Case wn_auxtipoproposta
            Case 1
                lblOperacao.Text = "Seguro Novo"
                With DsetPropostas.proposta.Rows(0)
                    .Item("dtiniciovig") = Today()
                    .Item("dtfinalvig") = Today().AddYears(1)
                    .Item("dtemissao") = Today()
                    .Item("datacadastroproposta") = Today()
                    .Item("tipoproposta") = 1
                End With
            Case 2
                If wc_consultaproposta = "S" Then
                    lblOperacao.Text = "Consulta"
                    cmdSalvar.Enabled = False
                Else
                    lblOperacao.Text = "Alteração"
                End If
                With DsetPropostas.proposta.Rows(0)
                    ' The checkbox is only ever turned on here; any value other than "S" leaves it
                    ' as it was.
                    If .Item("automatica") = "S" Then
                        chkAutomatica.Checked = True
                    End If
                End With
            Case 3
                lblOperacao.Text = "Nova Proposta"
                With DsetPropostas.proposta.Rows(0)
                    .Item("dtiniciovig") = Today()
                    .Item("dtfinalvig") = Today().AddYears(1)
                    .Item("dtemissao") = Today()
                    .Item("datacadastroproposta") = Today()
                    .Item("tipoproposta") = 1
                End With
            Case 4
                lblOperacao.Text = "Renovação de Seguro"
                With DsetPropostas.proposta.Rows(0)
                    ' Order matters: the start takes the old end first, and the end is then
                    ' computed from that new start. If the old end was day X, the renewal runs
                    ' from X to X plus one year. Swapping the two lines would base the end on the
                    ' old start.
                    .Item("dtiniciovig") = .Item("dtfinalvig")
                    .Item("dtfinalvig") = .Item("dtiniciovig").AddYears(1)
                    .Item("dtemissao") = Today()
                    .Item("datacadastroproposta") = Today()
                    .Item("tipoproposta") = 2
                    .Item("nproposta") = ""
                    .Item("napolice") = ""
                    .Item("nendosso") = ""
                    .Item("cmpendosso") = ""
                End With

            Case 5
                lblOperacao.Text = "Endosso"
                With DsetPropostas.proposta.Rows(0)
                    ' Unlike renewal, this case keeps dtfinalvig as loaded and resets only the
                    ' start.
                    .Item("dtiniciovig") = Today()
                    .Item("dtemissao") = Today()
                    .Item("datacadastroproposta") = Today()
                    .Item("tipoproposta") = 3
                    .Item("nproposta") = ""
                    .Item("nendosso") = ""
                End With
            Case 6
                lblOperacao.Text = "Cancelamento"
                With DsetPropostas.proposta.Rows(0)
                    .Item("dtiniciovig") = Today()
                    .Item("dtemissao") = Today()
                    .Item("datacadastroproposta") = Today()
                    .Item("tipoproposta") = 4
                    .Item("nproposta") = ""
                    .Item("nendosso") = ""
                End With
        End Select

        lblNomeCliente.Text = stProposta.nomecliente
        ' The "d" format gives the current culture's short date pattern.
        lblDataCadastro.Text = Format(DsetPropostas.proposta.Rows(0)("datacadastroproposta"), "d")
        Return True
    End Function

End Class
