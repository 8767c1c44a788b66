''' <summary>
''' Edits the date and description of a movement row in frmPropostaPessoas's seg_movimento table, or
''' adds a new one when the shared flag wc_auxoperacao is "I". Load finds the target row and fills
''' the controls, and Confirm writes them back into the row whose index is kept in
''' wn_linhaalteracao. The row is linked to the item currently selected through wn_linhadev on
''' GridView1, so frmPropostaPessoas must keep its grids positioned while this form is open.
''' </summary>
Public Class frmAlteracoesPessoas
    ''' <summary>
    ''' Index into seg_movimento of the row being edited; Load sets it when editing and Confirm sets
    ''' it when inserting.
    ''' </summary>
    Dim wn_linhaalteracao As Integer

    Private Sub frmAlteracoesPessoas_Activated(ByVal sender As Object, _
            ByVal e As System.EventArgs) _
            Handles MyBase.Activated
        txtDescricao.Focus()
        txtDescricao.SelectionLength = 0 : txtDescricao.SelectionStart = 0
    End Sub

    Private Sub frmAlteracoesPessoas_Load(ByVal sender As Object, _
            ByVal e As System.EventArgs) _
            Handles MyBase.Load

        If wc_auxoperacao = "I" Then
            dteData.DateTime = Today
            txtDescricao.Text = ""
        Else
            ' Stays 0 if no row matches both keys, so the first row is loaded in that case.
            wn_linhaalteracao = 0
            For a As Integer = 0 To frmPropostaPessoas.DsetPessoas.seg_movimento.Rows.Count - 1
                With frmPropostaPessoas.DsetPessoas.seg_movimento.Rows(a)
                    ' A row matches only when its movement key equals the one focused in GridView8
                    ' and its item key equals that of the item selected in GridView1.
                    If .Item("chavemovimento") = frmPropostaPessoas.GridView8.GetRowCellValue(frmPropostaPessoas.GridView8.FocusedRowHandle, "chavemovimento") And .Item("chaveitem") = frmPropostaPessoas.DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(frmPropostaPessoas.GridView1)).Item("chaveitem") Then
                        wn_linhaalteracao = a
                        Exit For
                    End If
                End With
            Next
            With frmPropostaPessoas.DsetPessoas.seg_movimento.Rows(wn_linhaalteracao)
                dteData.DateTime = .Item("datamovimento")
                txtDescricao.Text = .Item("descricaomovimento")
            End With
        End If
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' An empty description blocks saving and puts focus back in the box.
        If txtDescricao.Text = "" Then
            mensagem("Informe a descrição da alteração.")
            txtDescricao.Focus() : Exit Sub
        End If
        If wc_auxoperacao = "I" Then
            frmPropostaPessoas.DsetPessoas.seg_movimento.Rows.Add()
            ' The added row is last, so its index is Count - 1.
            wn_linhaalteracao = frmPropostaPessoas.DsetPessoas.seg_movimento.Rows.Count - 1
        End If
        With frmPropostaPessoas.DsetPessoas.seg_movimento.Rows(wn_linhaalteracao)
            .Item("chaveitem") = frmPropostaPessoas.DsetPessoas.seg_itenspessoas.Rows(wn_linhadev(frmPropostaPessoas.GridView1)).Item("chaveitem")
            .Item("datamovimento") = dteData.DateTime
            .Item("descricaomovimento") = txtDescricao.Text
            If wc_auxoperacao = "I" Then
                ' New rows get a key counting down from 99999999 by row index, e.g. index 4 gives
                ' 99999995.
                .Item("chavemovimento") = 99999999 - wn_linhaalteracao
            End If
        End With

        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' Passes this form's name through the shared wc_formhelp before the help form opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub

End Class
