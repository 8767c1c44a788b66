' Keeps the twelve installment panels of a payment proposal in step with each other. The
' installment count decides which installment frames show. Each installment's payment-method
' lookup decides whether its bank panel, its card panel or neither shows, using the "tipodedado"
' column of the matching apoioformapag row. Method and amount are copied forward from each
' installment to the next through chained change handlers. Due dates, card brand, card number,
' expiry, notes, bank, branch and account are spread to installments 2 to 12 from installment 1 or
' 2. Amount edits and layout changes both end in a call to somar_valores_parcelas.
Imports CydeVel.LeituraEscrita
Imports CydeVel.Funcoes

Partial Public Class frmFinanceiroProposta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the installment area for the count N in cmbParcelasCliente. Frames 1 to N are
    ''' shown, each with its bank or card panel chosen by frame_conta_cartao, and the bank and card
    ''' panels above N are hidden. For example, a count of 3 shows fraE01 to fraE03 and hides fraB04
    ''' to fraB12 and fraC04 to fraC12. Always returns True.
    ''' </summary>
    Function acerto_frames_qtdparcelas() As Object

        ' Every installment frame is hidden first, so lowering the count, say from 6 to 4, leaves
        ' no frame from the earlier layout visible.
        fraE01.Visible = False
        fraE02.Visible = False
        fraE03.Visible = False
        fraE04.Visible = False
        fraE05.Visible = False
        fraE06.Visible = False
        fraE07.Visible = False
        fraE08.Visible = False
        fraE09.Visible = False
        fraE10.Visible = False
        fraE11.Visible = False
        fraE12.Visible = False

        ' The tests are cumulative, so a count of N passes exactly the first N of them. A count
        ' below 1 shows no frame, and a count above 12 shows all twelve.
        If cmbParcelasCliente.Value >= 1 Then
            fraE01.Visible = True
            frame_conta_cartao(cmbForma01, fraB01, fraC01)
        End If
        If cmbParcelasCliente.Value >= 2 Then
            fraE02.Visible = True
            frame_conta_cartao(cmbForma02, fraB02, fraC02)
        End If
        If cmbParcelasCliente.Value >= 3 Then
            fraE03.Visible = True
            frame_conta_cartao(cmbForma03, fraB03, fraC03)
        End If
        If cmbParcelasCliente.Value >= 4 Then
            fraE04.Visible = True
            frame_conta_cartao(cmbForma04, fraB04, fraC04)
        End If
        If cmbParcelasCliente.Value >= 5 Then
            fraE05.Visible = True
            frame_conta_cartao(cmbForma05, fraB05, fraC05)
        End If
        If cmbParcelasCliente.Value >= 6 Then
            fraE06.Visible = True
            frame_conta_cartao(cmbForma06, fraB06, fraC06)
        End If
        If cmbParcelasCliente.Value >= 7 Then
            fraE07.Visible = True
            frame_conta_cartao(cmbForma07, fraB07, fraC07)
        End If
        If cmbParcelasCliente.Value >= 8 Then
            fraE08.Visible = True
            frame_conta_cartao(cmbForma08, fraB08, fraC08)
        End If
        If cmbParcelasCliente.Value >= 9 Then
            fraE09.Visible = True
            frame_conta_cartao(cmbForma09, fraB09, fraC09)
        End If
        If cmbParcelasCliente.Value >= 10 Then
            fraE10.Visible = True
            frame_conta_cartao(cmbForma10, fraB10, fraC10)
        End If
        If cmbParcelasCliente.Value >= 11 Then
            fraE11.Visible = True
            frame_conta_cartao(cmbForma11, fraB11, fraC11)
        End If
        If cmbParcelasCliente.Value >= 12 Then
            fraE12.Visible = True
            frame_conta_cartao(cmbForma12, fraB12, fraC12)
        End If

        ' Bank and card panels of installments past the count are hidden as well as their frame,
        ' in descending order from 12. The first installment's panels are not touched by this
        ' block.
        If cmbParcelasCliente.Value < 12 Then
            fraB12.Visible = False
            fraC12.Visible = False
        End If
        If cmbParcelasCliente.Value < 11 Then
            fraB11.Visible = False
            fraC11.Visible = False
        End If
        If cmbParcelasCliente.Value < 10 Then
            fraB10.Visible = False
            fraC10.Visible = False
        End If
        If cmbParcelasCliente.Value < 9 Then
            fraB09.Visible = False
            fraC09.Visible = False
        End If
        If cmbParcelasCliente.Value < 8 Then
            fraB08.Visible = False
            fraC08.Visible = False
        End If
        If cmbParcelasCliente.Value < 7 Then
            fraB07.Visible = False
            fraC07.Visible = False
        End If
        If cmbParcelasCliente.Value < 6 Then
            fraB06.Visible = False
            fraC06.Visible = False
        End If
        If cmbParcelasCliente.Value < 5 Then
            fraB05.Visible = False
            fraC05.Visible = False
        End If
        If cmbParcelasCliente.Value < 4 Then
            fraB04.Visible = False
            fraC04.Visible = False
        End If
        If cmbParcelasCliente.Value < 3 Then
            fraB03.Visible = False
            fraC03.Visible = False
        End If
        If cmbParcelasCliente.Value < 2 Then
            fraB02.Visible = False
            fraC02.Visible = False
        End If

        ' Runs last, after every visibility change above has been made.
        somar_valores_parcelas()
        Return True
    End Function

    ''' <summary>
    ''' Each payment-method handler first refreshes its own installment's panels, then writes its
    ''' value into the next installment's lookup. That raises the next handler, which does the same,
    ''' so a method picked at installment k is carried down to the later installments one handler at
    ''' a time.
    ''' </summary>
    Private Sub cmbForma01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma01.EditValueChanged
        frame_conta_cartao(cmbForma01, fraB01, fraC01)
        ' Only the following installment is written here; installments further on are reached
        ' through that installment's own handler.
        cmbForma02.EditValue = cmbForma01.EditValue
    End Sub

    Private Sub cmbForma02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma02.EditValueChanged
        frame_conta_cartao(cmbForma02, fraB02, fraC02)
        cmbForma03.EditValue = cmbForma02.EditValue

    End Sub

    Private Sub cmbForma03_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma03.EditValueChanged
        frame_conta_cartao(cmbForma03, fraB03, fraC03)
        cmbForma04.EditValue = cmbForma03.EditValue

    End Sub

    Private Sub cmbForma04_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma04.EditValueChanged
        frame_conta_cartao(cmbForma04, fraB04, fraC04)
        cmbForma05.EditValue = cmbForma04.EditValue

    End Sub

    Private Sub cmbForma05_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma05.EditValueChanged
        frame_conta_cartao(cmbForma05, fraB05, fraC05)
        cmbForma06.EditValue = cmbForma05.EditValue

    End Sub

    Private Sub cmbForma06_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma06.EditValueChanged
        frame_conta_cartao(cmbForma06, fraB06, fraC06)
        cmbForma07.EditValue = cmbForma06.EditValue

    End Sub

    Private Sub cmbForma07_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma07.EditValueChanged
        frame_conta_cartao(cmbForma07, fraB07, fraC07)
        cmbForma08.EditValue = cmbForma07.EditValue

    End Sub

    Private Sub cmbForma08_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma08.EditValueChanged
        frame_conta_cartao(cmbForma08, fraB08, fraC08)
        cmbForma09.EditValue = cmbForma08.EditValue

    End Sub

    Private Sub cmbForma09_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma09.EditValueChanged
        frame_conta_cartao(cmbForma09, fraB09, fraC09)
        cmbForma10.EditValue = cmbForma09.EditValue

    End Sub

    Private Sub cmbForma10_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma10.EditValueChanged
        frame_conta_cartao(cmbForma10, fraB10, fraC10)
        cmbForma11.EditValue = cmbForma10.EditValue

    End Sub

    Private Sub cmbForma11_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma11.EditValueChanged
        frame_conta_cartao(cmbForma11, fraB11, fraC11)
        cmbForma12.EditValue = cmbForma11.EditValue

    End Sub

    ''' <summary>
    ''' Last link of the method chain, so it has no next lookup to write and only refreshes its own
    ''' panels.
    ''' </summary>
    Private Sub cmbForma12_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbForma12.EditValueChanged
        frame_conta_cartao(cmbForma12, fraB12, fraC12)
    End Sub

    ''' <summary>
    ''' Picks which panel one installment shows, from the apoioformapag row at the lookup's
    ''' ItemIndex. The row's "tipodedado" decides: "N" hides both panels, "B" shows only the bank
    ''' panel, and "C" shows only the card panel. Any other value leaves both panels as they were.
    ''' Always returns True.
    ''' </summary>
    Public Function frame_conta_cartao _
            (ByVal cmbComboDev As DevExpress.XtraEditors.LookUpEdit, _
             ByVal fraBanco As DevExpress.XtraEditors.PanelControl, _
             ByVal fraCartao As DevExpress.XtraEditors.PanelControl) As Object


        ' Any exception is swallowed, for example when ItemIndex does not point at a row of
        ' apoioformapag, and both panels then keep their previous visibility.
        Try
            Select Case DsetApoio.apoioformapag.Rows(cmbComboDev.ItemIndex)("tipodedado")
                Case "N"
                    fraBanco.Visible = False
                    fraCartao.Visible = False
                Case "B"
                    fraBanco.Visible = True
                    fraCartao.Visible = False
                Case "C"
                    fraBanco.Visible = False
                    fraCartao.Visible = True
            End Select
        Catch ex As Exception

        End Try


        Return True
    End Function

    ''' <summary>
    ''' Amounts ripple forward the same way as methods. Typing 100 in installment 1 writes 100 into
    ''' installment 2, whose handler writes it into installment 3, and so on, so later installments
    ''' pick up the same amount.
    ''' </summary>
    Private Sub calValor01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor01.EditValueChanged
        calValor02.Value = calValor01.Value
        ' Every handler in the chain calls somar_valores_parcelas, so one edit at installment 1
        ' can call it up to twelve times. This call, placed after the assignment, runs only once
        ' the rest of the chain has returned, so it is the last one.
        somar_valores_parcelas()
    End Sub

    Private Sub calValor02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor02.EditValueChanged
        calValor03.Value = calValor02.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor03_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor03.EditValueChanged
        calValor04.Value = calValor03.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor04_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor04.EditValueChanged
        calValor05.Value = calValor04.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor05_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor05.EditValueChanged
        calValor06.Value = calValor05.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor06_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor06.EditValueChanged
        calValor07.Value = calValor06.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor07_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor07.EditValueChanged
        calValor08.Value = calValor07.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor08_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor08.EditValueChanged
        calValor09.Value = calValor08.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor09_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor09.EditValueChanged
        calValor10.Value = calValor09.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor10_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor10.EditValueChanged
        calValor11.Value = calValor10.Value
        somar_valores_parcelas()
    End Sub

    Private Sub calValor11_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor11.EditValueChanged
        calValor12.Value = calValor11.Value
        somar_valores_parcelas()
    End Sub

    ''' <summary>
    ''' End of the amount chain: nothing left to copy, so it only refreshes the sum.
    ''' </summary>
    Private Sub calValor12_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calValor12.EditValueChanged
        somar_valores_parcelas()
    End Sub

    ''' <summary>
    ''' Installment 1 passes an offset of 1, so installment 2 falls one period after it.
    ''' </summary>
    Private Sub dteVencimento01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dteVencimento01.EditValueChanged
        muda_vencimento_parcela(dteVencimento01, 1)

    End Sub

    ''' <summary>
    ''' Installment 2 passes 0, so installment 3 falls one period after installment 2 and the rest
    ''' follow from there.
    ''' </summary>
    Private Sub dteVencimento02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dteVencimento02.EditValueChanged
        muda_vencimento_parcela(dteVencimento02, 0)
    End Sub


    ''' <summary>
    ''' Recomputes the due dates of installments 2 to 12 from a base date and the offset wn_soma. It
    ''' steps in calendar months when cmbCalculoVencimento has index 0, and in 30-day steps for any
    ''' other index. Installment k gets base plus (k - 2 + wn_soma) periods. With base 15 January
    ''' and offset 1, monthly mode gives 15 February for installment 2 and 15 December for
    ''' installment 12, while 30-day mode gives base plus 30 and base plus 330 days. Always returns
    ''' True.
    ''' </summary>
    Public Function muda_vencimento_parcela(ByVal dteVencimentoDev As DevExpress.XtraEditors.DateEdit, ByVal wn_soma As Integer) As Object

        ' When called from installment 2 with offset 0, this line writes dteVencimento02 back to
        ' its own date. When called from installment 1, the assignment raises installment 2's
        ' handler, which reruns this function from installment 2. The lines below then overwrite
        ' installments 3 to 12 again from the original base, so the outer call's dates are the
        ' ones kept.
        dteVencimento02.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(0 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 0)))
        ' AddMonths keeps the day of the month where it can and otherwise clamps to the month's
        ' last day. Each date is computed from the base, not from the previous installment, so a
        ' base of 31 January gives 28 or 29 February for installment 2 but 31 March here.
        dteVencimento03.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(1 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 1)))
        dteVencimento04.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(2 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 2)))
        dteVencimento05.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(3 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 3)))
        dteVencimento06.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(4 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 4)))
        dteVencimento07.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(5 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 5)))
        dteVencimento08.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(6 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 6)))
        dteVencimento09.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(7 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 7)))
        dteVencimento10.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(8 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 8)))
        dteVencimento11.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(9 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 9)))
        ' The last installment is ten periods past installment 2, so with offset 1 it sits eleven
        ' months or 330 days after installment 1.
        dteVencimento12.DateTime = IIf(cmbCalculoVencimento.SelectedIndex = 0, dteVencimentoDev.DateTime.AddMonths(10 + wn_soma), dteVencimentoDev.DateTime.AddDays(30 * (wn_soma + 10)))

        Return True
    End Function

    ''' <summary>
    ''' Switching between monthly and 30-day stepping rebuilds every later date from installment 1,
    ''' with the same offset installment 1's own handler uses.
    ''' </summary>
    Private Sub cmbCalculoVencimento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCalculoVencimento.SelectedIndexChanged
        muda_vencimento_parcela(dteVencimento01, 1)
    End Sub


    ''' <summary>
    ''' Only the first two brand lookups have handlers, so only they spread their value. An edit at
    ''' installments 3 to 12 stays with that installment.
    ''' </summary>
    Private Sub cmbBandeira01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBandeira01.EditValueChanged
        muda_bandeira_cartao(cmbBandeira01)
    End Sub
    Private Sub cmbBandeira02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBandeira02.EditValueChanged
        muda_bandeira_cartao(cmbBandeira02)
    End Sub

    ''' <summary>
    ''' Copies the given brand into installments 2 to 12, so it writes the source back to itself
    ''' when called from installment 2. When called from installment 1, setting cmbBandeira02 raises
    ''' that lookup's handler, which repeats the copy from installment 2 before this call goes on
    ''' writing the same value. Always returns True.
    ''' </summary>
    Public Function muda_bandeira_cartao(ByVal cmbBandeiraDev As DevExpress.XtraEditors.LookUpEdit) As Object
        cmbBandeira02.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira03.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira04.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira05.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira06.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira07.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira08.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira09.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira10.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira11.EditValue = cmbBandeiraDev.EditValue
        cmbBandeira12.EditValue = cmbBandeiraDev.EditValue

        Return True

    End Function
    ''' <summary>
    ''' As with the brand, only installments 1 and 2 spread a typed card number to the others.
    ''' </summary>
    Private Sub txtCartao01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCartao01.EditValueChanged
        muda_numero_cartao(txtCartao01)
    End Sub
    Private Sub txtCartao02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCartao02.EditValueChanged
        muda_numero_cartao(txtCartao02)
    End Sub

    ''' <summary>
    ''' Copies the card number text into installments 2 to 12, in the same order and with the same
    ''' nested call through installment 2's handler as muda_bandeira_cartao.
    ''' </summary>
    Public Function muda_numero_cartao(ByVal txtCartaoDev As DevExpress.XtraEditors.TextEdit) As Object
        txtCartao02.Text = txtCartaoDev.Text
        txtCartao03.Text = txtCartaoDev.Text
        txtCartao04.Text = txtCartaoDev.Text
        txtCartao05.Text = txtCartaoDev.Text
        txtCartao06.Text = txtCartaoDev.Text
        txtCartao07.Text = txtCartaoDev.Text
        txtCartao08.Text = txtCartaoDev.Text
        txtCartao09.Text = txtCartaoDev.Text
        txtCartao10.Text = txtCartaoDev.Text
        txtCartao11.Text = txtCartaoDev.Text
        txtCartao12.Text = txtCartaoDev.Text


        Return True

    End Function

    ''' <summary>
    ''' Only installments 1 and 2 spread a typed expiry to the others.
    ''' </summary>
    Private Sub txtValidade01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValidade01.EditValueChanged
        muda_validade_cartao(txtValidade01)
    End Sub
    Private Sub txtValidade02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValidade02.EditValueChanged
        muda_validade_cartao(txtValidade02)
    End Sub

    ''' <summary>
    ''' Copies the expiry text into installments 2 to 12, including a self-assignment when the
    ''' source is installment 2.
    ''' </summary>
    Public Function muda_validade_cartao(ByVal txtValidadeDev As DevExpress.XtraEditors.TextEdit) As Object
        txtValidade02.Text = txtValidadeDev.Text
        txtValidade03.Text = txtValidadeDev.Text
        txtValidade04.Text = txtValidadeDev.Text
        txtValidade05.Text = txtValidadeDev.Text
        txtValidade06.Text = txtValidadeDev.Text
        txtValidade07.Text = txtValidadeDev.Text
        txtValidade08.Text = txtValidadeDev.Text
        txtValidade09.Text = txtValidadeDev.Text
        txtValidade10.Text = txtValidadeDev.Text
        txtValidade11.Text = txtValidadeDev.Text
        txtValidade12.Text = txtValidadeDev.Text


        Return True

    End Function

    ''' <summary>
    ''' Only installments 1 and 2 spread typed notes to the others.
    ''' </summary>
    Private Sub txtObs01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtObs01.EditValueChanged
        muda_obs_cartao(txtObs01)
    End Sub
    Private Sub txtObs02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtObs02.EditValueChanged
        muda_obs_cartao(txtObs02)
    End Sub

    ''' <summary>
    ''' Copies the notes text into installments 2 to 12, in the same pattern as the card number.
    ''' </summary>
    Public Function muda_obs_cartao(ByVal txtObsDev As DevExpress.XtraEditors.TextEdit) As Object
        txtObs02.Text = txtObsDev.Text
        txtObs03.Text = txtObsDev.Text
        txtObs04.Text = txtObsDev.Text
        txtObs05.Text = txtObsDev.Text
        txtObs06.Text = txtObsDev.Text
        txtObs07.Text = txtObsDev.Text
        txtObs08.Text = txtObsDev.Text
        txtObs09.Text = txtObsDev.Text
        txtObs10.Text = txtObsDev.Text
        txtObs11.Text = txtObsDev.Text
        txtObs12.Text = txtObsDev.Text

        Return True

    End Function

    ''' <summary>
    ''' Only installments 1 and 2 spread a chosen bank to the others.
    ''' </summary>
    Private Sub cmbBanco01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBanco01.EditValueChanged
        muda_banco(cmbBanco01)
    End Sub

    Private Sub cmbBanco02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBanco02.EditValueChanged
        muda_banco(cmbBanco02)
    End Sub

    ''' <summary>
    ''' Copies the bank lookup value into installments 2 to 12; when the source is installment 1,
    ''' the write to cmbBanco02 re-enters this function through that lookup's handler.
    ''' </summary>
    Public Function muda_banco(ByVal cmbBancoDev As DevExpress.XtraEditors.LookUpEdit) As Object
        cmbBanco02.EditValue = cmbBancoDev.EditValue
        cmbBanco03.EditValue = cmbBancoDev.EditValue
        cmbBanco04.EditValue = cmbBancoDev.EditValue
        cmbBanco05.EditValue = cmbBancoDev.EditValue
        cmbBanco06.EditValue = cmbBancoDev.EditValue
        cmbBanco07.EditValue = cmbBancoDev.EditValue
        cmbBanco08.EditValue = cmbBancoDev.EditValue
        cmbBanco09.EditValue = cmbBancoDev.EditValue
        cmbBanco10.EditValue = cmbBancoDev.EditValue
        cmbBanco11.EditValue = cmbBancoDev.EditValue
        cmbBanco12.EditValue = cmbBancoDev.EditValue

        Return True

    End Function

    ''' <summary>
    ''' Only installments 1 and 2 spread a typed branch to the others.
    ''' </summary>
    Private Sub txtAgencia01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAgencia01.EditValueChanged
        muda_numero_agencia(txtAgencia01)
    End Sub
    Private Sub txtAgencia02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAgencia02.EditValueChanged
        muda_numero_agencia(txtAgencia02)
    End Sub

    ''' <summary>
    ''' Copies the branch text into installments 2 to 12, in the same pattern as the bank.
    ''' </summary>
    Public Function muda_numero_agencia(ByVal txtAgenciaDev As DevExpress.XtraEditors.TextEdit) As Object
        txtAgencia02.Text = txtAgenciaDev.Text
        txtAgencia03.Text = txtAgenciaDev.Text
        txtAgencia04.Text = txtAgenciaDev.Text
        txtAgencia05.Text = txtAgenciaDev.Text
        txtAgencia06.Text = txtAgenciaDev.Text
        txtAgencia07.Text = txtAgenciaDev.Text
        txtAgencia08.Text = txtAgenciaDev.Text
        txtAgencia09.Text = txtAgenciaDev.Text
        txtAgencia10.Text = txtAgenciaDev.Text
        txtAgencia11.Text = txtAgenciaDev.Text
        txtAgencia12.Text = txtAgenciaDev.Text

        Return True

    End Function

    ''' <summary>
    ''' Only installments 1 and 2 spread a typed account to the others.
    ''' </summary>
    Private Sub txtConta01_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConta01.EditValueChanged
        muda_numero_conta(txtConta01)
    End Sub
    Private Sub txtConta02_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConta02.EditValueChanged
        muda_numero_conta(txtConta02)
    End Sub

    ''' <summary>
    ''' Copies the account text into installments 2 to 12, in the same pattern as the branch.
    ''' </summary>
    Public Function muda_numero_conta(ByVal txtContaDev As DevExpress.XtraEditors.TextEdit) As Object
        txtConta02.Text = txtContaDev.Text
        txtConta03.Text = txtContaDev.Text
        txtConta04.Text = txtContaDev.Text
        txtConta05.Text = txtContaDev.Text
        txtConta06.Text = txtContaDev.Text
        txtConta07.Text = txtContaDev.Text
        txtConta08.Text = txtContaDev.Text
        txtConta09.Text = txtContaDev.Text
        txtConta10.Text = txtContaDev.Text
        txtConta11.Text = txtContaDev.Text
        txtConta12.Text = txtContaDev.Text


        Return True

    End Function


    ''' <summary>
    ''' Keeps installment 2's person type in line with installment 1, then resets installment 1's
    ''' document field for the chosen type.
    ''' </summary>
    Private Sub cmbPessoa01_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPessoa01.SelectedIndexChanged

        cmbPessoa02.SelectedIndex = cmbPessoa01.SelectedIndex
        ' The field is emptied before the mask changes, so digits typed under one layout are not
        ' carried into the other.
        txtCPFCNPJ01.Text = ""
        ' Index 0 gets the 11-digit CPF layout for individuals; any other index gets the 14-digit
        ' CNPJ layout for companies.
        txtCPFCNPJ01.Properties.Mask.EditMask = IIf(cmbPessoa01.SelectedIndex = 0, "000.000.000-00", "00.000.000/0000-00")
    End Sub

End Class
