<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmApoioTipoDocumento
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
        Me.ApoiotipodocumentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiotipodocumentoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiotipodocumentoTableAdapter
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.ApoiotipodocumentoBindingSource.DataMember = "apoiotipodocumento"
        Me.ApoiotipodocumentoBindingSource.DataSource = Me.DsetApoio
        Me.GridControl1.DataSource = Me.ApoiotipodocumentoBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 300
        Me.PanelControl1.Controls.Add(Me.cmdIncluir)
        Me.PanelControl1.Controls.Add(Me.cmdAlterar)
        Me.PanelControl1.Controls.Add(Me.cmdExcluir)
        Me.PanelControl1.Controls.Add(Me.cmdVoltar)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(400, 70)
        Me.PanelControl1.TabIndex = 1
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
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(340, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(188, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 450)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmApoioTipoDocumento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tipos de Documento"
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoiotipodocumentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiotipodocumentoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiotipodocumentoTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
