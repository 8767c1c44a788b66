<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrdenarQuestSeguradoras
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
        Me.DsPerfil = New CydeVel.dsPerfil
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerfilSeguradoraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.colnomequest = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdCima = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBaixo = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.DsPerfil.DataSetName = "dsPerfil"
        Me.DsPerfil.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
        Me.PerfilSeguradoraBindingSource.DataMember = "perfil_seguradora"
        Me.PerfilSeguradoraBindingSource.DataSource = Me.DsPerfil
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        Me.GridControl1.DataSource = Me.PerfilSeguradoraBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        Me.colnomequest.Caption = "Questionário"
        Me.colnomequest.FieldName = "nomequest"
        Me.colnomequest.Name = "colnomequest"
        Me.colnomequest.Visible = True
        Me.colnomequest.VisibleIndex = 0
        Me.colnomequest.Width = 440
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnomequest})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.Name = "GridView1"
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Text = "Seguradora"
        Me.GroupControl1.Size = New System.Drawing.Size(500, 52)
        Me.GroupControl1.Name = "GroupControl1"
        Me.LookUpEdit1.Location = New System.Drawing.Point(5, 24)
        Me.LookUpEdit1.Size = New System.Drawing.Size(400, 20)
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 56, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.SeguradorasBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.ValueMember = "codseg"
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Size = New System.Drawing.Size(500, 70)
        Me.PanelControl1.Name = "PanelControl1"
        Me.cmdCima.Image = My.Resources.Resources.CimaPAzul
        Me.cmdCima.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCima.Location = New System.Drawing.Point(5, 20)
        Me.cmdCima.Size = New System.Drawing.Size(30, 30)
        Me.cmdCima.Name = "cmdCima"
        Me.cmdBaixo.Image = My.Resources.Resources.BaixoPAzul
        Me.cmdBaixo.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdBaixo.Location = New System.Drawing.Point(37, 20)
        Me.cmdBaixo.Size = New System.Drawing.Size(30, 30)
        Me.cmdBaixo.Name = "cmdBaixo"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(80, 28)
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Name = "pctHelp"
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(437, 5)
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.GroupControl1.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl1.Controls.Add(Me.cmdCima)
        Me.PanelControl1.Controls.Add(Me.cmdBaixo)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdVoltar)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(500, 500)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrdenarQuestSeguradoras"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Perfil - Ordenar Questionários de uma Seguradora"
        Me.GroupControl1.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsPerfil As CydeVel.dsPerfil
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents SeguradorasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerfilSeguradoraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeguradorasTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents colnomequest As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCima As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBaixo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
