<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClientesFones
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colclientes_nome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltelefone = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao_status = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprodutores_nome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(776, 400)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.colclientes_nome.Caption = "Cliente"
        Me.colclientes_nome.FieldName = "clientes_nome"
        Me.colclientes_nome.Name = "colclientes_nome"
        Me.colclientes_nome.Visible = True
        Me.colclientes_nome.VisibleIndex = 0
        Me.colclientes_nome.Width = 250
        Me.coldescricao.Caption = "Tipo"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 1
        Me.coldescricao.Width = 90
        Me.coltelefone.Caption = "Telefone"
        Me.coltelefone.FieldName = "telefone"
        Me.coltelefone.Name = "coltelefone"
        Me.coltelefone.Visible = True
        Me.coltelefone.VisibleIndex = 2
        Me.coltelefone.Width = 130
        Me.colobs.Caption = "Obs"
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.Visible = True
        Me.colobs.VisibleIndex = 3
        Me.colobs.Width = 140
        Me.coldescricao_status.Caption = "Status"
        Me.coldescricao_status.FieldName = "descricao_status"
        Me.coldescricao_status.Name = "coldescricao_status"
        Me.coldescricao_status.Visible = True
        Me.coldescricao_status.VisibleIndex = 4
        Me.coldescricao_status.Width = 80
        Me.colprodutores_nome.Caption = "Produtor"
        Me.colprodutores_nome.FieldName = "produtores_nome"
        Me.colprodutores_nome.Name = "colprodutores_nome"
        Me.colprodutores_nome.Visible = True
        Me.colprodutores_nome.VisibleIndex = 5
        Me.colprodutores_nome.Width = 90
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colclientes_nome, Me.coldescricao, Me.coltelefone, Me.colobs, Me.coldescricao_status, Me.colprodutores_nome})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.cmdImprimir.Location = New System.Drawing.Point(12, 422)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(80, 450)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Location = New System.Drawing.Point(733, 422)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 494)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.GridControl1)
        Me.MinimizeBox = False
        Me.Name = "frmClientesFones"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Clientes/Fones"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colclientes_nome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltelefone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutores_nome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
