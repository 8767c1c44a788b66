Imports System.Data.OleDb

''' <summary>
''' Lists the grades for the line in stRamo and the insurer picked in cmbSeguradoras, using table
''' adapters that are pointed at cn before each fill.
''' </summary>
Public Class frmGrades

    Private Sub frmGrades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The line was chosen in frmRamosPessoais (stRamo); the grades listed are those of the line and the insurer.
        Me.Text = "Grades - " & Trim(stRamo.nomeramo)
        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)
        ' The first insurer becomes the default selection. If there are none, EditValue stays
        ' unset and CInt in carrega_grid turns Nothing into 0, so the fill asks for insurer 0.
        If Me.DsetCadastro.seguradoras.Rows.Count <> 0 Then Me.cmbSeguradoras.EditValue = Me.DsetCadastro.seguradoras.Rows(0).Item("codseg")
        carrega_grid()
    End Sub

    Function carrega_grid()
        Me.GradesTableAdapter.Connection = cn
        ' Each call reloads DsetOutros.grades for the pair stRamo.codramo and the chosen codseg,
        ' so the list shows only that line and insurer.
        Me.GradesTableAdapter.Fill(Me.DsetOutros.grades, stRamo.codramo, CInt(Me.cmbSeguradoras.EditValue))
        Return True
    End Function

    Private Sub cmbSeguradoras_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSeguradoras.EditValueChanged
        ' Picking another insurer reloads the grid, so the list follows the combo.
        carrega_grid()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' An insurer is required for a new grade; the alter path needs a focused row instead.
        If Me.cmbSeguradoras.EditValue Is Nothing Then
            mensagem("Seguradora deve ser informada.")
            Exit Sub
        End If
        wc_auxoperacao = "I"
        wl_confirma = False
        frmGradesManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        ' Negative handles do not stand for data rows, so only a focused data row goes on.
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmGradesManutencao.ShowDialog()
        If wl_confirma Then carrega_grid()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If Me.GridView1.RowCount = 0 Then Exit Sub
        If Me.GridView1.FocusedRowHandle < 0 Then Exit Sub

        ' wn_linhadev turns the focused grid row into the index used on DsetOutros.grades.
        Dim wDrow As DataRow = Me.DsetOutros.grades.Rows(wn_linhadev(Me.GridView1))
        If MsgBox("Pode excluir a grade " & Trim(wDrow("nomegrade") & "") & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub

        ' The grade's commissions by installment go with it.
        Dim cm As New OleDbCommand, cc As New OleDbCommand, tran As OleDbTransaction
        ' Both commands use the same key. The commission rows are deleted before the grade, and
        ' both deletes run in one transaction below.
        cc.Connection = cn
        cc.CommandText = "delete from gradescomissao where chavegrade=@pchavegrade"
        cc.Parameters.Add("pchavegrade", OleDbType.Integer).Value = wDrow("chavegrade")
        cm.Connection = cn
        cm.CommandText = "delete from grades where chavegrade=@pchavegrade"
        cm.Parameters.Add("pchavegrade", OleDbType.Integer).Value = wDrow("chavegrade")
        Try
            ' Opening is tried on its own, so a failed open stops here before any transaction is
            ' begun.
            abrir_cn()
        Catch ex As Exception
            erro_comum()
            Exit Sub
        End Try
        tran = cn.BeginTransaction
        cc.Transaction = tran
        cm.Transaction = tran
        Try
            cc.ExecuteNonQuery()
            cm.ExecuteNonQuery()
            ' Commit makes both deletes permanent together. If either command throws, Rollback
            ' undoes the other and erro_comum reports the error.
            tran.Commit()
            cn.Close()
            ' The grid is reloaded only after a successful commit.
            carrega_grid()
        Catch ex As Exception
            tran.Rollback()
            erro_comum()
        End Try
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
