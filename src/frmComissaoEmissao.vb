' Prepares a commission search form and sets its starting filter state when it loads. On load it
' sizes and centers itself, registers four named tables in the shared ds DataSet, and calls
' carrega_combos to fill the lookup lists through table adapters that share the cn connection. The
' start and end date filters begin checked with their editors enabled and empty, while the other
' filters begin unchecked with their editors disabled. The DsDevFinanceiro.cGeral table is emptied
' last.
Partial Public Class frmComissaoEmissao
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents TodosProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro1 As CydeVel.dsetCadastro
    Friend WithEvents chkFiltroExtra As System.Windows.Forms.CheckBox

    Public ds As New DataSet

    Private Sub frmComissaoEmissao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New System.Drawing.Point(wn_widthform, wn_heightform)
        Me.CenterToParent()
        ' criar_tabela must run for "parametros" before carrega_combos, which loads rows into that
        ' table of ds.
        criar_tabela("parametros", ds)

        criar_tabela("extras", ds)
        criar_tabela("comissoes", ds)
        criar_tabela("comissoesextras", ds)
        carrega_combos()
        ' Each filter checkbox is paired with an editor enabled to match it, so a new filter needs
        ' both settings.
        chkInicio.Checked = True
        chkFinal.Checked = True
        chkRamo.Checked = False
        chkSeguradora.Checked = False
        chkNome.Checked = False
        chkApolice.Checked = False

        dteInicio.EditValue = Nothing
        dteFinal.EditValue = Nothing
        txtNome.Text = ""


        dteInicio.Enabled = True
        dteFinal.Enabled = True
        cmbRamo.Enabled = False
        cmbSeguradora.Enabled = False
        txtNome.Enabled = False
        txtApolice.Enabled = False

        chkExtras.Checked = True
        chkCancelados.Checked = False
        chkEmitidos.Checked = False
        cmbData.SelectedIndex = 0
        cmbStatusBaixa.SelectedIndex = 0
        chkFiltroExtra.Checked = True

        ' Empties cGeral so the form opens with no result rows.
        DsDevFinanceiro.cGeral.Rows.Clear()

    End Sub
    Public Function carrega_combos()

        'carrega produtor
        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)
        ' The connection is closed after the parametros load, and the table adapters are then
        ' given it, since Fill opens and closes a closed connection itself.
        cn.Close()
        Me.ProdutoresTableAdapter.Connection = cn
        ' A producer user's list holds only their own row, found by stUsuario.CODPRODUTOR, while
        ' other profiles get every producer.
        If stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            Me.ProdutoresTableAdapter.Fill_codprod(Me.DsetCadastro.produtores, stUsuario.CODPRODUTOR)
        Else
            Me.ProdutoresTableAdapter.Fill(Me.DsetCadastro.produtores)
        End If
        Me.cmbProdutor.ItemIndex = 0

        ' DsetCadastro1 always receives all producers, whatever the user's profile.
        Me.ProdutoresTableAdapter.Fill(Me.DsetCadastro1.produtores)

        Me.RamosTableAdapter.Connection = cn
        Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)
        Me.cmbRamo.ItemIndex = 0

        Me.SeguradorasTableAdapter.Connection = cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)
        Me.cmbSeguradora.ItemIndex = 0


        ' The function has no return type, so it returns an Object, and the Load handler ignores
        ' it.
        Return True

    End Function

End Class
