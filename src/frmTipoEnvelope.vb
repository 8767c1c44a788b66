Imports System.Data.OleDb

Public Class frmTipoEnvelope
    Public ds As New DataSet
    ''' <summary>
    ''' A value of 0 means the fields describe a new envelope and Gravar inserts. Any other value is
    ''' the codigo of the envelope being edited, set when a grid row is selected.
    ''' </summary>
    Dim wn_codigo As Integer

    Private Sub frmTipoEnvelope_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("apoioenvelope", ds)
        carrega_tab()
        trava_grid(dbgApoio)
        ' With no envelopes saved, the form opens in insert mode with default sizes.
        If ds.Tables("apoioenvelope").Rows.Count = 0 Then limpa_campos()
    End Sub

    Function carrega_tab()
        Try
            carrega_tabela("apoioenvelope", "apoioenvelope", "descricao", ds)
        Catch ex As Exception
            erro_comum()
        End Try
        ' Cleared first so each reload rebuilds the grid instead of appending.
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For i As Integer = 0 To ds.Tables("apoioenvelope").Rows.Count - 1
            With ds.Tables("apoioenvelope").Rows(i)
                dbgApoio.Rows.Add()
                dbgApoio.Item("CODIGO", i).Value = .Item("codigo")
                dbgApoio.Item("DESCRICAO", i).Value = .Item("descricao")
                dbgApoio.Item("LARGURA", i).Value = .Item("largura")
                dbgApoio.Item("ALTURA", i).Value = .Item("altura")
                ' An orientacao of 1 shows SIM and any other value shows NÃO, the same test
                ' chkPaisagem uses.
                dbgApoio.Item("ORIENTACAO", i).Value = IIf(Val(.Item("orientacao").ToString) = 1, "SIM", "NÃO")
            End With
        Next
        Return True
    End Function

    Function limpa_campos()
        ' Setting the code back to 0 is what switches Gravar to insert.
        wn_codigo = 0
        txtDescricao.Clear()
        ' Default size for a new envelope, in millimetres, as the Gravar check asks.
        numLargura.Value = 229
        numAltura.Value = 114
        numSubir.Value = 0
        chkPaisagem.Checked = False
        txtDescricao.Focus()
        Return True
    End Function

    Private Sub dbgApoio_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbgApoio.SelectionChanged
        ' Exits when the grid's current row has no matching table row.
        If dbgApoio.CurrentRow Is Nothing OrElse dbgApoio.CurrentRow.Index >= ds.Tables("apoioenvelope").Rows.Count Then Exit Sub
        With ds.Tables("apoioenvelope").Rows(dbgApoio.CurrentRow.Index)
            wn_codigo = .Item("codigo")
            txtDescricao.Text = Trim(.Item("descricao").ToString)
            ' Stored sizes are clamped to the controls' limits, because assigning a Value out of
            ' range throws. Val turns an empty field into 0. Only subir is also clamped from
            ' below.
            numLargura.Value = Math.Min(numLargura.Maximum, Val(.Item("largura").ToString))
            numAltura.Value = Math.Min(numAltura.Maximum, Val(.Item("altura").ToString))
            numSubir.Value = Math.Max(numSubir.Minimum, Math.Min(numSubir.Maximum, Val(.Item("subir").ToString)))
            chkPaisagem.Checked = (Val(.Item("orientacao").ToString) = 1)
        End With
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        ' Incluir only clears the form; the insert happens when Gravar runs with wn_codigo at 0.
        limpa_campos()
    End Sub

    Private Sub cmdGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGravar.Click
        If Trim(txtDescricao.Text) = "" Then
            mensagem("Descrição do envelope deve ser preenchida.")
            txtDescricao.Focus()
            Exit Sub
        End If
        ' A width or height under 50, for instance 30 by 114, is refused with focus on the width.
        If numLargura.Value < 50 Or numAltura.Value < 50 Then
            mensagem("Informe a largura e a altura do envelope em milímetros.")
            numLargura.Focus()
            Exit Sub
        End If
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' A wn_codigo of 0 inserts a new row; otherwise the envelope loaded from the grid is
        ' updated.
        If wn_codigo = 0 Then
            cm.CommandText = "insert into apoioenvelope (descricao,largura,altura,orientacao,subir) values (@pdescricao,@plargura,@paltura,@porientacao,@psubir)"
        Else
            cm.CommandText = "update apoioenvelope set descricao=@pdescricao,largura=@plargura,altura=@paltura,orientacao=@porientacao,subir=@psubir where codigo=@pcodigo"
        End If
        ' OleDb binds by position, so the five shared parameters follow the placeholder order of
        ' both statements. pcodigo is added last to match the update's where clause.
        cm.Parameters.Add("pdescricao", OleDbType.VarChar)
        cm.Parameters.Add("plargura", OleDbType.Integer)
        cm.Parameters.Add("paltura", OleDbType.Integer)
        cm.Parameters.Add("porientacao", OleDbType.Integer)
        cm.Parameters.Add("psubir", OleDbType.Integer)
        cm.Parameters("pdescricao").Value = Trim(txtDescricao.Text)
        cm.Parameters("plargura").Value = CInt(numLargura.Value)
        cm.Parameters("paltura").Value = CInt(numAltura.Value)
        ' Landscape is stored as 1 and portrait as 0, matching the test for 1 used when reading
        ' back.
        cm.Parameters("porientacao").Value = IIf(chkPaisagem.Checked, 1, 0)
        cm.Parameters("psubir").Value = CInt(numSubir.Value)
        If wn_codigo <> 0 Then
            cm.Parameters.Add("pcodigo", OleDbType.Integer)
            cm.Parameters("pcodigo").Value = wn_codigo
        End If
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' After a successful write the grid is rebuilt from the database; on failure it is
            ' left as it was.
            carrega_tab()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        ' Nothing happens when there are no envelopes or no current grid row.
        If ds.Tables("apoioenvelope").Rows.Count = 0 OrElse dbgApoio.CurrentRow Is Nothing Then Exit Sub
        Dim wDrow As DataRow = ds.Tables("apoioenvelope").Rows(dbgApoio.CurrentRow.Index)
        ' Only Yes goes on to delete the codigo of the row captured above.
        If MsgBox("Pode excluir o envelope " & Trim(wDrow("descricao").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "delete from apoioenvelope where codigo=@pcodigo"
        cm.Parameters.Add("pcodigo", OleDbType.Integer)
        cm.Parameters("pcodigo").Value = wDrow("codigo")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            carrega_tab()
            ' When the last envelope is gone, the fields return to their defaults and to insert
            ' mode.
            If ds.Tables("apoioenvelope").Rows.Count = 0 Then limpa_campos()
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
