' Manages the installment rows of DsDevSeguros.fatura_detalhe shown in GridView1: adding a row
' that continues the previous one, deleting rows, and spreading a cell edit down to the rows below
' it. A row counts as paid when its dtpagto is filled. Paid rows cannot be edited or deleted, and
' every cascade skips them. The code uses GridView1's FocusedRowHandle and loop counters directly
' as row indexes into the table. nulo_ou_vazio and nulo_zero supply the shared blank test and zero
' default, and the commission split dialog opens only once a non-zero comissao is present.
Partial Public Class frmFaturaDetalhe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds up the six producer shares of one row, with null or blank cells counted as 0. For
    ''' example, prod01=3, prod02=2 and the rest empty gives 5.
    ''' </summary>
    Public Function soma_percentuais_produtores(ByVal wn_linha As Integer) As Double
        soma_percentuais_produtores = 0
        With Me.DsDevSeguros.fatura_detalhe.Rows.Item(wn_linha)
            soma_percentuais_produtores = nulo_zero(.Item("prod01")) + nulo_zero(.Item("prod02")) + nulo_zero(.Item("prod03")) + nulo_zero(.Item("prod04")) + nulo_zero(.Item("prod05")) + nulo_zero(.Item("prod06"))
        End With
    End Function

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click

        ' With no rows, FocusedRowHandle has no row to point at, so the row lookup below would
        ' fail.
        If GridView1.RowCount = 0 Then Exit Sub

        ' Only unpaid rows, those with a blank dtpagto, may be removed. A paid row must be
        ' reversed first.
        If Me.nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(GridView1.FocusedRowHandle).Item("dtpagto")) Then
            If MsgBox("Pode excluir parcela " & Me.DsDevSeguros.fatura_detalhe.Rows.Item(GridView1.FocusedRowHandle).Item("parcela") & " ?", MsgBoxStyle.YesNo, "Excluir Linha") = MsgBoxResult.Yes Then
                Me.DsDevSeguros.fatura_detalhe.Rows(GridView1.FocusedRowHandle).Delete()
                ' AcceptChanges right after Delete removes the row from the table at once and
                ' marks every remaining row as unchanged.
                Me.DsDevSeguros.fatura_detalhe.AcceptChanges()
            End If
        Else
            mensagem("Comissões recebidas não podem ser excluídas. Utilize a rotina de Estorno de Recebimento, na Guia Financeiro/Comissões e estorne o recebimento antes de excluir.")
        End If
    End Sub

    ''' <summary>
    ''' Appends a row and fills it from the row before it, so that repeated clicks extend the
    ''' installment schedule one step at a time.
    ''' </summary>
    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        Dim wn_linha_novo As Integer, wn_linha_anterior As Integer
        Dim d As CydeVel.dsDevSeguros.fatura_detalheDataTable = Me.DsDevSeguros.fatura_detalhe
        d.Rows.Add()
        ' A first row has no predecessor to copy from, so it stays blank.
        If d.Rows.Count = 1 Then Exit Sub
        wn_linha_novo = d.Rows.Count - 1
        wn_linha_anterior = wn_linha_novo - 1

        ' The installment number goes up by one, for example 3 → 4. It is left empty when the
        ' previous number is blank.
        If Not nulo_ou_vazio(d.Rows(wn_linha_anterior).Item("parcela")) Then d.Rows(wn_linha_novo).Item("parcela") = d.Rows(wn_linha_anterior).Item("parcela") + 1

        ' Each date is moved forward from the previous row's date using maisummes when optMesmoDia
        ' is checked, and mais30dias otherwise. Dates that are not valid are left empty.
        If IsDate(d.Rows(wn_linha_anterior).Item("dtvenc")) Then
            If Me.optMesmoDia.Checked Then
                d.Rows(wn_linha_novo).Item("dtvenc") = maisummes(d.Rows(wn_linha_anterior).Item("dtvenc"))
            Else
                d.Rows(wn_linha_novo).Item("dtvenc") = mais30dias(d.Rows(wn_linha_anterior).Item("dtvenc"))
            End If

        End If

        If IsDate(d.Rows(wn_linha_anterior).Item("dtcomissao")) Then
            If Me.optMesmoDia.Checked Then
                d.Rows(wn_linha_novo).Item("dtcomissao") = maisummes(d.Rows(wn_linha_anterior).Item("dtcomissao"))
            Else
                d.Rows(wn_linha_novo).Item("dtcomissao") = mais30dias(d.Rows(wn_linha_anterior).Item("dtcomissao"))
            End If
        End If

        ' Amounts and producer shares are copied unchanged, so a new installment starts with the
        ' same split as the one before it.
        d.Rows(wn_linha_novo).Item("VLPARCELA") = d.Rows(wn_linha_anterior).Item("VLPARCELA")
        d.Rows(wn_linha_novo).Item("PARCELACALCULO") = d.Rows(wn_linha_anterior).Item("PARCELACALCULO")
        d.Rows(wn_linha_novo).Item("IMPOSTO") = d.Rows(wn_linha_anterior).Item("IMPOSTO")
        d.Rows(wn_linha_novo).Item("COMISSAO") = d.Rows(wn_linha_anterior).Item("COMISSAO")
        d.Rows(wn_linha_novo).Item("PROD01") = d.Rows(wn_linha_anterior).Item("PROD01")
        d.Rows(wn_linha_novo).Item("PROD02") = d.Rows(wn_linha_anterior).Item("PROD02")
        d.Rows(wn_linha_novo).Item("PROD03") = d.Rows(wn_linha_anterior).Item("PROD03")
        d.Rows(wn_linha_novo).Item("PROD04") = d.Rows(wn_linha_anterior).Item("PROD04")
        d.Rows(wn_linha_novo).Item("PROD05") = d.Rows(wn_linha_anterior).Item("PROD05")
        d.Rows(wn_linha_novo).Item("PROD06") = d.Rows(wn_linha_anterior).Item("PROD06")

    End Sub

    ''' <summary>
    ''' Spreads the edited value from the focused row down to every later unpaid row. Paid rows are
    ''' skipped without being changed.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Dim i As Integer, wn_coluna_alterada As Integer, wn_incremento As Integer = 0

        ' Commits the pending edit to the DataTable first, so the reads below see the new value
        ' and not the old one.
        FaturadetalheBindingSource.EndEdit()

        ' The case is chosen by the column's visible position, so reordering or hiding grid
        ' columns changes which branch runs.
        wn_coluna_alterada = GridView1.FocusedColumn.VisibleIndex
        Select Case wn_coluna_alterada

            Case 0 'parcela
                Dim wn_parcela As Integer = Me.DsDevSeguros.fatura_detalhe.Item(GridView1.FocusedRowHandle).Item("parcela")

                ' Renumbers only unpaid rows, one after another, starting from the edited value.
                ' Example: editing row 2 to 5, with row 3 paid, sets row 2=5 and row 4=6, and row
                ' 3 keeps its number.
                For i = GridView1.FocusedRowHandle To GridView1.RowCount - 1
                    If nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtpagto")) Then
                        Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("parcela") = wn_parcela + wn_incremento
                        wn_incremento = wn_incremento + 1
                    End If
                Next i

            Case 2 'dtvenc
                Dim wd_dtvenc As Date = Me.DsDevSeguros.fatura_detalhe.Item(GridView1.FocusedRowHandle).Item("dtvenc")

                ' Each unpaid row gets the running date, which then moves forward one step. A
                ' skipped paid row does not move the date, so the unpaid rows stay evenly spaced.
                For i = GridView1.FocusedRowHandle To GridView1.RowCount - 1
                    If nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtpagto")) Then
                        If Me.optMesmoDia.Checked Then
                            Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtvenc") = wd_dtvenc
                            wd_dtvenc = maisummes(wd_dtvenc)
                        Else
                            Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtvenc") = wd_dtvenc
                            wd_dtvenc = mais30dias(wd_dtvenc)
                        End If
                    End If
                Next i

            Case 3 'dtcomissao
                Dim wd_dtcomissao As Date = Me.DsDevSeguros.fatura_detalhe.Item(GridView1.FocusedRowHandle).Item("dtcomissao")

                ' Same cascade as dtvenc, applied to the commission date.
                For i = GridView1.FocusedRowHandle To GridView1.RowCount - 1
                    If nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtpagto")) Then
                        If Me.optMesmoDia.Checked Then
                            Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtcomissao") = wd_dtcomissao
                            wd_dtcomissao = maisummes(wd_dtcomissao)
                        Else
                            Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtcomissao") = wd_dtcomissao
                            wd_dtcomissao = mais30dias(wd_dtcomissao)
                        End If
                    End If
                Next i

            Case 5 'vlparcela
                Dim wn_vlparcela As Double = Me.DsDevSeguros.fatura_detalhe.Item(GridView1.FocusedRowHandle).Item("vlparcela")
                For i = GridView1.FocusedRowHandle To GridView1.RowCount - 1
                    If nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtpagto")) Then
                        Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("vlparcela") = wn_vlparcela

                        ' parcelacalculo is filled only when it is DBNull, so a value already set
                        ' by hand is kept.
                        If IsDBNull(Me.DsDevSeguros.fatura_detalhe.Item(i).Item("parcelacalculo")) Then
                            Me.DsDevSeguros.fatura_detalhe.Item(i).Item("parcelacalculo") = wn_vlparcela
                        End If

                    End If
                Next i

            Case 6 'parcelacalculo
                Dim wn_parcelacalculo As Double = Me.DsDevSeguros.fatura_detalhe.Item(GridView1.FocusedRowHandle).Item("parcelacalculo")
                For i = GridView1.FocusedRowHandle To GridView1.RowCount - 1
                    If nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtpagto")) Then
                        Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("parcelacalculo") = wn_parcelacalculo
                    End If
                Next i

            Case 7 'imposto
                Dim wn_imposto As Double = Me.DsDevSeguros.fatura_detalhe.Item(GridView1.FocusedRowHandle).Item("imposto")
                For i = GridView1.FocusedRowHandle To GridView1.RowCount - 1
                    If nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtpagto")) Then
                        Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("imposto") = wn_imposto
                    End If
                Next i

            Case 8 'comissao
                Dim wn_comissao As Double = Me.DsDevSeguros.fatura_detalhe.Item(GridView1.FocusedRowHandle).Item("comissao")
                For i = GridView1.FocusedRowHandle To GridView1.RowCount - 1
                    If nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtpagto")) Then
                        Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("comissao") = wn_comissao
                        ' With a single producer, prod01 follows the commission so that the two
                        ' stay equal.
                        If wn_qtdprodutores = 1 Then
                            With Me.DsDevSeguros.fatura_detalhe.Rows.Item(i)
                                .Item("prod01") = wn_comissao
                            End With
                        End If
                    End If
                Next i
            Case 9 To 14 'prod01..06
                ' The column is read by the same number as the visible index, so prod01..prod06
                ' must sit at table ordinals 9 to 14 for the right field to be read and written.
                Dim grid_valor As Double = Me.DsDevSeguros.fatura_detalhe.Item(GridView1.FocusedRowHandle).Item(wn_coluna_alterada)
                Dim wn_soma As Double
                For i = GridView1.FocusedRowHandle To GridView1.RowCount - 1
                    If nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item("dtpagto")) Then
                        Me.DsDevSeguros.fatura_detalhe.Rows.Item(i).Item(wn_coluna_alterada) = grid_valor
                        With Me.DsDevSeguros.fatura_detalhe.Rows.Item(i)
                            ' comissao is rebuilt as the sum of the six shares, using the same sum
                            ' as soma_percentuais_produtores. Example: setting prod01 to 3 when
                            ' prod02 is 2 gives comissao 5.
                            wn_soma = nulo_zero(.Item("prod01")) + nulo_zero(.Item("prod02")) + nulo_zero(.Item("prod03")) + nulo_zero(.Item("prod04")) + nulo_zero(.Item("prod05")) + nulo_zero(.Item("prod06"))
                            .Item("comissao") = wn_soma
                        End With
                    End If
                Next i

        End Select
    End Sub

    Private Sub GridView1_ShowingEditor(ByVal sender As Object, _
                                        ByVal e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        ' Cancelling the editor on paid rows makes them read-only. It also means every cascade
        ' above starts from an unpaid row.
        If Not nulo_ou_vazio(Me.DsDevSeguros.fatura_detalhe.Rows.Item(GridView1.FocusedRowHandle).Item("dtpagto")) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Returns True for DBNull or for text that is empty after Trim. A numeric 0 turns into "0", so
    ''' it is not blank.
    ''' </summary>
    Public Function nulo_ou_vazio(ByVal wc_obj As Object) As Boolean
        If IsDBNull(wc_obj) Then
            nulo_ou_vazio = True
        ElseIf Trim(wc_obj) = "" Then
            nulo_ou_vazio = True
        Else
            nulo_ou_vazio = False
        End If
    End Function

    ''' <summary>
    ''' Gives 0 for DBNull or blank values. Anything else is converted implicitly to Double, which
    ''' throws if the text is not numeric.
    ''' </summary>
    Public Function nulo_zero(ByVal wc_obj As Object) As Double
        If IsDBNull(wc_obj) Then
            nulo_zero = 0
        ElseIf Trim(wc_obj) = "" Then
            nulo_zero = 0
        Else
            nulo_zero = wc_obj
        End If
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp already holds this form's trimmed Name when frmHelp is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

    Private Sub cmdRateio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRateio.Click
        If GridView1.RowCount = 0 Then Exit Sub

        ' The DBNull check has to come first, because comparing DBNull with 0 on the next test
        ' would throw.
        If IsDBNull(Me.DsDevSeguros.fatura_detalhe.Rows.Item(wn_linhadev(GridView1)).Item("comissao")) Then
            mensagem("Informe o valor da comissão a receber para fazer o rateio.")
            Exit Sub
        End If

        If Me.DsDevSeguros.fatura_detalhe.Rows.Item(wn_linhadev(GridView1)).Item("comissao") = 0 Then
            mensagem("Informe o valor da comissão a receber para fazer o rateio.")
            Exit Sub
        End If

        ' Opened as a modal dialog, so this form waits until the split has been entered.
        frmRateioComissao100.ShowDialog()
    End Sub

End Class
