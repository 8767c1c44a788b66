Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.LookAndFeel.Helpers
Imports DevExpress.XtraEditors.ViewInfo
Imports CydeVel.DsetTableAdapters
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmPropostaRE
    Inherits System.Windows.Forms.Form

    Private Sub frmPropostaRE_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated


    End Sub

    Private Sub frmPropostaRE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        wl_tabela_nova = True

        carrega_combos()

        inicializacao_padrao()

    End Sub

    Public Function inicializacao_padrao()
        GridView1.FocusedRowHandle = 0


        cmdSalvar.Enabled = True
        ' Any code outside 1 to 6 leaves the row and the operation label unchanged, but saving
        ' stays enabled.
        Select Case wn_auxtipoproposta
            Case 1

                lblOperacao.Text = "Seguro Novo"

                With DsetPropostas.proposta.Rows(0)
                    .Item("dtiniciovig") = Today
                    .Item("dtfinalvig") = Today.AddYears(1)
                    .Item("dtemissao") = Today
                    .Item("datacadastroproposta") = Today
                    .Item("tipoproposta") = 1
                End With

            Case 2

                ' Only the exact value "S" gives read-only mode. Any other value means editing.
                If wc_consultaproposta = "S" Then
                    lblOperacao.Text = "Consulta"
                    cmdSalvar.Enabled = False
                Else
                    lblOperacao.Text = "Alteração"

                End If

            Case 3
                lblOperacao.Text = "Nova Proposta"
                With DsetPropostas.proposta.Rows(0)
                    .Item("dtiniciovig") = Today
                    .Item("dtfinalvig") = Today.AddYears(1)
                    .Item("dtemissao") = Today
                    .Item("datacadastroproposta") = Today
                    .Item("tipoproposta") = 1
                End With


            Case 4
                lblOperacao.Text = "Renovação de Seguro"
                With DsetPropostas.proposta.Rows(0)
                    ' The order matters here. The old end date becomes the new start before the
                    ' end is recalculated from it. If the lines were swapped, the new end would be
                    ' based on the old start.
                    .Item("dtiniciovig") = .Item("dtfinalvig")
                    .Item("dtfinalvig") = .Item("dtiniciovig").AddYears(1)
                    .Item("dtemissao") = Today
                    .Item("datacadastroproposta") = Today
                    .Item("tipoproposta") = 2
                    ' A renewal blanks the proposal, policy and endorsement numbers, so the saved
                    ' row is treated as a new document.
                    .Item("nproposta") = ""
                    .Item("napolice") = ""
                    .Item("nendosso") = ""
                    .Item("cmpendosso") = ""
                End With

            Case 5
                lblOperacao.Text = "Endosso"
                With DsetPropostas.proposta.Rows(0)
                    ' Endorsement and cancellation keep the existing end date. Only the start date
                    ' moves to today.
                    .Item("dtiniciovig") = Today
                    .Item("dtemissao") = Today
                    .Item("datacadastroproposta") = Today
                    .Item("tipoproposta") = 3
                    .Item("nproposta") = ""
                    .Item("nendosso") = ""
                End With
            Case 6
                lblOperacao.Text = "Cancelamento"
                With DsetPropostas.proposta.Rows(0)
                    .Item("dtiniciovig") = Today
                    .Item("dtemissao") = Today
                    .Item("datacadastroproposta") = Today
                    .Item("tipoproposta") = 4
                    .Item("nproposta") = ""
                    .Item("nendosso") = ""
                End With
        End Select
        lblNomeCliente.Text = stProposta.nomecliente
        ' The "d" format shows the short date in the current culture's pattern.
        lblDataCadastro.Text = Format(DsetPropostas.proposta.Rows(0).Item("datacadastroproposta"), "d")


        ' The function has no declared return type, so it returns True as an Object on every path.
        Return True
    End Function

End Class
