''' <summary>
''' Edits the apoioformapag table of payment forms in place. The grid lists the forms, and focusing
''' one copies its description and data type into the boxes. grava writes the boxes back as an
''' update or an insert, after checking that no other row has the same description. Deletion is
''' refused while seg_parcelas.formapag uses the code. Each successful write reloads the grid
''' through carrega_grid.
''' </summary>
Public Class frmPagtoSeguro

    Private Sub frmPagtoSeguro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' apoioformapagcmp lists the data each payment form asks for (B account, C card, N none).
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select codigo, descricao from apoioformapagcmp order by descricao"
        Try
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            ' These rows are the choices offered by cmbTipoDado.
            da.Fill(Me.DsetApoio.apoioformapagcmp)
        Catch ex As Exception
            erro_comum()
        End Try
        ' "N" is the starting type until a row is focused.
        cmbTipoDado.EditValue = "N"
        carrega_grid()
    End Sub

    Function carrega_grid()
        Try
            Me.ApoioformapagTableAdapter.Connection = cn
            Me.ApoioformapagTableAdapter.Fill(Me.DsetApoio.apoioformapag)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    ' The boxes show the focused form: Alterar saves them over it, Incluir adds them as a new one.
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Negative handles mean no data row is focused.
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        With Me.DsetApoio.apoioformapag.Rows(wn_linhadev(Me.GridView1))
            ' & "" turns a DBNull description into "" before Trim.
            txtDescricao.Text = Trim(.Item("descricao") & "")
            If Trim(.Item("tipodedado") & "") = "" Then
                ' A blank or Null tipodedado shows as "N", the same default grava writes.
                cmbTipoDado.EditValue = "N"
            Else
                cmbTipoDado.EditValue = Trim(.Item("tipodedado"))
            End If
        End With
    End Sub

    Private Sub grava(ByVal wc_operacao As String)
        ' Stays 0 for an insert.
        Dim wn_codigo As Integer = 0
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Descrição deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' An empty type is saved as "N".
        If cmbTipoDado.EditValue Is Nothing OrElse IsDBNull(cmbTipoDado.EditValue) Then cmbTipoDado.EditValue = "N"
        If wc_operacao = "A" Then
            ' Alterar with no focused row writes nothing.
            If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
            wn_codigo = Me.DsetApoio.apoioformapag.Rows(wn_linhadev(Me.GridView1)).Item("codigo")
        End If

        Dim cmdexiste As New OleDb.OleDbCommand
        cmdexiste.Connection = cn
        ' For an alteration, codigo<>@pcodigo leaves the edited row out, so keeping its own
        ' description does not count as a duplicate. For an insert the value is 0, so only a row
        ' with codigo 0 would be skipped.
        cmdexiste.CommandText = "select top 1 codigo from apoioformapag where descricao=@pdescricao and codigo<>@pcodigo"
        cmdexiste.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        cmdexiste.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
        cmdexiste.Parameters("pdescricao").Value = txtDescricao.Text
        ' OleDb binds by position, so the parameters are added in the placeholders' order:
        ' description first, code second.
        cmdexiste.Parameters("pcodigo").Value = wn_codigo

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        If wc_operacao = "I" Then
            cmd.CommandText = "insert into apoioformapag (descricao,tipodedado,id_importacao) values (@pdescricao,@ptipodedado,0)"
        Else
            cmd.CommandText = "update apoioformapag set descricao=@pdescricao,tipodedado=@ptipodedado where codigo=@pcodigo"
        End If
        cmd.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        cmd.Parameters.Add("ptipodedado", OleDb.OleDbType.VarChar)
        cmd.Parameters("pdescricao").Value = txtDescricao.Text
        cmd.Parameters("ptipodedado").Value = cmbTipoDado.EditValue
        If wc_operacao = "A" Then
            ' pcodigo is added last because its placeholder is last in the update. The insert has
            ' no such placeholder.
            cmd.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
            cmd.Parameters("pcodigo").Value = wn_codigo
        End If
        Try
            abrir_cn()
            ' ExecuteScalar returns Nothing when no row matches. Any returned codigo means a
            ' duplicate: the connection is closed and nothing is written.
            If cmdexiste.ExecuteScalar() IsNot Nothing Then
                cn.Close()
                mensagem("Forma de pagamento " & txtDescricao.Text & " já cadastrada.")
                Exit Sub
            End If
            cmd.ExecuteNonQuery()
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        grava("I")
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        grava("A")
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        Dim ldrw As DataRow = Me.DsetApoio.apoioformapag.Rows(wn_linhadev(Me.GridView1))
        Try
            ' The usage check sits inside Try, so a failed check also stops the delete.
            If verifica_utilizacao("seg_parcelas", "formapag", ldrw("codigo")) Then
                mensagem("Forma de pagamento está sendo utilizada. Não pode ser excluída.")
                Exit Sub
            End If
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        If MsgBox("Pode excluir a forma de pagamento " & Trim(ldrw("descricao")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from apoioformapag where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
        cmd.Parameters("pcodigo").Value = ldrw("codigo")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            ' Reloading removes the deleted form from the grid.
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
