''' <summary>
''' Lists the possible drivers of proposal wn_chavepropostasinistro, keeping only those of item
''' wn_chaveitemsinistro, and copies the chosen driver into frmAberturaSinistro's fields before
''' closing. The OK button and a double click on the grid share one handler. Null birth date,
''' marital status, relation and licence validity leave the matching field on that form as it was.
''' </summary>
Public Class frmPossiveisCondutores

    Private Sub frmPossiveisCondutores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Seg_itenscondutorTableAdapter.Connection = cn
        Me.Seg_itenscondutorTableAdapter.Fill(Me.DsetAuto.seg_itenscondutor, wn_chavepropostasinistro)
        ' Rows of other items are deleted and, after AcceptChanges, removed from the table, so the
        ' grid shows only the claim's item.
        For Each wr As DataRow In Me.DsetAuto.seg_itenscondutor.Select("chaveitem<>" & wn_chaveitemsinistro)
            wr.Delete()
        Next
        Me.DsetAuto.seg_itenscondutor.AcceptChanges()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click, GridControl1.DoubleClick
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        With Me.DsetAuto.seg_itenscondutor.Rows(wn_linhadev(Me.GridView1))
            frmAberturaSinistro.txtCondutor.Text = Trim(.Item("nome"))
            If Not IsDBNull(.Item("nascimento")) Then frmAberturaSinistro.dteNascimento.DateTime = .Item("nascimento")
            If Not IsDBNull(.Item("ecivil")) Then frmAberturaSinistro.cmbEcivil.EditValue = .Item("ecivil")
            If Not IsDBNull(.Item("relacao")) Then frmAberturaSinistro.cmbRelacao.EditValue = .Item("relacao")
            ' Any value other than M, including a null, selects the female option.
            If .Item("sexo").ToString = "M" Then
                frmAberturaSinistro.optMasculino.Checked = True
            Else
                frmAberturaSinistro.optFeminino.Checked = True
            End If
            frmAberturaSinistro.txtCNH.Text = Trim(.Item("numerocnh").ToString)
            If Not IsDBNull(.Item("validadecnh")) Then frmAberturaSinistro.dteCNH.DateTime = .Item("validadecnh")
            frmAberturaSinistro.txtCategoria.Text = Trim(.Item("categoriacnh").ToString)
            frmAberturaSinistro.txtNumdoc.Text = Trim(.Item("rg").ToString)
            ' The CPF goes into the mask as stored, without trimming.
            frmAberturaSinistro.mskCPF.Text = .Item("cpf").ToString
        End With
        Me.Dispose()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
