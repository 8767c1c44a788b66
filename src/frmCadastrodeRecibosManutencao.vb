' Adds or edits one receipt record in the parent receipt register's imprecibos table. On load, the
' title, name and notes boxes start blank when the shared flag wc_auxoperacao is "I"; otherwise
' they copy the grid's current row. Confirm writes them back, saves through the table adapter and
' closes. The parent form must be open, with its grid on the row being edited.
Imports DevExpress.XtraEditors
Public Class frmCadastrodeRecibosManutencao
    Private Sub frmCadastrodeRecibosManutencao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If wc_auxoperacao = "I" Then
            Me.txtTitulo.Text       = ""
            Me.txtNome.Text         = ""
            Me.txtObs.Text          = ""
        Else
            With frmCadastrodeRecibos.DsDevSeguros.imprecibos.Rows(Rotinas.wn_linhadev(frmCadastrodeRecibos.GridView1))
                Me.txtTitulo.Text       = .Item("titulorecibo")
                Me.txtNome.Text         = .Item("nomerecibo")
                Me.txtObs.Text          = .Item("obsrecibo")
            End With
        End If
    End Sub

    Private Sub cmdConfirma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click
        ' Only the name is required; title and notes may be saved empty.
        If Me.txtNome.Text = "" Then
            Rotinas.mensagem("Informe o nome do recibo.")
            Exit Sub
        End If
                
        Dim dr As DataRow
        With frmCadastrodeRecibos
            If wc_auxoperacao = "I" Then
                dr                      = .DsDevSeguros.imprecibos.NewRow
                dr("nomerecibo")        = Me.txtNome.Text
                dr("titulorecibo")      = Me.txtTitulo.Text
                dr("obsrecibo")         = Me.txtObs.Text
                .DsDevSeguros.imprecibos.Rows.Add(dr)
                ' wl_confirma is set only on insert; an edit leaves it unchanged.
                wl_confirma = True
            Else
                .DsDevSeguros.imprecibos.Rows(Rotinas.wn_linhadev(.GridView1)).Item("nomerecibo")         = Me.txtNome.Text
                .DsDevSeguros.imprecibos.Rows(Rotinas.wn_linhadev(.GridView1)).Item("titulorecibo")       = Me.txtTitulo.Text
                .DsDevSeguros.imprecibos.Rows(Rotinas.wn_linhadev(.GridView1)).Item("obsrecibo")          = Me.txtObs.Text
            End If
            .ImprecibosTableAdapter.Update(.DsDevSeguros.imprecibos)
            ' AcceptChanges must follow Update: once it runs, the rows no longer carry their
            ' pending insert or change state.
            .DsDevSeguros.AcceptChanges()
            Dispose()
        End With
    End Sub

    Private Sub cmdCancela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancela.Click
        dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
