<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelatorioComissoesRecebidasProdutor
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DsDevFinanceiro = New CydeVel.dsDevFinanceiro
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldigital = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.colseguradora = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.colsegurado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colramo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colapolice = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdTabela = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.cmbProdutor = New DevExpress.XtraEditors.LookUpEdit
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.chkSeguradora = New System.Windows.Forms.CheckBox
        Me.cmbSeguradora = New DevExpress.XtraEditors.LookUpEdit
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.cmbRamo = New DevExpress.XtraEditors.LookUpEdit
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkRamo = New System.Windows.Forms.CheckBox
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.chkFinal = New System.Windows.Forms.CheckBox
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.chkInicio = New System.Windows.Forms.CheckBox
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        Me.RamosTableAdapter = New CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdImpressaoProdutor = New DevExpress.XtraEditors.SimpleButton
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.colvlrecebido = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colparcela = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemImageEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
        Me.CGeralBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkExtras = New System.Windows.Forms.CheckBox
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.txtApolice = New DevExpress.XtraEditors.TextEdit
        Me.chkApolice = New System.Windows.Forms.CheckBox
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.txtNome = New DevExpress.XtraEditors.TextEdit
        Me.chkNome = New System.Windows.Forms.CheckBox
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TodosProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.DsetCadastro1 = New CydeVel.dsetCadastro
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkFiltroExtra = New System.Windows.Forms.CheckBox
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SuspendLayout()
        Me.DataGridViewImageColumn1.HeaderText = "Detalhe"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 50
        Me.pctHelp.Location = New System.Drawing.Point(333, 44)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.TabIndex = 154
        Me.cmdImprimir.Location = New System.Drawing.Point(5, 5)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(61, 71)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Relatório"
        Me.cmdCancela.Location = New System.Drawing.Point(918, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(61, 71)
        Me.cmdCancela.TabIndex = 3
        Me.cmdCancela.Text = "Voltar"
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 166)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(984, 418)
        Me.GridControl1.TabIndex = 175
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.DsDevFinanceiro.DataSetName = "dsDevFinanceiro"
        Me.DsDevFinanceiro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        Me.coldata.Name = "coldata"
        Me.coldata.Width = 58
        Me.coldigital.Name = "coldigital"
        Me.coldigital.Width = 37
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        Me.colseguradora.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colseguradora.Name = "colseguradora"
        Me.colseguradora.Width = 101
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.colsegurado.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colsegurado.Name = "colsegurado"
        Me.colsegurado.Width = 159
        Me.coldescricao.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Width = 180
        Me.colramo.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colramo.Name = "colramo"
        Me.colramo.Width = 91
        Me.colapolice.Name = "colapolice"
        Me.colapolice.Width = 73
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn4.DisplayFormat.FormatString = "n2"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.Name = "GridColumn4"
        Me.cmdTabela.Location = New System.Drawing.Point(72, 5)
        Me.cmdTabela.Name = "cmdTabela"
        Me.cmdTabela.Size = New System.Drawing.Size(61, 71)
        Me.cmdTabela.TabIndex = 206
        Me.cmdTabela.Text = "Tabela"
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(984, 54)
        Me.PanelControl2.TabIndex = 228
        Me.GroupControl6.Controls.Add(Me.cmbProdutor)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(264, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(239, 50)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Produtor"
        Me.cmbProdutor.Location = New System.Drawing.Point(26, 23)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbProdutor.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutor.Properties.DisplayMember = "nome"
        Me.cmbProdutor.Properties.ValueMember = "codprod"
        Me.cmbProdutor.Size = New System.Drawing.Size(207, 20)
        Me.cmbProdutor.TabIndex = 224
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GroupControl3.Controls.Add(Me.chkSeguradora)
        Me.GroupControl3.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Name = "GroupControl5"
        Me.GroupControl3.Size = New System.Drawing.Size(262, 50)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Seguradora"
        Me.chkSeguradora.Location = New System.Drawing.Point(4, 26)
        Me.chkSeguradora.Name = "chkSeguradora"
        Me.chkSeguradora.Size = New System.Drawing.Size(15, 14)
        Me.chkSeguradora.TabIndex = 0
        Me.cmbSeguradora.Location = New System.Drawing.Point(37, 23)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.ValueMember = "codseg"
        Me.cmbSeguradora.Size = New System.Drawing.Size(215, 20)
        Me.cmbSeguradora.TabIndex = 225
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 54)
        Me.PanelControl1.TabIndex = 227
        Me.GroupControl2.Controls.Add(Me.cmbRamo)
        Me.GroupControl2.Controls.Add(Me.chkRamo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(264, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(239, 50)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Ramo"
        Me.cmbRamo.Location = New System.Drawing.Point(26, 24)
        Me.cmbRamo.Name = "cmbRamo"
        Me.cmbRamo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeramo", "Ramo", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cmbRamo.Properties.DataSource = Me.RamosBindingSource
        Me.cmbRamo.Properties.DisplayMember = "nomeramo"
        Me.cmbRamo.Properties.ValueMember = "codramo"
        Me.cmbRamo.Size = New System.Drawing.Size(207, 20)
        Me.cmbRamo.TabIndex = 226
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        Me.chkRamo.Location = New System.Drawing.Point(5, 27)
        Me.chkRamo.Name = "chkRamo"
        Me.chkRamo.Size = New System.Drawing.Size(15, 14)
        Me.chkRamo.TabIndex = 0
        Me.GroupControl1.Controls.Add(Me.chkFinal)
        Me.GroupControl1.Controls.Add(Me.dteInicio)
        Me.GroupControl1.Controls.Add(Me.chkInicio)
        Me.GroupControl1.Controls.Add(Me.dteFinal)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl8"
        Me.GroupControl1.Size = New System.Drawing.Size(262, 50)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Período"
        Me.chkFinal.Location = New System.Drawing.Point(126, 27)
        Me.chkFinal.Name = "chkFinal"
        Me.chkFinal.Size = New System.Drawing.Size(15, 14)
        Me.chkFinal.TabIndex = 7
        Me.dteInicio.Location = New System.Drawing.Point(37, 23)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteInicio.Size = New System.Drawing.Size(86, 20)
        Me.dteInicio.TabIndex = 1
        Me.chkInicio.Location = New System.Drawing.Point(4, 27)
        Me.chkInicio.Name = "chkInicio"
        Me.chkInicio.Size = New System.Drawing.Size(15, 14)
        Me.chkInicio.TabIndex = 6
        Me.dteFinal.Location = New System.Drawing.Point(164, 23)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFinal.Size = New System.Drawing.Size(88, 20)
        Me.dteFinal.TabIndex = 2
        Me.Label2.Location = New System.Drawing.Point(140, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Até"
        Me.Label1.Location = New System.Drawing.Point(17, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "De"
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.cmdImprimir)
        Me.PanelControl3.Controls.Add(Me.pctHelp)
        Me.PanelControl3.Controls.Add(Me.cmdTabela)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 584)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(984, 80)
        Me.PanelControl3.TabIndex = 229
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        Me.RamosTableAdapter.ClearBeforeFill = True
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 108)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(984, 58)
        Me.PanelControl4.TabIndex = 230
        Me.GridColumn5.Name = "GridColumn5"
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(503, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(200, 50)
        Me.GroupControl5.TabIndex = 300
        Me.GroupControl5.Text = "Apólice"
        Me.GroupControl5.Controls.Add(Me.chkApolice)
        Me.chkApolice.Location = New System.Drawing.Point(5, 27)
        Me.chkApolice.Name = "chkApolice"
        Me.chkApolice.Size = New System.Drawing.Size(15, 14)
        Me.chkApolice.TabIndex = 301
        Me.GroupControl5.Controls.Add(Me.txtApolice)
        Me.txtApolice.Location = New System.Drawing.Point(26, 23)
        Me.txtApolice.Name = "txtApolice"
        Me.txtApolice.Size = New System.Drawing.Size(165, 20)
        Me.txtApolice.TabIndex = 302
        Me.PanelControl2.Controls.Add(Me.cmdFiltrar)
        Me.cmdFiltrar.Location = New System.Drawing.Point(890, 7)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(82, 39)
        Me.cmdFiltrar.TabIndex = 303
        Me.cmdFiltrar.Text = "Filtrar"
        Me.PanelControl4.Controls.Add(Me.chkExtras)
        Me.chkExtras.Location = New System.Drawing.Point(5, 5)
        Me.chkExtras.Name = "chkExtras"
        Me.chkExtras.Size = New System.Drawing.Size(300, 17)
        Me.chkExtras.TabIndex = 304
        Me.chkExtras.Text = "Considerar lançamentos extras"
        Me.PanelControl4.Controls.Add(Me.chkFiltroExtra)
        Me.chkFiltroExtra.Location = New System.Drawing.Point(5, 21)
        Me.chkFiltroExtra.Name = "chkFiltroExtra"
        Me.chkFiltroExtra.Size = New System.Drawing.Size(300, 17)
        Me.chkFiltroExtra.TabIndex = 305
        Me.chkFiltroExtra.Text = "Aplicar o filtro também aos extras"
        Me.PanelControl3.Controls.Add(Me.cmdImpressaoProdutor)
        Me.cmdImpressaoProdutor.Location = New System.Drawing.Point(139, 5)
        Me.cmdImpressaoProdutor.Name = "cmdImpressaoProdutor"
        Me.cmdImpressaoProdutor.Size = New System.Drawing.Size(61, 71)
        Me.cmdImpressaoProdutor.TabIndex = 306
        Me.cmdImpressaoProdutor.Text = "Por Produtor"
        Me.CGeralBindingSource.DataMember = "cGeral"
        Me.CGeralBindingSource.DataSource = Me.DsDevFinanceiro
        Me.TodosProdutoresBindingSource.DataMember = "produtores"
        Me.TodosProdutoresBindingSource.DataSource = Me.DsetCadastro1
        Me.DsetCadastro1.DataSetName = "dsetCadastro"
        Me.DsetCadastro1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.GridControl1.DataSource = Me.CGeralBindingSource
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageEdit1, Me.RepositoryItemImageEdit2, Me.RepositoryItemCalcEdit2, Me.RepositoryItemLookUpEdit1})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.TodosProdutoresBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "nome"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codprod"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(703, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(180, 50)
        Me.GroupControl4.TabIndex = 307
        Me.GroupControl4.Text = "Nome"
        Me.GroupControl4.Controls.Add(Me.chkNome)
        Me.chkNome.Location = New System.Drawing.Point(5, 27)
        Me.chkNome.Name = "chkNome"
        Me.chkNome.Size = New System.Drawing.Size(15, 14)
        Me.chkNome.TabIndex = 308
        Me.GroupControl4.Controls.Add(Me.txtNome)
        Me.txtNome.Location = New System.Drawing.Point(26, 23)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(145, 20)
        Me.txtNome.TabIndex = 309
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldata, Me.coldigital, Me.colseguradora, Me.colsegurado, Me.coldescricao, Me.colramo, Me.colapolice, Me.GridColumn5, Me.colparcela, Me.colvalor, Me.colvlrecebido, Me.GridColumn1, Me.GridColumn3, Me.GridColumn4, Me.GridColumn2, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9})
        Me.coldata.Caption = "Data"
        Me.coldata.FieldName = "data"
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 0
        Me.coldigital.Caption = "Digital"
        Me.coldigital.Visible = True
        Me.coldigital.VisibleIndex = 1
        Me.colseguradora.Caption = "Seguradora"
        Me.colseguradora.FieldName = "seguradora"
        Me.colseguradora.Visible = True
        Me.colseguradora.VisibleIndex = 2
        Me.colsegurado.Caption = "Segurado"
        Me.colsegurado.FieldName = "segurado"
        Me.colsegurado.Visible = True
        Me.colsegurado.VisibleIndex = 3
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 4
        Me.colramo.Caption = "Ramo"
        Me.colramo.FieldName = "ramo"
        Me.colramo.Visible = True
        Me.colramo.VisibleIndex = 5
        Me.colapolice.Caption = "Apólice"
        Me.colapolice.FieldName = "apolice"
        Me.colapolice.Visible = True
        Me.colapolice.VisibleIndex = 6
        Me.GridColumn5.Caption = "Endosso"
        Me.GridColumn5.FieldName = "endosso"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        Me.colparcela.Caption = "Parcela"
        Me.colparcela.FieldName = "parcela"
        Me.colparcela.Visible = True
        Me.colparcela.VisibleIndex = 8
        Me.colvalor.Caption = "Valor"
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 9
        Me.colvlrecebido.Caption = "Valor Recebido"
        Me.colvlrecebido.FieldName = "vlrecebido"
        Me.colvlrecebido.Visible = True
        Me.colvlrecebido.VisibleIndex = 10
        Me.GridColumn1.Caption = "Grupo"
        Me.GridColumn1.FieldName = "grupo"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 11
        Me.GridColumn3.Caption = "Nº da Proposta"
        Me.GridColumn3.FieldName = "nproposta"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 12
        Me.GridColumn4.Caption = "% Comissão Trabalhada"
        Me.GridColumn4.FieldName = "ctrabalhada"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 13
        Me.GridColumn2.Caption = "Nº Título"
        Me.GridColumn2.FieldName = "ntitulo"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 14
        Me.GridColumn6.Caption = "Prêmio Líquido"
        Me.GridColumn6.FieldName = "premioliquido"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 15
        Me.GridColumn7.Caption = "Produtor"
        Me.GridColumn7.FieldName = "produtorproposta"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 16
        Me.GridColumn8.Caption = "Líquido Produtor"
        Me.GridColumn8.FieldName = "liqprodutor"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 17
        Me.GridColumn9.Caption = "Data Prevista"
        Me.GridColumn9.FieldName = "dtprevista"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 18
        Me.colvalor.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.coldigital.ColumnEdit = Me.RepositoryItemImageEdit2
        Me.ClientSize = New System.Drawing.Size(984, 664)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmRelatorioComissoesRecebidasProdutor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Comissões Recebidas por Produtor"
        Me.ResumeLayout(False)
    End Sub
End Class
