Imports System.Data.OleDb

Public Class frmDatasLicenciamento
    ''' <summary>
    ''' Holds the licenciamento table; the grid is filled from it by copying, not binding, so edits
    ''' stay in the grid until saved.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmDatasLicenciamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        criar_tabela("licenciamento", ds)
        Try
            carrega_tabela("licenciamento", "licenciamento", "ordem", ds)
        Catch ex As Exception
            erro_comum()
        End Try
        ' Clearing first keeps grid row i aligned with table row i for the indexed writes below.
        If dbgApoio.Rows.Count <> 0 Then dbgApoio.Rows.Clear()
        For i As Integer = 0 To ds.Tables("licenciamento").Rows.Count - 1
            With ds.Tables("licenciamento").Rows(i)
                dbgApoio.Rows.Add()
                dbgApoio.Item("FINAL", i).Value = .Item("final")
                dbgApoio.Item("VEICULO", i).Value = .Item("veiculo")
                dbgApoio.Item("CAMINHAO", i).Value = .Item("caminhao")
            End With
        Next
    End Sub

    Private Sub cmdGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGravar.Click
        ' Commits any cell still being edited so the checks read the typed value.
        dbgApoio.EndEdit()
        For i As Integer = 0 To dbgApoio.Rows.Count - 1
            For Each wc_col As String In New String() {"VEICULO", "CAMINHAO"}
                Dim wc_mes As String = Trim(Convert.ToString(dbgApoio.Item(wc_col, i).Value))
                ' Month must be digits only, 1 to 12: " 7 " passes after trimming, "13" fails the
                ' range and "1a" fails the pattern, though Val would read it as 1.
                If wc_mes = "" Or wc_mes Like "*[!0-9]*" OrElse Val(wc_mes) < 1 Or Val(wc_mes) > 12 Then
                    mensagem("Mês inválido para o final de placa " & dbgApoio.Item("FINAL", i).Value & ". Informe um mês de 1 a 12.")
                    ' Leaving here writes nothing, so no row is saved unless every row passes.
                    dbgApoio.CurrentCell = dbgApoio.Item(wc_col, i)
                    Exit Sub
                End If
            Next
        Next
        ' One command serves every row; OleDb binds parameters in the order added, so that order
        ' must match the placeholders.
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update licenciamento set veiculo=@pveiculo,caminhao=@pcaminhao where final=@pfinal"
        cm.Parameters.Add("pveiculo", OleDbType.Integer)
        cm.Parameters.Add("pcaminhao", OleDbType.Integer)
        cm.Parameters.Add("pfinal", OleDbType.Integer)
        Try
            abrir_cn()
            For i As Integer = 0 To dbgApoio.Rows.Count - 1
                cm.Parameters("pveiculo").Value = Val(dbgApoio.Item("VEICULO", i).Value.ToString)
                cm.Parameters("pcaminhao").Value = Val(dbgApoio.Item("CAMINHAO", i).Value.ToString)
                ' Rows are matched by final, so existing records are updated and none is inserted.
                cm.Parameters("pfinal").Value = dbgApoio.Item("FINAL", i).Value
                cm.ExecuteNonQuery()
            Next
            cn.Close()
            mensagem("Datas de licenciamento gravadas.")
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The form's name is left in the shared wc_formhelp before the help form opens.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
