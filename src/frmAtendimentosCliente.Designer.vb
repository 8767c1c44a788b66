<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAtendimentosCliente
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
        Me.DsDevClientes = New CydeVel.dsDevClientes
        Me.AtendimentoclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldata = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colhora = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnomecliente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricaotipo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricaostatus = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnomeusuario = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colhistorico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtendimentoclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsDevClientes.DataSetName = "dsDevClientes"
        Me.DsDevClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.AtendimentoclienteBindingSource.DataMember = "atendimentocliente"
        Me.AtendimentoclienteBindingSource.DataSource = Me.DsDevClientes
        Me.lblCliente.Location = New System.Drawing.Point(12, 12)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Text = "Cliente"
        Me.GridControl1.Location = New System.Drawing.Point(12, 34)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(776, 400)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.AtendimentoclienteBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.coldata.Caption = "Data"
        Me.coldata.FieldName = "data"
        Me.coldata.Name = "coldata"
        Me.coldata.Visible = True
        Me.coldata.VisibleIndex = 0
        Me.coldata.Width = 75
        Me.colhora.Caption = "Hora"
        Me.colhora.FieldName = "hora"
        Me.colhora.Name = "colhora"
        Me.colhora.Visible = True
        Me.colhora.VisibleIndex = 1
        Me.colhora.Width = 45
        Me.colnomecliente.Caption = "Cliente"
        Me.colnomecliente.FieldName = "nomecliente"
        Me.colnomecliente.Name = "colnomecliente"
        Me.colnomecliente.Visible = True
        Me.colnomecliente.VisibleIndex = 2
        Me.colnomecliente.Width = 170
        Me.coldescricaotipo.Caption = "Tipo"
        Me.coldescricaotipo.FieldName = "descricaotipo"
        Me.coldescricaotipo.Name = "coldescricaotipo"
        Me.coldescricaotipo.Visible = True
        Me.coldescricaotipo.VisibleIndex = 3
        Me.coldescricaotipo.Width = 110
        Me.coldescricaostatus.Caption = "Status"
        Me.coldescricaostatus.FieldName = "descricaostatus"
        Me.coldescricaostatus.Name = "coldescricaostatus"
        Me.coldescricaostatus.Visible = True
        Me.coldescricaostatus.VisibleIndex = 4
        Me.coldescricaostatus.Width = 90
        Me.colnomeusuario.Caption = "Usuário"
        Me.colnomeusuario.FieldName = "nomeusuario"
        Me.colnomeusuario.Name = "colnomeusuario"
        Me.colnomeusuario.Visible = True
        Me.colnomeusuario.VisibleIndex = 5
        Me.colnomeusuario.Width = 90
        Me.colhistorico.Caption = "Histórico"
        Me.colhistorico.FieldName = "historico"
        Me.colhistorico.Name = "colhistorico"
        Me.colhistorico.Visible = True
        Me.colhistorico.VisibleIndex = 6
        Me.colhistorico.Width = 280
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldata, Me.colhora, Me.colnomecliente, Me.coldescricaotipo, Me.coldescricaostatus, Me.colnomeusuario, Me.colhistorico})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.cmdAlterar.Location = New System.Drawing.Point(12, 446)
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Size = New System.Drawing.Size(55, 60)
        Me.cmdAlterar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdAlterar.Text = "Alterar"
        Me.cmdAlterar.Image = My.Resources.Resources.Alterar
        Me.cmdAlterar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(73, 446)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdExcluir.Text = "Excluir"
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(134, 446)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(200, 474)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Location = New System.Drawing.Point(733, 446)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 520)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.cmdExcluir)
        Me.Controls.Add(Me.cmdAlterar)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.lblCliente)
        Me.MinimizeBox = False
        Me.Name = "frmAtendimentosCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Atendimentos ao Cliente"
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtendimentoclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsDevClientes As CydeVel.dsDevClientes
    Friend WithEvents AtendimentoclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldata As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomecliente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricaotipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricaostatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomeusuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhistorico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
