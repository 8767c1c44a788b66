<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarVeiculo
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
        Me.DsetAuto = New CydeVel.dsetAuto
        Me.VeiculosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtBusca = New DevExpress.XtraEditors.TextEdit
        Me.cmdBuscar = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescr = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcodigofipe = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeiculosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBusca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetAuto.DataSetName = "dsetAuto"
        Me.DsetAuto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.VeiculosBindingSource.DataMember = "veiculos"
        Me.VeiculosBindingSource.DataSource = Me.DsetAuto
        Me.LabelControl1.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Veículo"
        Me.txtBusca.Location = New System.Drawing.Point(60, 8)
        Me.txtBusca.Name = "txtBusca"
        Me.txtBusca.Size = New System.Drawing.Size(300, 20)
        Me.cmdBuscar.Location = New System.Drawing.Point(370, 5)
        Me.cmdBuscar.Name = "cmdBuscar"
        Me.cmdBuscar.Size = New System.Drawing.Size(80, 26)
        Me.cmdBuscar.Text = "Buscar"
        Me.colmarca.Caption = "Marca"
        Me.colmarca.FieldName = "marca"
        Me.colmarca.Name = "colmarca"
        Me.colmarca.OptionsColumn.AllowEdit = False
        Me.colmarca.Visible = True
        Me.colmarca.VisibleIndex = 0
        Me.colmarca.Width = 120
        Me.coldescr.Caption = "Descrição"
        Me.coldescr.FieldName = "descr"
        Me.coldescr.Name = "coldescr"
        Me.coldescr.OptionsColumn.AllowEdit = False
        Me.coldescr.Visible = True
        Me.coldescr.VisibleIndex = 1
        Me.coldescr.Width = 330
        Me.coltipo.Caption = "Tipo"
        Me.coltipo.FieldName = "tipo"
        Me.coltipo.Name = "coltipo"
        Me.coltipo.OptionsColumn.AllowEdit = False
        Me.coltipo.Visible = True
        Me.coltipo.VisibleIndex = 2
        Me.coltipo.Width = 50
        Me.colcodigofipe.Caption = "Código FIPE"
        Me.colcodigofipe.FieldName = "codigofipe"
        Me.colcodigofipe.Name = "colcodigofipe"
        Me.colcodigofipe.OptionsColumn.AllowEdit = False
        Me.colcodigofipe.Visible = True
        Me.colcodigofipe.VisibleIndex = 3
        Me.colcodigofipe.Width = 80
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(5, 40)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(590, 305)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colmarca, Me.coldescr, Me.coltipo, Me.colcodigofipe})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridControl1.DataSource = Me.VeiculosBindingSource
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.cmdOk.Image = My.Resources.Resources.OK32
        Me.cmdOk.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdOk.Location = New System.Drawing.Point(5, 5)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(55, 60)
        Me.cmdOk.Text = "Confirmar"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 28)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(539, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.PanelControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdOk, Me.pctHelp, Me.cmdVoltar})
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(600, 70)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl1, Me.txtBusca, Me.cmdBuscar, Me.GridControl1, Me.PanelControl2})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuscarVeiculo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Busca Veículo"
        CType(Me.DsetAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeiculosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBusca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetAuto As CydeVel.dsetAuto
    Friend WithEvents VeiculosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBusca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colmarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodigofipe As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
