Imports System.Data.OleDb

Public Class frmRelacionarPagto
    ''' <summary>
    ''' Fixed list of payment codes from the import reader, built in Load and used as the data
    ''' source for both the grid's lookup column and LookUpEdit2, so a code shows the same
    ''' description in both places.
    ''' </summary>
    Public dtImportacao As New DataTable

    Private Sub frmRelacionarPagto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The import reader gives each installment one of these payment numbers (id_formapag).
        dtImportacao.Columns.Add("codigo", GetType(Integer))
        dtImportacao.Columns.Add("descricao", GetType(String))
        dtImportacao.Rows.Add(0, "NÃO RELACIONADA")
        dtImportacao.Rows.Add(1, "CARNÊ")
        dtImportacao.Rows.Add(2, "DÉBITO")
        dtImportacao.Rows.Add(3, "CARTÃO")
        dtImportacao.Rows.Add(4, "BOLETO")
        dtImportacao.Rows.Add(5, "CHEQUE")
        dtImportacao.Rows.Add(6, "À VISTA")
        ' Both lookups get this table before carrega_grid runs, so the id_importacao codes loaded
        ' into the grid already have descriptions to display.
        RepositoryItemLookUpEdit1.DataSource = dtImportacao
        LookUpEdit2.Properties.DataSource = dtImportacao
        carrega_grid()
    End Sub

    Function carrega_grid() As Boolean
        Me.ApoioformapagTableAdapter.Connection = cn
        Me.ApoioformapagTableAdapter.Fill(Me.DsetApoio.apoioformapag)
        ' After each fill, LookUpEdit2 is set to match whichever grid row has the focus.
        mostra_relacao()
        Return True
    End Function

    Function mostra_relacao() As Boolean
        ' With an empty grid or no focused row, the method returns False and LookUpEdit2 keeps its
        ' current value.
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Return False
        ' wn_linhadev turns the grid's focused row into an apoioformapag row index, and the stored
        ' id_importacao passes through nulo_zero before it reaches the lookup.
        LookUpEdit2.EditValue = nulo_zero(DsetApoio.apoioformapag.Rows(wn_linhadev(GridView1))("id_importacao"))
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        mostra_relacao()
    End Sub

    Private Sub cmdRelacionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelacionar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Without a chosen code the update is refused with a message, so this form never writes a
        ' null id_importacao.
        If IsNothing(LookUpEdit2.EditValue) OrElse IsDBNull(LookUpEdit2.EditValue) Then
            mensagem("Selecione a forma de pagamento da importação.")
            Exit Sub
        End If
        Dim wr As DataRow = DsetApoio.apoioformapag.Rows(wn_linhadev(GridView1))
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update apoioformapag set id_importacao=@pid_importacao where codigo=@pcodigo"
        ' OleDb binds parameters by position, so pid_importacao must be added before pcodigo to
        ' follow the order of the placeholders in CommandText.
        cm.Parameters.Add("pid_importacao", OleDbType.Integer).Value = LookUpEdit2.EditValue
        cm.Parameters.Add("pcodigo", OleDbType.Integer).Value = wr("codigo")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' The in-memory row changes only after ExecuteNonQuery succeeds, and AcceptChanges
            ' marks it unchanged so that a later adapter update does not write it again. If the
            ' update fails, erro_comum runs and the row keeps its old code.
            wr("id_importacao") = LookUpEdit2.EditValue
            wr.AcceptChanges()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form is given this form's name through wc_formhelp before it is shown.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
