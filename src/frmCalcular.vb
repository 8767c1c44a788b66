''' <summary>
''' A dialog that works out an adjusted amount from stCalcular's original value, due date and
''' payment date. The result is either a discount, given as a fixed amount or a percentage, or a
''' surcharge made of a percentage fine plus a daily amount times the day count. Load compares the
''' payment and due dates with data_1_maior_2 to pick the mode and fills the controls. The two date
''' editors keep the day count current as the user edits them. Confirm writes
''' stCalcular.valorcalculado and sets wl_confirma before disposing, while Cancel disposes without
''' setting either.
''' </summary>
Public Class frmCalcular
    
    Private Sub frmCalcular_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated runs on each activation, so focus goes back to the first entry field of
        ' whichever mode is selected.
        If optDesconto.Checked = True Then
            calValor.Focus()
        Else
            calMulta.Focus()
        End If
    End Sub


    Private Sub frmCalcular_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If data_1_maior_2(stCalcular.pagamento, stCalcular.vencimento) Then
            optAcrescimo.Checked = True
            fraDesconto.Visible = False
            fraAcrescimo.Visible = True
        Else
            optDesconto.Checked = True
            fraDesconto.Visible = True
            fraAcrescimo.Visible = False
        End If
        optReais.Checked = True
        calValor.Visible = True
        calPor.Visible = False
        calValor.EditValue = Nothing
        calPor.EditValue = Nothing
        calOriginal.Value = wn_valororiginal
        lblTit.Text = "Valor do Desconto"
        calOriginal.Value = stCalcular.valororiginal
        dteVencimento.DateTime =stCalcular.vencimento
        dtePagto.DateTime =stCalcular.pagamento
        ' DateDiff counts whole days from due date to payment date and is negative when payment is
        ' early; due on the 10th and paid on the 15th gives 5.
        cmbDias.Value = DateDiff(DateInterval.Day,dteVencimento.DateTime,dtePagto.DateTime)
    End Sub

    Private Sub optReais_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optReais.CheckedChanged
        ' When the amount option is cleared, the percentage editor calPor replaces calValor, and
        ' cmdConfirma_Click reads whichever one matches.
        If optReais.Checked Then
            calValor.Visible = True
            calPor.Visible = False
            lblTit.Text = "Valor do Desconto"
        Else
            calValor.Visible = False
            calPor.Visible = True
            lblTit.Text = "% de Desconto"
        End If
    End Sub

    Private Sub optDesconto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDesconto.CheckedChanged
        fraDesconto.Visible = optDesconto.Checked
    End Sub

    Private Sub optAcrescimo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAcrescimo.CheckedChanged
        fraAcrescimo.Visible = optAcrescimo.Checked
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If optDesconto.Checked = True Then
            If optReais.Checked Then
                stCalcular.valorcalculado = stCalcular.valororiginal - calValor.Value
            Else
                ' A percentage discount on an original of 200 at 10 gives 200 - 20 = 180.
                stCalcular.valorcalculado = stCalcular.valororiginal - ((stCalcular.valororiginal * calPor.Value) / 100)
            End If
        Else
              ' Original 200 with a 2 percent fine gives 204; at 0.50 a day for 5 days, the next
              ' line adds 2.50 for 206.50.
              stCalcular.valorcalculado = stCalcular.valororiginal + (stCalcular.valororiginal * calMulta.Value) / 100
              stCalcular.valorcalculado = stCalcular.valorcalculado + (calReaisDia.Value * cmbDias.Value)
        End If
        ' wl_confirma is set only on this path, so the caller can tell a confirmed result from a
        ' cancel.
        wl_confirma = True
        Me.Dispose()
    End Sub


    Private Sub dteVencimento_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteVencimento.EditValueChanged
        ' Either date edit recomputes the day count that the surcharge step multiplies by the
        ' daily amount.
        cmbDias.Value = DateDiff(DateInterval.Day, dteVencimento.DateTime, dtePagto.DateTime)
    End Sub

    Private Sub dtePagto_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtePagto.EditValueChanged
        cmbDias.Value = DateDiff(DateInterval.Day, dteVencimento.DateTime, dtePagto.DateTime)
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name is stored in wc_formhelp before frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
