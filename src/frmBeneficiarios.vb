''' <summary>
''' Edits one beneficiary of the insured item focused in frmPropostaPessoas, working directly on
''' that form's seg_beneficiarios table rather than on the database. Load finds the row to change,
''' or clears the fields for an insert, depending on wc_auxoperacao. Confirm validates the fields
''' and checks that the item's percentages add up to no more than 100. It then writes the fields
''' into the row and sets wl_confirma.
''' </summary>
Public Class frmBeneficiarios
    ''' <summary>
    ''' Index into seg_beneficiarios of the row being changed, counting deleted rows too. It is -1
    ''' until a row is found, and on insert it is set to the new row's index.
    ''' </summary>
    Dim wn_linhaalteracao As Integer
    ''' <summary>
    ''' Key of the item whose beneficiaries are handled; rows belonging to other items are ignored
    ''' in both loops.
    ''' </summary>
    Dim wn_chaveitem As Integer

    Private Sub frmBeneficiarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ApoiorelacaoTableAdapter.Connection = cn
        ApoiorelacaoTableAdapter.Fill(DsetApoio.apoiorelacao)
        wn_chaveitem = frmPropostaPessoas.DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(frmPropostaPessoas.GridView1)).Item("chaveitem")
        wn_linhaalteracao = -1
        If wc_auxoperacao = "I" Then
            txtNome.Text = ""
            dteNascimento.EditValue = Nothing
            calPercentual.Value = 0
        Else
            For i = 0 To frmPropostaPessoas.DsetPessoas.seg_beneficiarios.Rows.Count - 1
                With frmPropostaPessoas.DsetPessoas.seg_beneficiarios.Rows(i)
                    ' A match needs both the ordem of the row focused in GridView9 and this item's
                    ' key. Deleted rows are skipped, because reading their current values throws.
                    If .RowState <> DataRowState.Deleted AndAlso .Item("ordem") = frmPropostaPessoas.GridView9.GetRowCellValue(frmPropostaPessoas.GridView9.FocusedRowHandle, "ordem") And .Item("chaveitem") = wn_chaveitem Then
                        wn_linhaalteracao = i
                        Exit For
                    End If
                End With
            Next
            ' With no matching row the form closes, leaving nothing to edit.
            If wn_linhaalteracao < 0 Then
                Me.Close()
                Exit Sub
            End If
            With frmPropostaPessoas.DsetPessoas.seg_beneficiarios.Rows(wn_linhaalteracao)
                txtNome.Text = Trim(.Item("beneficiario").ToString)
                If IsDBNull(.Item("nascimento")) Then dteNascimento.EditValue = Nothing Else dteNascimento.DateTime = .Item("nascimento")
                LookUpEdit1.EditValue = .Item("relacao")
                ' A null percentage shows as 0, which confirm rejects until a value is entered.
                calPercentual.Value = IIf(IsDBNull(.Item("percentual")), 0, .Item("percentual"))
            End With
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        If Trim(txtNome.Text) = "" Then
            mensagem("Nome do beneficiário deve ser informado.")
            txtNome.Focus()
            Exit Sub
        End If
        If LookUpEdit1.ItemIndex = -1 Then
            mensagem("Relacionamento com o titular deve ser informado.")
            LookUpEdit1.Focus()
            Exit Sub
        End If
        ' The allowed range is above 0 and up to 100: 0.5 and 100 pass, while 0 and 100.5 do not.
        If calPercentual.Value <= 0 Or calPercentual.Value > 100 Then
            mensagem("Percentual do beneficiário inválido.")
            calPercentual.Focus()
            Exit Sub
        End If
        Dim wn_total As Decimal = calPercentual.Value
        For i = 0 To frmPropostaPessoas.DsetPessoas.seg_beneficiarios.Rows.Count - 1
            With frmPropostaPessoas.DsetPessoas.seg_beneficiarios.Rows(i)
                ' Sums the other live rows of this item. The edited row is skipped so its old
                ' value is not counted along with the new one. With 60 and 30 already on the item,
                ' a new 20 gives 110 and is refused.
                If i <> wn_linhaalteracao AndAlso .RowState <> DataRowState.Deleted AndAlso .Item("chaveitem") = wn_chaveitem AndAlso Not IsDBNull(.Item("percentual")) Then wn_total += .Item("percentual")
            End With
        Next
        If wn_total > 100 Then
            mensagem("A soma dos percentuais dos beneficiários não pode passar de 100%.")
            calPercentual.Focus()
            Exit Sub
        End If
        If wc_auxoperacao = "I" Then
            frmPropostaPessoas.DsetPessoas.seg_beneficiarios.Rows.Add()
            ' The blank row added by Rows.Add() is the last one, so its index is Count - 1.
            wn_linhaalteracao = frmPropostaPessoas.DsetPessoas.seg_beneficiarios.Rows.Count - 1
        End If
        With frmPropostaPessoas.DsetPessoas.seg_beneficiarios.Rows(wn_linhaalteracao)
            .Item("chaveitem") = wn_chaveitem
            .Item("beneficiario") = txtNome.Text
            If dteNascimento.EditValue Is Nothing Then .Item("nascimento") = DBNull.Value Else .Item("nascimento") = dteNascimento.DateTime
            .Item("relacao") = LookUpEdit1.EditValue
            .Item("percentual") = calPercentual.Value
            ' Only new rows get an ordem, and it is derived from their position: a row added at
            ' index 3 gets 99999996. The load path finds rows to change by this value.
            If wc_auxoperacao = "I" Then .Item("ordem") = 99999999 - wn_linhaalteracao
        End With
        wl_confirma = True
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
