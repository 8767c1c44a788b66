<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaPendencia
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
        Me.DsetPendencia = New CydeVel.dsetPendencia
        Me.PenPedidoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PenHistoricoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldatapedido = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colhorapedido = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnomeremetente = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnomedestinatario = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescrtipopendencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldataresolucao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colhdatahistorico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colhhorahistorico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colhnomeusuario = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colhdescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdHistorico = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEditar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetPendencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PenPedidoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PenHistoricoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsetPendencia.DataSetName = "dsetPendencia"
        Me.DsetPendencia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.PenPedidoBindingSource.DataMember = "pen_pedido"
        Me.PenPedidoBindingSource.DataSource = Me.DsetPendencia
        Me.PenHistoricoBindingSource.DataMember = "pen_historico"
        Me.PenHistoricoBindingSource.DataSource = Me.DsetPendencia
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(776, 260)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.PenPedidoBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.coldatapedido.Caption = "Data"
        Me.coldatapedido.FieldName = "datapedido"
        Me.coldatapedido.Name = "coldatapedido"
        Me.coldatapedido.Visible = True
        Me.coldatapedido.VisibleIndex = 0
        Me.coldatapedido.Width = 75
        Me.colhorapedido.Caption = "Hora"
        Me.colhorapedido.FieldName = "horapedido"
        Me.colhorapedido.Name = "colhorapedido"
        Me.colhorapedido.Visible = True
        Me.colhorapedido.VisibleIndex = 1
        Me.colhorapedido.Width = 45
        Me.colnomeremetente.Caption = "Remetente"
        Me.colnomeremetente.FieldName = "nomeremetente"
        Me.colnomeremetente.Name = "colnomeremetente"
        Me.colnomeremetente.Visible = True
        Me.colnomeremetente.VisibleIndex = 2
        Me.colnomeremetente.Width = 100
        Me.colnomedestinatario.Caption = "Destinatário"
        Me.colnomedestinatario.FieldName = "nomedestinatario"
        Me.colnomedestinatario.Name = "colnomedestinatario"
        Me.colnomedestinatario.Visible = True
        Me.colnomedestinatario.VisibleIndex = 3
        Me.colnomedestinatario.Width = 100
        Me.coldescrtipopendencia.Caption = "Tipo"
        Me.coldescrtipopendencia.FieldName = "descrtipopendencia"
        Me.coldescrtipopendencia.Name = "coldescrtipopendencia"
        Me.coldescrtipopendencia.Visible = True
        Me.coldescrtipopendencia.VisibleIndex = 4
        Me.coldescrtipopendencia.Width = 110
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 5
        Me.coldescricao.Width = 250
        Me.coldataresolucao.Caption = "Resolver até"
        Me.coldataresolucao.FieldName = "dataresolucao"
        Me.coldataresolucao.Name = "coldataresolucao"
        Me.coldataresolucao.Visible = True
        Me.coldataresolucao.VisibleIndex = 6
        Me.coldataresolucao.Width = 80
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldatapedido, Me.colhorapedido, Me.colnomeremetente, Me.colnomedestinatario, Me.coldescrtipopendencia, Me.coldescricao, Me.coldataresolucao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.LabelControl1.Location = New System.Drawing.Point(12, 280)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Histórico"
        Me.GridControl2.Location = New System.Drawing.Point(12, 298)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(776, 180)
        Me.GridControl2.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.PenHistoricoBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.colhdatahistorico.Caption = "Data"
        Me.colhdatahistorico.FieldName = "datahistorico"
        Me.colhdatahistorico.Name = "colhdatahistorico"
        Me.colhdatahistorico.Visible = True
        Me.colhdatahistorico.VisibleIndex = 0
        Me.colhdatahistorico.Width = 75
        Me.colhhorahistorico.Caption = "Hora"
        Me.colhhorahistorico.FieldName = "horahistorico"
        Me.colhhorahistorico.Name = "colhhorahistorico"
        Me.colhhorahistorico.Visible = True
        Me.colhhorahistorico.VisibleIndex = 1
        Me.colhhorahistorico.Width = 45
        Me.colhnomeusuario.Caption = "Usuário"
        Me.colhnomeusuario.FieldName = "nomeusuario"
        Me.colhnomeusuario.Name = "colhnomeusuario"
        Me.colhnomeusuario.Visible = True
        Me.colhnomeusuario.VisibleIndex = 2
        Me.colhnomeusuario.Width = 100
        Me.colhdescricao.Caption = "Histórico"
        Me.colhdescricao.FieldName = "descricao"
        Me.colhdescricao.Name = "colhdescricao"
        Me.colhdescricao.Visible = True
        Me.colhdescricao.VisibleIndex = 3
        Me.colhdescricao.Width = 500
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colhdatahistorico, Me.colhhorahistorico, Me.colhnomeusuario, Me.colhdescricao})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.cmdHistorico.Location = New System.Drawing.Point(12, 488)
        Me.cmdHistorico.Name = "cmdHistorico"
        Me.cmdHistorico.Size = New System.Drawing.Size(90, 60)
        Me.cmdHistorico.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdHistorico.Text = "Incluir Histórico"
        Me.cmdHistorico.Image = My.Resources.Resources.Incluir
        Me.cmdHistorico.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEditar.Location = New System.Drawing.Point(108, 488)
        Me.cmdEditar.Name = "cmdEditar"
        Me.cmdEditar.Size = New System.Drawing.Size(90, 60)
        Me.cmdEditar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdEditar.Text = "Editar Tópico"
        Me.cmdEditar.Image = My.Resources.Resources.Alterar
        Me.cmdEditar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(210, 516)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Location = New System.Drawing.Point(733, 488)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdEditar)
        Me.Controls.Add(Me.cmdHistorico)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.MinimizeBox = False
        Me.Name = "frmConsultaPendencia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pendências - Aguardando Retorno"
        CType(Me.DsetPendencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PenPedidoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PenHistoricoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsetPendencia As CydeVel.dsetPendencia
    Friend WithEvents PenPedidoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PenHistoricoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldatapedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhorapedido As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomeremetente As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnomedestinatario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescrtipopendencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldataresolucao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colhdatahistorico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhhorahistorico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhnomeusuario As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhdescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdHistorico As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEditar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
