' Lists the color schemes of the cartas_cores table in the dbgCores grid and marks which scheme is
' the default for printing and which for email, as stored in the parametros table. It also paints
' the selected scheme's border, title and body colors on preview panels. carrega_grid rebuilds the
' grid from the ds table in the same row order, so the grid row index is also used as the index
' into ds. Insert and edit go through frmCartaCoresManutencao, using the globals wc_auxoperacao
' and wl_confirma. Clicking the two default columns rewrites parametros through acerta_grid.
Imports System.Data.OleDb

Public Class frmCartaCores
    Public ds As New System.Data.DataSet
    ''' <summary>
    ''' Codes of the default print and email colors read from parametros. If no parametros row is
    ''' read, the values from the previous load remain, starting at 0.
    ''' </summary>
    Dim wn_cori As Integer = 0, wn_core As Integer = 0

    Private Sub frmCartaCores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call criar_tabela("cartas_cores", ds)
        Call carrega_grid()
        Call trava_grid(dbgCores)

        ' Column 0 holds the description, so only the default columns respond to edits, through
        ' acerta_grid.
        dbgCores.Columns(0).ReadOnly = True

        Call carrega_preview()

    End Sub
    Public Function carrega_grid()
        Dim wn_l As Integer
        Dim cmdaux As New OleDbCommand
        cmdaux.Connection = cn

        Call abrir_cn()

        Call carrega_tabela("cartas_cores", "cartas_cores", "descricao", ds)

        'Carrega as cores que estão definidas como padrão
        cmdaux.CommandText = "select corpadraoimp,corpadraoemail from parametros"
        Dim dr_aux As OleDbDataReader = cmdaux.ExecuteReader
        If dr_aux.Read Then
            wn_cori = dr_aux.GetInt32(0)
            wn_core = dr_aux.GetInt32(1)
        End If
        dr_aux.Close()

        cn.Close()

        ' The grid is rebuilt row by row in table order, so grid row N matches ds row N, which the
        ' delete, preview and default-setting code rely on.
        dbgCores.Rows.Clear()
        For wn_l = 0 To ds.Tables("cartas_cores").Rows.Count - 1
            With ds.Tables("cartas_cores").Rows(wn_l)
                dbgCores.Rows.Add()
                dbgCores.Item("DESCRICAO", wn_l).Value = .Item("descricao")
                ' The right side is a comparison, so the cell gets True only when the row's codcor
                ' equals the default code. For example, if wn_cori is 3, the row with codcor 3
                ' shows True and every other row shows False.
                dbgCores.Item("PADRAOIMP", wn_l).Value = wn_cori = .Item("codcor")
                dbgCores.Item("PADRAOEMAIL", wn_l).Value = wn_core = .Item("codcor")
            End With
        Next
        If (ds.Tables("cartas_cores").Rows.Count <> 0) Then
            ' Selecting the first row gives carrega_preview a CurrentRow to read.
            dbgCores.CurrentCell = dbgCores(0, 0)
        End If

        dbgCores.Select()

        Call carrega_preview()
        Return True

    End Function

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' "I" marks an insertion for the dialog. The grid is reloaded only if the dialog sets
        ' wl_confirma to True.
        wc_auxoperacao = "I"
        wl_confirma = False


        frmCartaCoresManutencao.ShowDialog()


        If wl_confirma = True Then
            Call carrega_grid()
        End If

    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        ' Editing needs at least one row to select.
        If ds.Tables(0).Rows.Count = 0 Then Exit Sub

        wc_auxoperacao = "A"
        wl_confirma = False

        frmCartaCoresManutencao.ShowDialog()

        If wl_confirma = True Then
            Call carrega_grid()
        End If

    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        Dim cmdaux As OleDbCommand

        If ds.Tables("cartas_cores").Rows.Count = 0 Then Exit Sub

        ' A color that is the current print default, the email default, or a system color (padrao
        ' "S") cannot be deleted.
        If dbgCores.Item("PADRAOIMP", dbgCores.CurrentRow.Index).Value = True Then
            Call mensagem("Esta cor está definida com padrão para impressão. Não pode ser excluída.")
            Exit Sub
        End If

        If dbgCores.Item("PADRAOEMAIL", dbgCores.CurrentRow.Index).Value = True Then
            Call mensagem("Esta cor está definida com padrão para email. Não pode ser excluída.")
            Exit Sub
        End If

        If ds.Tables("cartas_cores").Rows(dbgCores.CurrentRow.Index).Item("padrao") = "S" Then
            Call mensagem("Esta é uma cor padrão do sistema. Não pode ser excluída.")
            Exit Sub
        End If

        If MsgBox("Pode excluir " & ds.Tables("cartas_cores").Rows(dbgCores.CurrentRow.Index).Item("descricao") & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        cmdaux = New OleDbCommand
        cmdaux.Connection = cn
        cmdaux.CommandText = "delete from cartas_cores where codcor=@pcodcor"

        ' OleDb binds parameters by position, so the single parameter fills the one placeholder
        ' whatever its name.
        cmdaux.Parameters.Add("pcodcor", OleDbType.Integer)
        cmdaux.Parameters("pcodcor").Value = ds.Tables("cartas_cores").Rows(dbgCores.CurrentRow.Index).Item("codcor")
        Try
            Call abrir_cn()
            cmdaux.ExecuteNonQuery()

            cn.Close()

            ' If the delete fails, erro_comum is called and the grid is not reloaded.
            Call carrega_grid()
        Catch ex As Exception
            Call erro_comum()
        End Try
        Return
    End Sub


    Public Function carrega_preview()


        ' Any exception leaves the previous preview colors unchanged, for example when there is no
        ' current row or a color column cannot be converted to a name.
        Try
            With ds.Tables("cartas_cores").Rows(dbgCores.CurrentRow.Index)

                ' Each column stores a color name, which Color.FromName turns into a Color.
                pnlLinha1.BackColor = Color.FromName(.Item("borda"))
                pnlLinha2.BackColor = Color.FromName(.Item("borda"))
                pnlLinha3.BackColor = Color.FromName(.Item("borda"))
                pnlColuna1.BackColor = Color.FromName(.Item("borda"))
                pnlColuna2.BackColor = Color.FromName(.Item("borda"))

                lblTit.ForeColor = Color.FromName(.Item("letracliente"))
                lblDes.ForeColor = Color.FromName(.Item("letracarta"))

                pnlTit.BackColor = Color.FromName(.Item("fundocliente"))
                pnlDes.BackColor = Color.FromName(.Item("fundocarta"))

            End With

        Catch ex As Exception

        End Try

        Return True
    End Function

    ''' <summary>
    ''' The preview follows the selection whether it moves by mouse click or by keyboard.
    ''' </summary>
    Private Sub dbgCores_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbgCores.Click
        Call carrega_preview()
    End Sub

    Private Sub dbgCores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dbgCores.KeyUp
        Call carrega_preview()
    End Sub


    Private Sub dbgCores_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbgCores.CellContentClick
        ' A negative row index means a header cell was clicked, which has no data row.
        If e.RowIndex < 0 Then Exit Sub

        Call acerta_grid(e.RowIndex, e.ColumnIndex)
    End Sub

    Private Sub dbgCores_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dbgCores.CellContentDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        Call acerta_grid(e.RowIndex, e.ColumnIndex)
    End Sub
    ''' <summary>
    ''' Column 1 sets the print default and column 2 sets the email default. Other columns do
    ''' nothing, although both commands are always built. Neither update has a WHERE clause, so
    ''' every parametros row gets the new code. For example, clicking column 1 on row 2 with codcor
    ''' 7 sets corpadraoimp to 7, and after the reload only row 2 shows True in PADRAOIMP.
    ''' </summary>
    Public Function acerta_grid(ByVal wn_l As Integer, ByVal wn_c As Integer)
        Dim cmdauximp As New OleDbCommand
        cmdauximp.Connection = cn

        Dim cmdauxemail As New OleDbCommand
        cmdauxemail.Connection = cn

        cmdauximp.CommandText = "update parametros set corpadraoimp=@pcorpadraoimp"

        cmdauximp.Parameters.Add("pcorpadraoimp", OleDbType.Integer)

        cmdauxemail.CommandText = "update parametros set corpadraoemail=@pcorpadraoemail"

        cmdauxemail.Parameters.Add("pcorpadraoemail", OleDbType.Integer)


        Select Case wn_c
            Case 1
                cmdauximp.Parameters("pcorpadraoimp").Value = ds.Tables("cartas_cores").Rows(wn_l).Item("codcor")

                Call abrir_cn()
                cmdauximp.ExecuteNonQuery()
                cn.Close()

                Call carrega_grid()
                ' carrega_grid moves the selection to row 0, so this line returns it to the
                ' clicked row before the preview is redrawn.
                dbgCores.CurrentCell = dbgCores(0, wn_l)

                Call carrega_preview()

            Case 2
                cmdauxemail.Parameters("pcorpadraoemail").Value = ds.Tables("cartas_cores").Rows(wn_l).Item("codcor")

                Call abrir_cn()
                cmdauxemail.ExecuteNonQuery()
                cn.Close()

                Call carrega_grid()

                dbgCores.CurrentCell = dbgCores(0, wn_l)

                Call carrega_preview()
        End Select

        Return True
    End Function

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form name is stored in a global before frmHelp is shown non-modally.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
