<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItensSinistro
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
        Me.DsSinistro = New CydeVel.dsSinistro
        Me.ItensBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProcessosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldtsinistro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao_natureza = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao_status = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colavisosinistro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvistoriasinistro = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdHistorico = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItensBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcessosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.DsSinistro.DataSetName = "dsSinistro"
        Me.DsSinistro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ItensBindingSource.DataMember = "sinistro_itens"
        Me.ItensBindingSource.DataSource = Me.DsSinistro
        Me.ProcessosBindingSource.DataMember = "sinistro_processos_item"
        Me.ProcessosBindingSource.DataSource = Me.DsSinistro
        Me.LabelControl1.Location = New System.Drawing.Point(5, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Itens da proposta"
        Me.LabelControl2.Location = New System.Drawing.Point(5, 230)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Sinistros do item"
        Me.colitem.Caption = "Item"
        Me.colitem.FieldName = "item"
        Me.colitem.Name = "colitem"
        Me.colitem.OptionsColumn.AllowEdit = False
        Me.colitem.Visible = True
        Me.colitem.VisibleIndex = 0
        Me.colitem.Width = 50
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 560
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(5, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(630, 200)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem, Me.coldescricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridControl1.DataSource = Me.ItensBindingSource
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.coldtsinistro.Caption = "Data"
        Me.coldtsinistro.FieldName = "dtsinistro"
        Me.coldtsinistro.Name = "coldtsinistro"
        Me.coldtsinistro.OptionsColumn.AllowEdit = False
        Me.coldtsinistro.Visible = True
        Me.coldtsinistro.VisibleIndex = 0
        Me.coldtsinistro.Width = 80
        Me.coldescricao_natureza.Caption = "Natureza"
        Me.coldescricao_natureza.FieldName = "descricao_natureza"
        Me.coldescricao_natureza.Name = "coldescricao_natureza"
        Me.coldescricao_natureza.OptionsColumn.AllowEdit = False
        Me.coldescricao_natureza.Visible = True
        Me.coldescricao_natureza.VisibleIndex = 1
        Me.coldescricao_natureza.Width = 150
        Me.coldescricao_status.Caption = "Status"
        Me.coldescricao_status.FieldName = "descricao_status"
        Me.coldescricao_status.Name = "coldescricao_status"
        Me.coldescricao_status.OptionsColumn.AllowEdit = False
        Me.coldescricao_status.Visible = True
        Me.coldescricao_status.VisibleIndex = 2
        Me.coldescricao_status.Width = 130
        Me.colavisosinistro.Caption = "Aviso"
        Me.colavisosinistro.FieldName = "avisosinistro"
        Me.colavisosinistro.Name = "colavisosinistro"
        Me.colavisosinistro.OptionsColumn.AllowEdit = False
        Me.colavisosinistro.Visible = True
        Me.colavisosinistro.VisibleIndex = 3
        Me.colavisosinistro.Width = 120
        Me.colvistoriasinistro.Caption = "Vistoria"
        Me.colvistoriasinistro.FieldName = "vistoriasinistro"
        Me.colvistoriasinistro.Name = "colvistoriasinistro"
        Me.colvistoriasinistro.OptionsColumn.AllowEdit = False
        Me.colvistoriasinistro.Visible = True
        Me.colvistoriasinistro.VisibleIndex = 4
        Me.colvistoriasinistro.Width = 120
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.Location = New System.Drawing.Point(5, 247)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(630, 198)
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtsinistro, Me.coldescricao_natureza, Me.coldescricao_status, Me.colavisosinistro, Me.colvistoriasinistro})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridControl2.DataSource = Me.ProcessosBindingSource
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.cmdIncluir.Image = My.Resources.Resources.Incluir
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdIncluir.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdIncluir.Text = "Abrir"
        Me.cmdAlterar.Image = My.Resources.Resources.Alterar
        Me.cmdAlterar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAlterar.Location = New System.Drawing.Point(66, 5)
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Size = New System.Drawing.Size(55, 60)
        Me.cmdAlterar.Text = "Alterar"
        Me.cmdHistorico.Image = My.Resources.Resources.PranchetaLapis
        Me.cmdHistorico.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdHistorico.Location = New System.Drawing.Point(127, 5)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.Size = New System.Drawing.Size(55, 60)
        Me.cmdHistorico.Text = "Histórico"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(188, 28)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(579, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.PanelControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdIncluir, Me.cmdAlterar, Me.cmdHistorico, Me.pctHelp, Me.cmdVoltar})
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(640, 70)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 520)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl1, Me.LabelControl2, Me.GridControl1, Me.GridControl2, Me.PanelControl2})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmItensSinistro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sinistro"
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItensBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcessosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsSinistro As CydeVel.dsSinistro
    Friend WithEvents ItensBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProcessosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colitem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtsinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_natureza As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colavisosinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvistoriasinistro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdHistorico As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
