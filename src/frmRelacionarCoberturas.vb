Imports System.Data.OleDb

Public Class frmRelacionarCoberturas
    ''' <summary>
    ''' Fixed list of import coverage codes, built in code rather than read from the database, and
    ''' bound as the data source of both the grid's lookup column and LookUpEdit2.
    ''' </summary>
    Public dtImportacao As New DataTable

    Private Sub frmRelacionarCoberturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The import reader tags each coverage it reads with one of these numbers (id_importacao).
        dtImportacao.Columns.Add("codigo", GetType(Integer))
        dtImportacao.Columns.Add("descricao", GetType(String))
        ' Code 0 is the "not related" entry, so a coverage whose id_importacao is 0 shows that
        ' description.
        dtImportacao.Rows.Add(0, "NÃO RELACIONADA")
        dtImportacao.Rows.Add(1, "COMPREENSIVA (COLISÃO) - VALOR DE MERCADO")
        dtImportacao.Rows.Add(2, "COMPREENSIVA (COLISÃO) - VALOR DETERMINADO")
        dtImportacao.Rows.Add(3, "INCÊNDIO E ROUBO - VALOR DE MERCADO")
        dtImportacao.Rows.Add(4, "INCÊNDIO E ROUBO - VALOR DETERMINADO")
        dtImportacao.Rows.Add(5, "DANOS MATERIAIS")
        dtImportacao.Rows.Add(6, "DANOS CORPORAIS")
        dtImportacao.Rows.Add(7, "APP MORTE")
        dtImportacao.Rows.Add(8, "APP INVALIDEZ")
        dtImportacao.Rows.Add(10, "DANOS MORAIS")
        RepositoryItemLookUpEdit1.DataSource = dtImportacao
        LookUpEdit2.Properties.DataSource = dtImportacao
        ' The ramos table fills LookUpEdit1, and the chosen ramo decides which coverages the grid
        ' loads.
        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)
        ' Assigning EditValue can already raise EditValueChanged and load the grid; the explicit
        ' call below loads it either way, and returns False at once if there are no ramos.
        If DsetCadastro.ramos.Rows.Count > 0 Then LookUpEdit1.EditValue = DsetCadastro.ramos.Rows(0)("codramo")
        carrega_grid()
    End Sub

    Function carrega_grid() As Boolean
        ' With no ramo selected the coverages table is left as it was.
        If IsNothing(LookUpEdit1.EditValue) OrElse IsDBNull(LookUpEdit1.EditValue) Then Return False
        Me.CoberturasTableAdapter.Connection = cn
        Me.CoberturasTableAdapter.Fill(Me.DsetCadastro.coberturas, Me.LookUpEdit1.EditValue)
        mostra_relacao()
        Return True
    End Function

    Function mostra_relacao() As Boolean
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Return False
        ' Shows the focused coverage's current import code in LookUpEdit2, so the user sees the
        ' existing link before changing it.
        LookUpEdit2.EditValue = nulo_zero(DsetCadastro.coberturas.Rows(wn_linhadev(GridView1))("id_importacao"))
        Return True
    End Function

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        carrega_grid()
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        mostra_relacao()
    End Sub

    Private Sub cmdRelacionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelacionar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        If IsNothing(LookUpEdit2.EditValue) OrElse IsDBNull(LookUpEdit2.EditValue) Then
            mensagem("Selecione a cobertura da importação.")
            Exit Sub
        End If
        Dim wr As DataRow = DsetCadastro.coberturas.Rows(wn_linhadev(GridView1))
        Dim cm As New OleDbCommand
        cm.Connection = cn
        ' OleDb binds parameters by position, not by name, so they must be added in the same order
        ' as the placeholders in the SQL.
        cm.CommandText = "update coberturas set id_importacao=@pid_importacao where chavecobertura=@pchavecobertura"
        cm.Parameters.Add("pid_importacao", OleDbType.Integer).Value = LookUpEdit2.EditValue
        cm.Parameters.Add("pchavecobertura", OleDbType.Integer).Value = wr("chavecobertura")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' The local row is updated only after the database update succeeds, and AcceptChanges
            ' keeps it from being counted as a pending change.
            wr("id_importacao") = LookUpEdit2.EditValue
            wr.AcceptChanges()
        Catch ex As Exception
            ' On failure the row keeps its old id_importacao.
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
