<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPagamentosProdutor
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DsGrafico = New CydeVel.dsGrafico
        Me.PagamentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colrecibo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn
        Me.collancamento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colstatus = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbProdutor = New DevExpress.XtraEditors.LookUpEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdRecibo = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        Me.PagamentosBindingSource.DataMember = "pagamentos_produtor"
        Me.PagamentosBindingSource.DataSource = Me.DsGrafico
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colrecibo, Me.coldata, Me.collancamento, Me.colvalor, Me.colstatus})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.DataSource = Me.PagamentosBindingSource
        Me.colrecibo.Caption = "Recibo"
        Me.colrecibo.FieldName = "recibo"
        Me.colrecibo.Name = "colrecibo"
        Me.colrecibo.Visible = True
        Me.colrecibo.VisibleIndex = 0
        Me.colrecibo.Width = 70
        Me.coldata.Caption = "Data"
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 1
        Me.coldata.Width = 80
        Me.coldata.DisplayFormat.FormatString = "d"
        Me.coldata.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.collancamento.Caption = "Lançamento"
        Me.collancamento.FieldName = "lancamento"
        Me.collancamento.Name = "collancamento"
        Me.collancamento.Visible = True
        Me.collancamento.VisibleIndex = 2
        Me.collancamento.Width = 230
        Me.colvalor.Caption = "Valor"
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 3
        Me.colvalor.Width = 90
        Me.colvalor.DisplayFormat.FormatString = "n2"
        Me.colvalor.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colstatus.Caption = "Status"
        Me.colstatus.FieldName = "status"
        Me.colstatus.Name = "colstatus"
        Me.colstatus.Visible = True
        Me.colstatus.VisibleIndex = 4
        Me.colstatus.Width = 70
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.cmbProdutor)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.dteInicio)
        Me.PanelControl1.Controls.Add(Me.dteFinal)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(560, 55)
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Produtor"
        Me.cmbProdutor.Location = New System.Drawing.Point(10, 25)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.NullText = ""
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Size = New System.Drawing.Size(250, 20)
        Me.cmbProdutor.TabIndex = 0
        Me.Label2.Location = New System.Drawing.Point(270, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Período"
        Me.dteInicio.Location = New System.Drawing.Point(270, 25)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Size = New System.Drawing.Size(90, 20)
        Me.dteInicio.TabIndex = 1
        Me.dteFinal.Location = New System.Drawing.Point(370, 25)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Size = New System.Drawing.Size(90, 20)
        Me.dteFinal.TabIndex = 2
        Me.PanelControl2.Controls.Add(Me.cmdFiltrar)
        Me.PanelControl2.Controls.Add(Me.cmdRecibo)
        Me.PanelControl2.Controls.Add(Me.cmdImprimir)
        Me.PanelControl2.Controls.Add(Me.cmdVoltar)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(560, 70)
        Me.cmdFiltrar.Location = New System.Drawing.Point(5, 5)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltrar.Size = New System.Drawing.Size(55, 60)
        Me.cmdFiltrar.Text = "Filtrar"
        Me.cmdRecibo.Location = New System.Drawing.Point(66, 5)
        Me.cmdRecibo.Name = "cmdRecibo"
        Me.cmdRecibo.Image = My.Resources.Resources.Imprimir32
        Me.cmdRecibo.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdRecibo.Size = New System.Drawing.Size(55, 60)
        Me.cmdRecibo.Text = "Recibo"
        Me.cmdImprimir.Location = New System.Drawing.Point(127, 5)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdVoltar.Location = New System.Drawing.Point(499, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Location = New System.Drawing.Point(188, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 420)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPagamentosProdutor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pagamentos Efetuados"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsGrafico As CydeVel.dsGrafico
    Friend WithEvents PagamentosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colrecibo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collancamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbProdutor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRecibo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
