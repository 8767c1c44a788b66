' Lists letter templates from the cartas table, joined to their type description, in a read-only
' grid and shows the selected letter's body in a text box. carrega_grid refills the "carta" table
' in dsCarta and copies it row by row into the grid, so each grid row index points at the same
' DataTable row. The include, alter and delete buttons call carrega_grid again after the data
' changes. The include and alter buttons pass the operation and read back the result through
' shared variables around a modal maintenance form.
Imports System.Data.OleDb
Public Class frmCarta

    ''' <summary>
    ''' Holds the single "carta" table; handlers read codcarta, titulo and descricao from it by grid
    ''' row index.
    ''' </summary>
    Public dsCarta As New DataSet

    Private Sub frmCarta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tables.Add rejects a duplicate table name, so the table is created only when it is
        ' absent.
        If dsCarta.Tables.Contains("carta") = False Then
            Dim dtCarta As New DataTable
            dtCarta.TableName = "carta"
            dsCarta.Tables.Add(dtCarta)
        End If

        carrega_grid()
        trava_grid(Me.dbgCarta)
    End Sub

    Function carrega_grid()
        Dim cmdCarta As New OleDbCommand
        Dim strAlinhamento As String
        Dim daCarta As OleDbDataAdapter
        Dim regCarta As DataRow
        Dim i As Integer

        cmdCarta.CommandText = "select apoiotipocarta.descrtipocarta as tipo,cartas.tipocarta,codcarta,titulo,descricao,alinhamento,letra from cartas inner join apoiotipocarta on cartas.tipocarta=apoiotipocarta.tipocarta order by cartas.titulo"
        cmdCarta.Connection = cn

        ' Clearing first keeps rows from piling up when carrega_grid runs again after an insert,
        ' update or delete.
        dsCarta.Tables.Item("carta").Clear()
        daCarta = New OleDbDataAdapter(cmdCarta)
        daCarta.Fill(dsCarta.Tables.Item("carta"))
        cn.Close()

        dbgCarta.Rows.Clear()
        ' Grid rows are added in table order, so grid row i matches table row i; the click, key
        ' and delete handlers depend on this.
        For i = 0 To dsCarta.Tables.Item("carta").Rows.Count - 1
            regCarta = dsCarta.Tables.Item("carta").Rows(i)

            dbgCarta.Rows.Add()
            dbgCarta.Item("TIPO", i).Value = regCarta.Item("tipo")
            dbgCarta.Item("TITULO", i).Value = regCarta.Item("titulo")
            strAlinhamento = ""
            ' Turns the one-letter code into a label, for example "C" becomes "Centralizado"; any
            ' other code leaves the column blank.
            Select Case regCarta.Item("alinhamento")
                Case "D"
                    strAlinhamento = "Direita"
                Case "E"
                    strAlinhamento = "Esquerda"
                Case "C"
                    strAlinhamento = "Centralizado"
                Case "J"
                    strAlinhamento = "Justificado"
            End Select

            dbgCarta.Item("ALINHAMENTO", i).Value = strAlinhamento
            dbgCarta.Item("LETRA", i).Value = regCarta.Item("letra")
            regCarta = Nothing
        Next

        ' When there are rows, the first one is selected and its body is shown.
        If dsCarta.Tables.Item("carta").Rows.Count <> 0 Then
            dbgCarta.CurrentCell = dbgCarta.Item(0, 0)
            Me.txtCarta.Text = dsCarta.Tables.Item("carta").Rows(dbgCarta.CurrentRow.Index).Item("descricao").ToString()
        End If

        Return True
    End Function

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Close()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        Dim cmdExcluir As OleDbCommand
        Dim wn_codcarta As Integer

        If dsCarta.Tables.Item("carta").Rows.Count = 0 Then
            Exit Sub
        End If

        ' The last remaining letter cannot be deleted, so at least one record always stays.
        If dsCarta.Tables.Item("carta").Rows.Count = 1 Then
            mensagem("Último registro não pode ser excluido. Cadastre um novo antes de excluir este.")
            Exit Sub
        End If

        wn_codcarta = dsCarta.Tables.Item("carta").Rows(dbgCarta.CurrentRow.Index).Item("codcarta").ToString()

        ' Letters already listed in cartas_envio are blocked from deletion.
        If verifica_utilizacao("cartas_envio", "codcarta", wn_codcarta) = True Then
            mensagem("Está carta já foi enviada para clientes. Não pode ser excluída.")
            Exit Sub
        End If

        If MsgBox("Pode excluir " & Trim(dsCarta.Tables.Item("carta").Rows(dbgCarta.CurrentRow.Index).Item("titulo")) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then
            Exit Sub
        End If

        cmdExcluir = New OleDbCommand

        cmdExcluir.CommandText = "delete from cartas where codcarta=@pcodcarta"
        cmdExcluir.Parameters.Add("pcodcarta", OleDbType.Integer)
        cmdExcluir.Parameters.Item("pcodcarta").Value = wn_codcarta
        cmdExcluir.Connection = cn

        Try
            abrir_cn()
            cmdExcluir.ExecuteNonQuery()
            cn.Close()

            ' Reloads the grid so the deleted row disappears; any failure is reported through
            ' erro_comum.
            carrega_grid()
        Catch errExcluir As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' "I" tells the maintenance form to insert; the form sets wl_confirma to True on success,
        ' which triggers a reload.
        wc_auxoperacao = "I"
        wl_confirma = False

        My.Forms.frmCartaManutencao.ShowDialog()
        If wl_confirma = True Then
            carrega_grid()
        End If
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If dsCarta.Tables.Item("carta").Rows.Count = 0 Then
            Exit Sub
        End If

        ' "A" selects alter mode for the maintenance form; the empty-table check above makes sure
        ' a row exists to edit.
        wc_auxoperacao = "A"
        wl_confirma = False

        My.Forms.frmCartaManutencao.ShowDialog()
        If wl_confirma = True Then
            carrega_grid()
        End If
    End Sub

    Private Sub dbgCarta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbgCarta.Click
        If Me.dbgCarta.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Mouse clicks and key presses both refresh the body text from the current row, so
        ' arrow-key moves stay in sync.
        Me.txtCarta.Text = Me.dsCarta.Tables.Item("carta").Rows(Me.dbgCarta.CurrentRow.Index).Item("descricao").ToString()

    End Sub

    Private Sub dbgCarta_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dbgCarta.KeyUp
        If Me.dbgCarta.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Me.txtCarta.Text = Me.dsCarta.Tables.Item("carta").Rows(Me.dbgCarta.CurrentRow.Index).Item("descricao").ToString()

    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads wc_formhelp to know which screen called it.
        wc_formhelp = Trim(Me.Name)
        My.Forms.frmHelp.Show()
    End Sub
End Class
