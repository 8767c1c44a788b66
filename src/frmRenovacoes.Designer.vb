<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRenovacoes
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
        Me.DsDevSeguros = New CydeVel.dsDevSeguros
        Me.RenovacoesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colvencimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcliente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colramo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colseguradora = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplaca = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colapolice = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprodutor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsinistro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colfones = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdStatus = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFichas = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsDevSeguros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RenovacoesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.DsDevSeguros.DataSetName = "dsDevSeguros"
        Me.DsDevSeguros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.RenovacoesBindingSource.DataMember = "renovacoes"
        Me.RenovacoesBindingSource.DataSource = Me.DsDevSeguros
        Me.LabelControl1.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Vencimento de"
        Me.dteInicio.Location = New System.Drawing.Point(85, 8)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Size = New System.Drawing.Size(100, 20)
        Me.LabelControl2.Location = New System.Drawing.Point(195, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "até"
        Me.dteFinal.Location = New System.Drawing.Point(220, 8)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Size = New System.Drawing.Size(100, 20)
        Me.cmdOk.Location = New System.Drawing.Point(330, 5)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(80, 26)
        Me.cmdOk.Text = "Pesquisar"
        Me.lblTotal.Location = New System.Drawing.Point(430, 12)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Text = ""
        Me.colvencimento.Caption = "Vencimento"
        Me.colvencimento.FieldName = "vencimento"
        Me.colvencimento.Name = "colvencimento"
        Me.colvencimento.OptionsColumn.AllowEdit = False
        Me.colvencimento.Visible = True
        Me.colvencimento.VisibleIndex = 0
        Me.colvencimento.Width = 75
        Me.colcliente.Caption = "Cliente"
        Me.colcliente.FieldName = "cliente"
        Me.colcliente.Name = "colcliente"
        Me.colcliente.OptionsColumn.AllowEdit = False
        Me.colcliente.Visible = True
        Me.colcliente.VisibleIndex = 1
        Me.colcliente.Width = 180
        Me.colramo.Caption = "Ramo"
        Me.colramo.FieldName = "ramo"
        Me.colramo.Name = "colramo"
        Me.colramo.OptionsColumn.AllowEdit = False
        Me.colramo.Visible = True
        Me.colramo.VisibleIndex = 2
        Me.colramo.Width = 80
        Me.colseguradora.Caption = "Seguradora"
        Me.colseguradora.FieldName = "seguradora"
        Me.colseguradora.Name = "colseguradora"
        Me.colseguradora.OptionsColumn.AllowEdit = False
        Me.colseguradora.Visible = True
        Me.colseguradora.VisibleIndex = 3
        Me.colseguradora.Width = 90
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 4
        Me.coldescricao.Width = 150
        Me.colplaca.Caption = "Placa"
        Me.colplaca.FieldName = "placa"
        Me.colplaca.Name = "colplaca"
        Me.colplaca.OptionsColumn.AllowEdit = False
        Me.colplaca.Visible = True
        Me.colplaca.VisibleIndex = 5
        Me.colplaca.Width = 65
        Me.colapolice.Caption = "Apólice"
        Me.colapolice.FieldName = "apolice"
        Me.colapolice.Name = "colapolice"
        Me.colapolice.OptionsColumn.AllowEdit = False
        Me.colapolice.Visible = True
        Me.colapolice.VisibleIndex = 6
        Me.colapolice.Width = 85
        Me.colprodutor.Caption = "Produtor"
        Me.colprodutor.FieldName = "produtor"
        Me.colprodutor.Name = "colprodutor"
        Me.colprodutor.OptionsColumn.AllowEdit = False
        Me.colprodutor.Visible = True
        Me.colprodutor.VisibleIndex = 7
        Me.colprodutor.Width = 80
        Me.colsinistro.Caption = "Sinistros"
        Me.colsinistro.FieldName = "sinistro"
        Me.colsinistro.Name = "colsinistro"
        Me.colsinistro.OptionsColumn.AllowEdit = False
        Me.colsinistro.Visible = True
        Me.colsinistro.VisibleIndex = 8
        Me.colsinistro.Width = 50
        Me.colfones.Caption = "Telefones"
        Me.colfones.FieldName = "fones"
        Me.colfones.Name = "colfones"
        Me.colfones.OptionsColumn.AllowEdit = False
        Me.colfones.Visible = True
        Me.colfones.VisibleIndex = 9
        Me.colfones.Width = 150
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(5, 40)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(890, 405)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colvencimento, Me.colcliente, Me.colramo, Me.colseguradora, Me.coldescricao, Me.colplaca, Me.colapolice, Me.colprodutor, Me.colsinistro, Me.colfones})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridControl1.DataSource = Me.RenovacoesBindingSource
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.cmdStatus.Image = My.Resources.Resources.Alterar
        Me.cmdStatus.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdStatus.Location = New System.Drawing.Point(5, 5)
        Me.cmdStatus.Name = "cmdStatus"
        Me.cmdStatus.Size = New System.Drawing.Size(55, 60)
        Me.cmdStatus.Text = "Status"
        Me.cmdFichas.Image = My.Resources.Resources.Itens
        Me.cmdFichas.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFichas.Location = New System.Drawing.Point(66, 5)
        Me.cmdFichas.Name = "cmdFichas"
        Me.cmdFichas.Size = New System.Drawing.Size(55, 60)
        Me.cmdFichas.Text = "Fichas"
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(127, 5)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.Text = "Imprimir"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(188, 28)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(839, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.PanelControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdStatus, Me.cmdFichas, Me.cmdImprimir, Me.pctHelp, Me.cmdVoltar})
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(900, 70)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(900, 520)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl1, Me.dteInicio, Me.LabelControl2, Me.dteFinal, Me.cmdOk, Me.lblTotal, Me.GridControl1, Me.PanelControl2})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRenovacoes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Renovações"
        CType(Me.DsDevSeguros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RenovacoesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsDevSeguros As CydeVel.dsDevSeguros
    Friend WithEvents RenovacoesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colramo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colseguradora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colplaca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colapolice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfones As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdStatus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFichas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
