''' <summary>
''' Edits or inserts a single service-code row. Load points the table adapter at the shared
''' connection cn, then either starts one blank row when wc_auxoperacao is "I" or fills the table
''' for the code in wn_auxvarint. Confirm validates, saves through Update, sets wl_confirma and
''' closes, while cancel closes without touching wl_confirma.
''' </summary>
Public Class frmCadastroServicosManutencao

    Private Sub frmCadastroServicosManutencao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Nfe_codigoservicoTableAdapter.Connection = cn

        If wc_auxoperacao = "I" Then
            DsNFE.nfe_codigoservico.Rows.Clear()
            DsNFE.nfe_codigoservico.Rows.Add()
        Else
            Nfe_codigoservicoTableAdapter.Fill_pcodigo(DsNFE.nfe_codigoservico, wn_auxvarint)
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Commits pending control edits into the row so the check below reads current values.
        BindingSource.EndEdit()

        If Not consiste_campos() Then Exit Sub

        Try

            Nfe_codigoservicoTableAdapter.Update(DsNFE.nfe_codigoservico)

            wl_confirma = True

            Me.Dispose()
        Catch ex As Exception
            ' On failure the form stays open and wl_confirma is left unset.
            erro_comum()
        End Try
    End Sub

    Function consiste_campos()
        ' Only row 0 is checked, so a description that is blank or only spaces blocks the save.
        With DsNFE.nfe_codigoservico.Rows(0)
            If Trim(.Item("descricao").ToString) = "" Then
                mensagem("Código e Descrição do serviço deve ser informado.")
                TextEdit3.Focus()
                Return (False)
            End If
        End With

        Return (True)
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name to help through the shared wc_formhelp.
        wc_formhelp = Trim(Me.Name)

        frmHelp.Show()
    End Sub

End Class
