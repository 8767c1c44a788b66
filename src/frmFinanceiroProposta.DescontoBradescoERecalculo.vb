' Finds a broker discount from the most recent other proposal with the same origin, and rescales
' each producer's commission split so that it applies to a larger base. The recalculation button
' is enabled only while chkRecalculo is checked. After it runs, it accepts the split rows, calls
' atualiza_percentual_rateio and clears the checkbox. The help icons set wc_formhelp before they
' show frmHelp.
Imports System.Data.OleDb

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns desccorretor from the seg_proposta row with the highest chaveproposta that has the
    ''' same origem, excluding the current proposal. It returns 0 when no row matches and on any
    ''' error.
    ''' </summary>
    Function puxa_desconto_proposta_bradesco() As Single
        Dim rstUltimoMovimento As OleDbDataReader = Nothing
        ' Lets the Catch block close cn only after this method has opened it.
        Dim wb_conexao_aberta As Boolean = False
        Try
            Dim wcmdultimomovimento As New OleDbCommand
            Dim wn_desccorretor_aux As Single = 0

            ' Clears the form-level field; the value read below is only returned, not stored here.
            wn_desccorretor = 0

            wcmdultimomovimento.Connection = cn
            wcmdultimomovimento.CommandText = "select top 1 desccorretor,comissaotrab from seg_proposta " & _
                                     "where origem=@porigem and chaveproposta<>@pchaveproposta " & _
                                     "order by chaveproposta desc"
            ' OleDb binds parameters by position, so they must be added in the same order as
            ' @porigem and @pchaveproposta appear in the SQL.
            wcmdultimomovimento.Parameters.Add("porigem", OleDbType.Integer)
            wcmdultimomovimento.Parameters.Add("pchaveproposta", OleDbType.Integer)
            wcmdultimomovimento.Parameters("porigem").Value = DsetPropostas.proposta.Rows(0).Item("origem")
            wcmdultimomovimento.Parameters("pchaveproposta").Value = DsetPropostas.proposta.Rows(0).Item("chaveproposta")

            cn.Open()
            wb_conexao_aberta = True
            rstUltimoMovimento = wcmdultimomovimento.ExecuteReader()
            If rstUltimoMovimento.Read = True Then
                ' Column 0 is desccorretor. A DBNull value fails conversion to Single, and the
                ' Catch block then returns 0.
                wn_desccorretor_aux = rstUltimoMovimento.GetValue(0)
            End If
            rstUltimoMovimento.Close()
            cn.Close()

            Return wn_desccorretor_aux

        Catch ex As Exception
            If rstUltimoMovimento IsNot Nothing AndAlso Not rstUltimoMovimento.IsClosed Then rstUltimoMovimento.Close()
            If wb_conexao_aberta AndAlso cn.State <> ConnectionState.Closed Then cn.Close()
            Return 0
        End Try
    End Function


    ''' <summary>
    ''' Each precondition shows a message and exits before any split row is changed.
    ''' </summary>
    Private Sub cmdRecalculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecalculo.Click
        Dim wn_equacao As Single
        Dim wn_equacao_porcentagem As Single

        PropostaBindingSource.EndEdit()
        If DsetPropostas.proposta.Rows(0).Item("premioliquido") = 0 Then
            Rotinas.mensagem("Informe o valor do Prêmio Líquido.")
            Exit Sub
        End If

        If DsetPropostas.proposta.Rows(0).Item("comissaotrab") = 0 Then
            Rotinas.mensagem("Informe o percentual de comissão trabalhada.")
            Exit Sub
        End If

        If chkComissaoSobreAdicional.Checked = True Then
            Rotinas.mensagem("Esta opção não pode ser usada em conjunto " & _
                    "com o Lançamento Automático de Parcela d Débito para o produtor, conforme marcado acima.")
            Exit Sub
        End If

        If DsetPropostas.proposta.Rows(0).Item("adicional") = 0 Then
            Rotinas.mensagem("Não existe valor de adiconal de fracionamento lançado.")
            Exit Sub
        End If

        If verifica_fluxo() = False Then
            Rotinas.mensagem("A somatória dos valores: Prêmio Líquido + Custo de Apólice + Adicional de Fracionamento + IOF, está divergente do valor das parcelas do seguro. Verifique os valores e tente novamente.")
            Exit Sub
        End If

        If DsetFinanceiroProposta.com_rateio.Rows.Count <= 1 Then
            Rotinas.mensagem("Opção não válida quando não existe rateio com produtor.")
            Exit Sub
        End If

        If wc_pagaadicional = "N" Then
            Rotinas.mensagem("Para esta forma de pagamento do cliente, não haverá pagamento " & _
                    "de comissão sobre o adicional de fracionamento.")
            Exit Sub
        End If


        ' Starts at 1, so row 0 keeps its percentage; the Count check above guarantees at least
        ' one producer row.
        For i = 1 To DsetFinanceiroProposta.com_rateio.Rows.Count - 1
            Dim drLinha As DataRow
            drLinha = DsetFinanceiroProposta.com_rateio.Rows(i)

            'obtendo a porcentagem individual

            ' formulario = (premio_liquido * trabalhada) / 100
            'prod_val = ((formulario * prod_por)) / 100

            wn_equacao = (DsetPropostas.proposta.Rows(0).Item("premioliquido") * DsetPropostas.proposta.Rows(0).Item("comissaotrab")) / 100

            ' This is the producer's commission amount on the net premium alone. Example: premium
            ' 1000, trabalhada 20 and porcentagem 50 give 1000*20/100 = 200, then 200*50/100 =
            ' 100.
            wn_equacao = (wn_equacao * drLinha.Item("porcentagem")) / 100


            wn_equacao_porcentagem = (DsetPropostas.proposta.Rows(0).Item("premioliquido") + DsetPropostas.proposta.Rows(0).Item("adicional")) * _
                                    DsetPropostas.proposta.Rows(0).Item("comissaotrab") / 100


            ' Re-expresses that amount as a share of commission on premium plus adicional. With
            ' adicional 100, the base is 1100*20/100 = 220, and 100/220*100 ≈ 45.45, so the
            ' producer's amount stays 100.
            wn_equacao_porcentagem = wn_equacao / wn_equacao_porcentagem
            wn_equacao_porcentagem = wn_equacao_porcentagem * 100

            drLinha.Item("porcentagem") = wn_equacao_porcentagem
        Next

        ' Marks the edited rows as unchanged before the shared percentages are refreshed.
        DsetFinanceiroProposta.com_rateio.AcceptChanges()
        atualiza_percentual_rateio()
        ' Unchecking also fires chkRecalculo_CheckedChanged, which disables the button as well, so
        ' a second click cannot rescale the rows again.
        chkRecalculo.Checked = False
        cmdRecalculo.Enabled = False

    End Sub

    Private Sub chkRecalculo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRecalculo.CheckedChanged
        cmdRecalculo.Enabled = chkRecalculo.Checked
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The "_Adicional" suffix selects a different help topic from pctHelp.
        wc_formhelp = Trim(Me.Name) & "_Adicional"
        frmHelp.Show()
    End Sub


    Private Sub calDescontoCorretor_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calDescontoCorretor.EditValueChanged

    End Sub


End Class
