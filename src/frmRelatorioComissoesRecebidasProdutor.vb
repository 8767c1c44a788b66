' Builds the filter screen for a report of commissions received per producer. On load, the form is
' sized from shared settings and centered, and four tables are created in ds. It then fills the
' lookup combos and resets the filters so that only the date range is active. carrega_combos uses
' the shared connection VariaveisPublicas.cn for every fill and closes it when it finishes.
Imports System.Math

Partial Public Class frmRelatorioComissoesRecebidasProdutor
    Inherits System.Windows.Forms.Form

    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TodosProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DsetCadastro1 As CydeVel.dsetCadastro
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkFiltroExtra As System.Windows.Forms.CheckBox
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' The load handler creates this DataSet's tables before carrega_combos loads "parametros" into
    ''' it.
    ''' </summary>
    Public ds As New DataSet

    Private Sub frmRelatorioComissoesRecebidasProdutor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New System.Drawing.Point(VariaveisPublicas.wn_widthform, VariaveisPublicas.wn_heightform)
        Me.CenterToParent()

        Call criar_tabela("parametros", ds)

        Call criar_tabela("extras", ds)
        Call criar_tabela("comissoes", ds)
        Call criar_tabela("comissoesextras", ds)

        carrega_combos()

        ' The default state checks and enables only the start and end dates, with both left empty,
        ' while branch, insurer, name and policy stay off.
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
        chkFiltroExtra.Checked = True

        ' Clears cGeral so that no rows from an earlier run remain.
        DsDevFinanceiro.cGeral.Rows.Clear()
    End Sub

    Public Function carrega_combos() As Object

        abrir_cn()
        carrega_tabela("parametros", "parametros", "nome", ds)


        Me.ProdutoresTableAdapter.Connection = VariaveisPublicas.cn
        ' A user with the Produtor profile gets only their own producer code, and any other
        ' profile gets every producer.
        If VariaveisPublicas.stUsuario.TIPOUSUARIO = enumTipoPerfil.Produtor Then
            Me.ProdutoresTableAdapter.Fill_codprod(Me.DsetCadastro.produtores, VariaveisPublicas.stUsuario.CODPRODUTOR)
        Else
            Me.ProdutoresTableAdapter.Fill(Me.DsetCadastro.produtores)
        End If
        ' Index 0 selects the first row, so a Produtor user lands on their own record.
        cmbProdutor.ItemIndex = 0

        ' DsetCadastro1 always gets the full producer list, whatever the profile, and reuses the
        ' connection set above.
        Me.ProdutoresTableAdapter.Fill(Me.DsetCadastro1.produtores)

        Me.RamosTableAdapter.Connection = VariaveisPublicas.cn
        Me.RamosTableAdapter.Fill_todos(Me.DsetCadastro.ramos)
        cmbRamo.ItemIndex = 0

        Me.SeguradorasTableAdapter.Connection = VariaveisPublicas.cn
        Me.SeguradorasTableAdapter.Fill(Me.DsetCadastro.seguradoras)
        cmbSeguradora.ItemIndex = 0

        VariaveisPublicas.cn.Close()
        Return True
    End Function

End Class
