Imports System.Data.OleDb

Public Class frmRelacionarSeguradoras
    ''' <summary>
    ''' Holds seguradoras_susep, which is created and loaded in Load and then used as the data
    ''' source for both the grid lookup and LookUpEdit2.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmRelacionarSeguradoras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The import reader names the insurer by its SUSEP code; seguradoras.codigosusep links it here.
        criar_tabela("seguradoras_susep", ds)
        carrega_tabela("seguradoras_susep", "seguradoras_susep", "nomesusep", ds)
        RepositoryItemLookUpEdit1.DataSource = ds.Tables("seguradoras_susep")
        LookUpEdit2.Properties.DataSource = ds.Tables("seguradoras_susep")
        carrega_grid()
    End Sub

    Function carrega_grid() As Boolean
        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)
        mostra_relacao()
        Return True
    End Function

    ''' <summary>
    ''' Keeps LookUpEdit2 matched to the focused insurer row, and does nothing when the grid is
    ''' empty or no row has the focus.
    ''' </summary>
    Function mostra_relacao() As Boolean
        If GridView1.RowCount = 0 Or GridView1.FocusedRowHandle < 0 Then Return False
        ' codigosusep is copied directly, with no nulo_zero step as in the payment form.
        LookUpEdit2.EditValue = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView1))("codigosusep")
        Return True
    End Function

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        mostra_relacao()
    End Sub

    Private Sub cmdRelacionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelacionar.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' Without a chosen insurer the update is refused, so this form never writes a null
        ' codigosusep.
        If IsNothing(LookUpEdit2.EditValue) OrElse IsDBNull(LookUpEdit2.EditValue) Then
            mensagem("Selecione a seguradora da importação.")
            Exit Sub
        End If
        Dim wr As DataRow = DsetCadastro.seguradoras.Rows(wn_linhadev(GridView1))
        Dim cm As New OleDbCommand
        cm.Connection = cn
        cm.CommandText = "update seguradoras set codigosusep=@pcodigosusep where codseg=@pcodseg"
        ' The SUSEP code is sent as VarChar and added before pcodseg, because OleDb matches
        ' parameters by position.
        cm.Parameters.Add("pcodigosusep", OleDbType.VarChar).Value = LookUpEdit2.EditValue
        cm.Parameters.Add("pcodseg", OleDbType.Integer).Value = wr("codseg")
        Try
            abrir_cn()
            cm.ExecuteNonQuery()
            cn.Close()
            ' The local row is updated and accepted only after the database update succeeds. A
            ' failure goes to erro_comum and leaves the row unchanged.
            wr("codigosusep") = LookUpEdit2.EditValue
            wr.AcceptChanges()
        Catch ex As Exception
            erro_comum()
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Me.Dispose()
    End Sub

    Private Sub pctHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctHelp.Click
        ' The help form reads this form's name from wc_formhelp.
        wc_formhelp = Trim(Me.Name)
        frmHelp.Show()
    End Sub
End Class
