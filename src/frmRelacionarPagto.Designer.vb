<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelacionarPagto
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
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.ApoioformapagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoioformapagTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioformapagTableAdapter
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colrelacao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit
        Me.cmdRelacionar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ApoioformapagBindingSource.DataMember = "apoioformapag"
        Me.ApoioformapagBindingSource.DataSource = Me.DsetApoio
        Me.ApoioformapagTableAdapter.ClearBeforeFill = True
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento na Importação", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.DataSource = Me.ApoioformapagBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        Me.coldescricao.Caption = "Forma de Pagamento"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 280
        Me.colrelacao.Caption = "Forma de Pagamento na Importação"
        Me.colrelacao.FieldName = "id_importacao"
        Me.colrelacao.Name = "colrelacao"
        Me.colrelacao.Visible = True
        Me.colrelacao.VisibleIndex = 1
        Me.colrelacao.Width = 260
        Me.colrelacao.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colrelacao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.Name = "GridView1"
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Size = New System.Drawing.Size(620, 70)
        Me.PanelControl1.Name = "PanelControl1"
        Me.GroupControl2.Text = "Forma de Pagamento na Importação"
        Me.GroupControl2.Size = New System.Drawing.Size(380, 60)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl2.Name = "GroupControl2"
        Me.LookUpEdit2.Location = New System.Drawing.Point(5, 28)
        Me.LookUpEdit2.Size = New System.Drawing.Size(270, 20)
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Forma de Pagamento na Importação", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit2.Properties.DisplayMember = "descricao"
        Me.LookUpEdit2.Properties.ValueMember = "codigo"
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.cmdRelacionar.Location = New System.Drawing.Point(282, 24)
        Me.cmdRelacionar.Size = New System.Drawing.Size(90, 28)
        Me.cmdRelacionar.Text = "Relacionar"
        Me.cmdRelacionar.Name = "cmdRelacionar"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(400, 28)
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Name = "pctHelp"
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(557, 5)
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl2.Controls.Add(Me.LookUpEdit2)
        Me.GroupControl2.Controls.Add(Me.cmdRelacionar)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdVoltar)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(620, 500)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRelacionarPagto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Relacionar Pagamento Importação"
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoioformapagBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoioformapagTableAdapter As CydeVel.dsetApoioTableAdapters.apoioformapagTableAdapter
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrelacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmdRelacionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
