Imports System.Data.OleDb

''' <summary>
''' A phone book: contacts from tel_cab fill GridView1, and the phones of the focused contact fill
''' GridView2 from tel_det.
''' </summary>
Public Class frmAgendaTelefone

    Private Sub frmAgendaTelefone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' descrtipo comes from the join in carrega_fones, not from tel_det itself. The Contains
        ' check keeps a second Load from adding it twice, which DataColumnCollection would reject
        ' with an exception.
        If Not SfdbDataSet.tel_det.Columns.Contains("descrtipo") Then SfdbDataSet.tel_det.Columns.Add("descrtipo", GetType(String))
        carrega_contatos()
    End Sub

    ''' <summary>
    ''' Reloads every contact, then the phones of whichever contact is focused afterwards. It
    ''' returns True even when the fill fails.
    ''' </summary>
    Function carrega_contatos() As Boolean
        Dim cmd As New OleDbCommand With {.Connection = cn, .CommandText = "select * from tel_cab order by nome"}
        Try
            SfdbDataSet.tel_cab.Rows.Clear()
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(SfdbDataSet.tel_cab)
        Catch ex As Exception
            erro_comum()
        End Try
        carrega_fones()
        Return True
    End Function

    Function carrega_fones() As Boolean
        ' Details are cleared first, so with no focused contact the phone grid ends up empty and
        ' the method returns False.
        SfdbDataSet.tel_det.Rows.Clear()
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Return False
        Dim wn_chave As Integer = SfdbDataSet.tel_cab.Rows(wn_linhadev(GridView1))("chcabtel")
        ' The left join keeps phones whose tipofone has no apoiofone row; their descrtipo stays
        ' null.
        Dim cmd As New OleDbCommand With {.Connection = cn, .CommandText = "select tel_det.*, apoiofone.descricao as descrtipo from tel_det left join apoiofone on tel_det.tipofone=apoiofone.codigo where chcabtel=@pchcabtel order by chdettel"}
        cmd.Parameters.Add("pchcabtel", OleDbType.Integer)
        cmd.Parameters("pchcabtel").Value = wn_chave
        Try
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(SfdbDataSet.tel_det)
        Catch ex As Exception
            erro_comum()
        End Try
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Each change of focused contact reloads that contact's phones.
        carrega_fones()
    End Sub

    Private Sub cmdIncluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluir.Click
        wc_auxoperacao = "I"
        wl_confirma = False
        frmContatoManutencao.ShowDialog()
        ' The list is reloaded only when the dialog has set wl_confirma to True.
        If wl_confirma Then carrega_contatos()
    End Sub

    Private Sub cmdAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlterar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        wc_auxoperacao = "A"
        wl_confirma = False
        frmContatoManutencao.ShowDialog()
    End Sub

    Private Sub cmdExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluir.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        With SfdbDataSet.tel_cab.Rows(wn_linhadev(GridView1))
            If MsgBox("Pode excluir o contato " & Trim(.Item("nome").ToString) & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
            ' Phones are deleted before the contact, so no tel_det row is left keyed to a removed
            ' chcabtel.
            Dim cmddet As New OleDbCommand With {.Connection = cn, .CommandText = "delete from tel_det where chcabtel=@pchcabtel"}
            Dim cmdcab As New OleDbCommand With {.Connection = cn, .CommandText = "delete from tel_cab where chcabtel=@pchcabtel"}
            cmddet.Parameters.Add("pchcabtel", OleDbType.Integer).Value = .Item("chcabtel")
            cmdcab.Parameters.Add("pchcabtel", OleDbType.Integer).Value = .Item("chcabtel")
            Try
                abrir_cn()
                cmddet.ExecuteNonQuery()
                cmdcab.ExecuteNonQuery()
                cn.Close()
            Catch ex As Exception
                erro_comum()
            End Try
        End With
        ' Runs after a failed delete as well as a successful one, so the grid shows what the
        ' database holds.
        carrega_contatos()
    End Sub

    Private Sub cmdIncluirFone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncluirFone.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' A phone can be added only while a contact is focused. The phone grid is refreshed only
        ' when the dialog confirms.
        wl_confirma = False
        frmIncluirTelefoneAgenda.ShowDialog()
        If wl_confirma Then carrega_fones()
    End Sub

    Private Sub cmdExcluirFone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcluirFone.Click
        If GridView2.RowCount = 0 Then Exit Sub
        If GridView2.FocusedRowHandle < 0 Then Exit Sub
        ' wn_linhadev maps the focused row of GridView2 to its tel_det row. That row's chdettel
        ' key identifies the single phone to delete.
        Dim dr As DataRow = SfdbDataSet.tel_det.Rows(wn_linhadev(GridView2))
        If MsgBox("Pode excluir o telefone " & dr("fone").ToString & " ?", MsgBoxStyle.YesNo, "Excluir") = MsgBoxResult.No Then Exit Sub
        Dim cmd As New OleDbCommand With {.Connection = cn, .CommandText = "delete from tel_det where chdettel=@pchdettel"}
        cmd.Parameters.Add("pchdettel", OleDbType.Integer).Value = dr("chdettel")
        Try
            abrir_cn()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            erro_comum()
        End Try
        ' Reloads the phones of the still-focused contact, whether or not the delete succeeded.
        carrega_fones()
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
