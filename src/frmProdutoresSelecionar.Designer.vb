<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProdutoresSelecionar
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
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colporcentagem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdSelecionar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        Me.GridControl1.DataSource = Me.ProdutoresBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        Me.colnome.Caption = "Produtor"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 250
        Me.colporcentagem.Caption = "% Comissão"
        Me.colporcentagem.FieldName = "porcentagem"
        Me.colporcentagem.Name = "colporcentagem"
        Me.colporcentagem.Visible = True
        Me.colporcentagem.VisibleIndex = 1
        Me.colporcentagem.Width = 90
        Me.colporcentagem.DisplayFormat.FormatString = "n2"
        Me.colporcentagem.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colporcentagem})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.Name = "GridView1"
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Size = New System.Drawing.Size(400, 70)
        Me.PanelControl1.Name = "PanelControl1"
        Me.cmdSelecionar.Image = My.Resources.Resources.OK32
        Me.cmdSelecionar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdSelecionar.Location = New System.Drawing.Point(5, 5)
        Me.cmdSelecionar.Size = New System.Drawing.Size(55, 60)
        Me.cmdSelecionar.Text = "Selecionar"
        Me.cmdSelecionar.Name = "cmdSelecionar"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(80, 28)
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Name = "pctHelp"
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(337, 5)
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.PanelControl1.Controls.Add(Me.cmdSelecionar)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdVoltar)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 420)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProdutoresSelecionar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Produtores - Selecionar"
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colporcentagem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdSelecionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
