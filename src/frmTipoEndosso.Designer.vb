<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTipoEndosso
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
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.ApoiotipoendossoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RamosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiotipoendossoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiotipoendossoTableAdapter
        Me.RamosTableAdapter = New CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
        Me.fraTopo = New DevExpress.XtraEditors.GroupControl
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiotipoendossoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTopo.SuspendLayout()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.ApoiotipoendossoBindingSource.DataMember = "apoiotipoendosso"
        Me.ApoiotipoendossoBindingSource.DataSource = Me.DsetApoio
        Me.RamosBindingSource.DataMember = "ramos"
        Me.RamosBindingSource.DataSource = Me.DsetCadastro
        Me.fraTopo.Controls.Add(Me.LookUpEdit1)
        Me.fraTopo.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTopo.Location = New System.Drawing.Point(0, 0)
        Me.fraTopo.Name = "fraTopo"
        Me.fraTopo.Size = New System.Drawing.Size(400, 50)
        Me.fraTopo.TabIndex = 0
        Me.fraTopo.Text = "Ramo"
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeramo", "Ramo", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.RamosBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "nomeramo"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "codramo"
        Me.LookUpEdit1.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Size = New System.Drawing.Size(390, 20)
        Me.LookUpEdit1.TabIndex = 0
        Me.GridControl1.DataSource = Me.ApoiotipoendossoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(400, 300)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricaotipoendosso"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 340
        Me.PanelControl2.Controls.Add(Me.cmdIncluir)
        Me.PanelControl2.Controls.Add(Me.cmdAlterar)
        Me.PanelControl2.Controls.Add(Me.cmdExcluir)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdVoltar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(400, 70)
        Me.PanelControl2.TabIndex = 3
        Me.cmdIncluir.Image = My.Resources.Resources.Incluir
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdIncluir.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdIncluir.Text = "Incluir"
        Me.cmdAlterar.Image = My.Resources.Resources.Alterar
        Me.cmdAlterar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAlterar.Location = New System.Drawing.Point(66, 5)
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Size = New System.Drawing.Size(55, 60)
        Me.cmdAlterar.Text = "Alterar"
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(127, 5)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.Text = "Excluir"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(188, 28)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(339, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 450)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraTopo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTipoEndosso"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tipos de Endosso"
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiotipoendossoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RamosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTopo.ResumeLayout(False)
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents ApoiotipoendossoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RamosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiotipoendossoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiotipoendossoTableAdapter
    Friend WithEvents RamosTableAdapter As CydeVel.dsetCadastroTableAdapters.ramosTableAdapter
    Friend WithEvents fraTopo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
