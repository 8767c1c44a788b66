<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFaturas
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
        Me.DsetFinanceiroProposta = New CydeVel.dsetFinanceiroProposta
        Me.FaturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldtlancamento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colqtdparcelas = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcomissao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colobsfatura = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetFinanceiroProposta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FaturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetFinanceiroProposta.DataSetName = "dsetFinanceiroProposta"
        Me.DsetFinanceiroProposta.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.FaturasBindingSource.DataMember = "faturas"
        Me.FaturasBindingSource.DataSource = Me.DsetFinanceiroProposta
        Me.coldtlancamento.Caption = "Lançamento"
        Me.coldtlancamento.FieldName = "dtlancamento"
        Me.coldtlancamento.Name = "coldtlancamento"
        Me.coldtlancamento.OptionsColumn.AllowEdit = False
        Me.coldtlancamento.Visible = True
        Me.coldtlancamento.VisibleIndex = 0
        Me.coldtlancamento.Width = 90
        Me.colqtdparcelas.Caption = "Parcelas"
        Me.colqtdparcelas.FieldName = "qtdparcelas"
        Me.colqtdparcelas.Name = "colqtdparcelas"
        Me.colqtdparcelas.OptionsColumn.AllowEdit = False
        Me.colqtdparcelas.Visible = True
        Me.colqtdparcelas.VisibleIndex = 1
        Me.colqtdparcelas.Width = 60
        Me.colvalor.Caption = "Valor"
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowEdit = False
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 2
        Me.colvalor.Width = 90
        Me.colcomissao.Caption = "Comissão"
        Me.colcomissao.FieldName = "comissao"
        Me.colcomissao.Name = "colcomissao"
        Me.colcomissao.OptionsColumn.AllowEdit = False
        Me.colcomissao.Visible = True
        Me.colcomissao.VisibleIndex = 3
        Me.colcomissao.Width = 90
        Me.colobsfatura.Caption = "Obs."
        Me.colobsfatura.FieldName = "obsfatura"
        Me.colobsfatura.Name = "colobsfatura"
        Me.colobsfatura.OptionsColumn.AllowEdit = False
        Me.colobsfatura.Visible = True
        Me.colobsfatura.VisibleIndex = 4
        Me.colobsfatura.Width = 200
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(550, 320)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtlancamento, Me.colqtdparcelas, Me.colvalor, Me.colcomissao, Me.colobsfatura})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridControl1.DataSource = Me.FaturasBindingSource
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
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
        Me.cmdVoltar.Location = New System.Drawing.Point(499, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.PanelControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdIncluir, Me.cmdAlterar, Me.cmdExcluir, Me.pctHelp, Me.cmdVoltar})
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(560, 70)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 400)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridControl1, Me.PanelControl2})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFaturas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seguro - Faturas"
        CType(Me.DsetFinanceiroProposta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FaturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetFinanceiroProposta As CydeVel.dsetFinanceiroProposta
    Friend WithEvents FaturasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtlancamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqtdparcelas As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobsfatura As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
