<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAtalhosRapidos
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
        Me.DsetOutros = New CydeVel.dsetOutros
        Me.AtalhosRapidosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblNome = New DevExpress.XtraEditors.LabelControl
        Me.cmdBasico = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFones = New DevExpress.XtraEditors.SimpleButton
        Me.cmdInternet = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colcoluna1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcoluna2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcoluna3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtalhosRapidosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsetOutros.DataSetName = "dsetOutros"
        Me.DsetOutros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AtalhosRapidosBindingSource.DataMember = "atalhos_rapidos"
        Me.AtalhosRapidosBindingSource.DataSource = Me.DsetOutros
        Me.lblNome.Location = New System.Drawing.Point(12, 12)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Text = "Nome"
        Me.cmdBasico.Location = New System.Drawing.Point(12, 34)
        Me.cmdBasico.Name = "cmdBasico"
        Me.cmdBasico.Size = New System.Drawing.Size(100, 30)
        Me.cmdBasico.Text = "Básico"
        Me.cmdBasico.Image = My.Resources.Resources.Info32
        Me.cmdBasico.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdEndereco.Location = New System.Drawing.Point(118, 34)
        Me.cmdEndereco.Name = "cmdEndereco"
        Me.cmdEndereco.Size = New System.Drawing.Size(100, 30)
        Me.cmdEndereco.Text = "Endereços"
        Me.cmdEndereco.Image = My.Resources.Resources.i082
        Me.cmdEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdFones.Location = New System.Drawing.Point(224, 34)
        Me.cmdFones.Name = "cmdFones"
        Me.cmdFones.Size = New System.Drawing.Size(100, 30)
        Me.cmdFones.Text = "Fones"
        Me.cmdFones.Image = My.Resources.Resources.Fone32Amarelo
        Me.cmdFones.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdInternet.Location = New System.Drawing.Point(330, 34)
        Me.cmdInternet.Name = "cmdInternet"
        Me.cmdInternet.Size = New System.Drawing.Size(100, 30)
        Me.cmdInternet.Text = "Internet"
        Me.cmdInternet.Image = My.Resources.Resources.info20
        Me.cmdInternet.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.GridControl1.Location = New System.Drawing.Point(12, 72)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(576, 250)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.AtalhosRapidosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.colcoluna1.Caption = ""
        Me.colcoluna1.FieldName = "coluna1"
        Me.colcoluna1.Name = "colcoluna1"
        Me.colcoluna1.Visible = True
        Me.colcoluna1.VisibleIndex = 0
        Me.colcoluna1.Width = 120
        Me.colcoluna2.Caption = ""
        Me.colcoluna2.FieldName = "coluna2"
        Me.colcoluna2.Name = "colcoluna2"
        Me.colcoluna2.Visible = True
        Me.colcoluna2.VisibleIndex = 1
        Me.colcoluna2.Width = 300
        Me.colcoluna3.Caption = ""
        Me.colcoluna3.FieldName = "coluna3"
        Me.colcoluna3.Name = "colcoluna3"
        Me.colcoluna3.Visible = True
        Me.colcoluna3.VisibleIndex = 2
        Me.colcoluna3.Width = 150
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcoluna1, Me.colcoluna2, Me.colcoluna3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.pctHelp.Location = New System.Drawing.Point(472, 355)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Location = New System.Drawing.Point(533, 330)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.cmdInternet)
        Me.Controls.Add(Me.cmdFones)
        Me.Controls.Add(Me.cmdEndereco)
        Me.Controls.Add(Me.cmdBasico)
        Me.Controls.Add(Me.lblNome)
        Me.MinimizeBox = False
        Me.Name = "frmAtalhosRapidos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Atalhos Rápidos do Cliente"
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtalhosRapidosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsetOutros As CydeVel.dsetOutros
    Friend WithEvents AtalhosRapidosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblNome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdBasico As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFones As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdInternet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colcoluna1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcoluna2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcoluna3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
