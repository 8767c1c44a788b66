' Prints a record for each row of the renovacoes table in frmRenovacoes.DsDevSeguros, then closes
' the form. Each pass rebuilds the shared dataset ds, clears the print tables and stores the row's
' proposal key and codramo in form-level fields. The branch-specific loader, defaults and print
' routine for that tiporamo then run on that state.
Imports DevExpress.XtraReports.UI
Partial Public Class frmFichaTodas
    Inherits System.Windows.Forms.Form

    Private Sub cmdImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImprimir.Click

        ' A row whose tiporamo is not A, R or P matches no Case, so nothing is loaded or printed
        ' for it.
        For ii As Integer = 0 To frmRenovacoes.DsDevSeguros.renovacoes.Rows.Count - 1
            With frmRenovacoes.DsDevSeguros.renovacoes.Rows(ii)

                ' Rebuilding the tables each pass keeps the previous row's data out of this print.
                ds.Tables.Clear()
                criar_tabelas()
                DsetOutros.impressao_proposta.Rows.Clear()
                DsetOutros.impressao_proposta_fatura.Rows.Clear()
                wn_auxchaveproposta = CInt(.Item("chaveproposta"))
                stRamo.codramo = CInt(.Item("codramo"))
                Select Case .Item("tiporamo")
                    Case Is = "A"
                        wc_tabelaitens = "seg_itensauto"

                        carrega_dataset_A()
                        padroes_impressao_A()

                    Case Is = "R"
                        wc_tabelaitens = "seg_itensre"

                        carrega_dataset_R()
                        padroes_impressao_R()

                    Case Is = "P"
                        wc_tabelaitens = "seg_itenspessoas"
                        carrega_dataset_P()
                        padroes_impressao_P()
                End Select

                ' For R and P rows, the invoice key comes from the first faturas row, but only
                ' when parcels or commissions are ticked; otherwise it is 0. A rows leave
                ' wn_chavefatura unchanged.
                If .Item("tiporamo") <> "A" Then
                    'busca chave fatura
                    If chkParcelas.Checked Or chkComissoes.Checked Then
                        If ds.Tables("faturas").Rows.Count <> 0 Then
                            wn_chavefatura = CInt(ds.Tables("faturas").Rows(0).Item("chavefatura"))
                        Else
                            wn_chavefatura = 0
                        End If
                    Else
                        wn_chavefatura = 0
                    End If
                End If

                Select Case .Item("tiporamo")
                    Case Is = "A"
                        imprime_ficha_A()
                    Case Is = "R"
                        imprime_ficha_R()
                    Case Is = "P"
                        imprime_ficha_P()
                End Select
            End With
        Next

        ' Disposing after the loop closes the form once every row has been handled.
        Dispose()

    End Sub

    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        Dispose()
    End Sub
End Class
