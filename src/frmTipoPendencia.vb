''' <summary>
''' Keeps the pen_tipo list shown in a grid. Loading fills the typed dataset through the table
''' adapter on the shared connection cn. Inserts, updates and deletes run as direct OleDb commands,
''' and each successful one reloads the grid. The focused grid row fills the description box and
''' supplies the code used for alter and delete. grava rejects a blank or duplicate description
''' before it writes anything, and a delete is refused while pen_pedido still refers to the type.
''' </summary>
Public Class frmTipoPendencia

    Private Sub frmTipoPendencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        carrega_grid()
    End Sub

    Function carrega_grid()
        Try
            ' The adapter is pointed at the shared connection cn on every load, before Fill runs.
            Me.Pen_tipoTableAdapter.Connection = cn
            Me.Pen_tipoTableAdapter.Fill(Me.DsetPendencia.pen_tipo)
        Catch ex As Exception
            ' A failed load only calls erro_comum and the function still returns True, so callers
            ' cannot tell a failed reload from a good one.
            erro_comum()
        End Try
        Return True
    End Function

    ' The box shows the focused type: Alterar saves its text over that type, Incluir adds it as a new one.
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' A negative handle means no data row is focused, for example on an empty grid, so the box
        ' keeps its current text.
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' wn_linhadev maps the focused grid row to its index in the pen_tipo table. Appending ""
        ' turns a DBNull description into an empty string before Trim.
        txtDescricao.Text = Trim(Me.DsetPendencia.pen_tipo.Rows(wn_linhadev(Me.GridView1)).Item("descrtipopendencia") & "")
    End Sub

    Private Sub grava(ByVal wc_operacao As String)
        Dim wn_codigo As Integer = 0
        ' The trimmed text is written back to the box, so the duplicate check, the saved value and
        ' the later message all use the same string.
        txtDescricao.Text = Trim(txtDescricao.Text)
        If txtDescricao.Text = "" Then
            mensagem("Descrição deve ser informada.")
            txtDescricao.Focus()
            Exit Sub
        End If
        If wc_operacao = "A" Then
            If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
            ' For an insert wn_codigo stays 0. The duplicate filter codtipopendencia<>0 then
            ' leaves out only a row whose code is 0.
            wn_codigo = Me.DsetPendencia.pen_tipo.Rows(wn_linhadev(Me.GridView1)).Item("codtipopendencia")
        End If

        Dim cmdexiste As New OleDb.OleDbCommand
        cmdexiste.Connection = cn
        ' Excluding the row's own code lets an alter keep its unchanged description. Saving type 5
        ' with its current text finds nothing, but another row with that text is found and blocks
        ' the save.
        cmdexiste.CommandText = "select top 1 codtipopendencia from pen_tipo where descrtipopendencia=@pdescricao and codtipopendencia<>@pcodigo"
        ' OleDb binds parameters by position, so they are added in the order their placeholders
        ' appear in the SQL.
        cmdexiste.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        cmdexiste.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
        cmdexiste.Parameters("pdescricao").Value = txtDescricao.Text
        cmdexiste.Parameters("pcodigo").Value = wn_codigo

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        If wc_operacao = "I" Then
            cmd.CommandText = "insert into pen_tipo (descrtipopendencia) values (@pdescricao)"
            cmd.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
        Else
            cmd.CommandText = "update pen_tipo set descrtipopendencia=@pdescricao where codtipopendencia=@pcodigo"
            cmd.Parameters.Add("pdescricao", OleDb.OleDbType.VarChar)
            cmd.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
            cmd.Parameters("pcodigo").Value = wn_codigo
        End If
        cmd.Parameters("pdescricao").Value = txtDescricao.Text
        Try
            abrir_cn()
            ' ExecuteScalar returns Nothing when no row matches. Any value means a duplicate, so
            ' the connection is closed and the write is skipped.
            If cmdexiste.ExecuteScalar() IsNot Nothing Then
                cn.Close()
                mensagem("Tipo de pendência " & txtDescricao.Text & " já cadastrado.")
                Exit Sub
            End If
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The reload brings the database state back into the grid, including the code the
            ' database assigned to a new row.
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
        Dim ldrw As DataRow = Me.DsetPendencia.pen_tipo.Rows(wn_linhadev(Me.GridView1))
        Try
            ' Any failure of this usage check is caught separately and ends the click, so no
            ' delete runs when the check cannot be made.
            If verifica_utilizacao("pen_pedido", "codtipopendencia", ldrw("codtipopendencia")) Then
                mensagem("Tipo de pendência está sendo utilizado. Não pode ser excluído.")
                Exit Sub
            End If
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        ' Answering No ends here, before any command touches the database.
        If MsgBox("Pode excluir o tipo de pendência " & Trim(ldrw("descrtipopendencia")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "delete from pen_tipo where codtipopendencia=@pcodigo"
        cmd.Parameters.Add("pcodigo", OleDb.OleDbType.Integer)
        cmd.Parameters("pcodigo").Value = ldrw("codtipopendencia")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
            carrega_grid()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' wc_formhelp passes this form's name to frmHelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
