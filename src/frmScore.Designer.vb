<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScore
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
        Me.ScoreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldtiniciovig = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldtfinalvig = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colramo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colseguradora = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colapolice = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprodutor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpremio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcomissao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsinistros = New DevExpress.XtraGrid.Columns.GridColumn
        Me.lblApolices = New DevExpress.XtraEditors.LabelControl
        Me.lblPremio = New DevExpress.XtraEditors.LabelControl
        Me.lblComissao = New DevExpress.XtraEditors.LabelControl
        Me.lblSinistros = New DevExpress.XtraEditors.LabelControl
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScoreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsDevClientes.DataSetName = "dsDevClientes"
        Me.DsDevClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ScoreBindingSource.DataMember = "score"
        Me.ScoreBindingSource.DataSource = Me.DsDevClientes
        Me.lblCliente.Location = New System.Drawing.Point(12, 12)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Text = "Cliente"
        Me.GridControl1.Location = New System.Drawing.Point(12, 34)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(776, 340)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.ScoreBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.coldtiniciovig.Caption = "Início Vig."
        Me.coldtiniciovig.FieldName = "dtiniciovig"
        Me.coldtiniciovig.Name = "coldtiniciovig"
        Me.coldtiniciovig.Visible = True
        Me.coldtiniciovig.VisibleIndex = 0
        Me.coldtiniciovig.Width = 75
        Me.coldtfinalvig.Caption = "Final Vig."
        Me.coldtfinalvig.FieldName = "dtfinalvig"
        Me.coldtfinalvig.Name = "coldtfinalvig"
        Me.coldtfinalvig.Visible = True
        Me.coldtfinalvig.VisibleIndex = 1
        Me.coldtfinalvig.Width = 75
        Me.colramo.Caption = "Ramo"
        Me.colramo.FieldName = "ramo"
        Me.colramo.Name = "colramo"
        Me.colramo.Visible = True
        Me.colramo.VisibleIndex = 2
        Me.colramo.Width = 100
        Me.colseguradora.Caption = "Seguradora"
        Me.colseguradora.FieldName = "seguradora"
        Me.colseguradora.Name = "colseguradora"
        Me.colseguradora.Visible = True
        Me.colseguradora.VisibleIndex = 3
        Me.colseguradora.Width = 110
        Me.colapolice.Caption = "Apólice"
        Me.colapolice.FieldName = "apolice"
        Me.colapolice.Name = "colapolice"
        Me.colapolice.Visible = True
        Me.colapolice.VisibleIndex = 4
        Me.colapolice.Width = 100
        Me.coldescricao.Caption = "Tipo"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 5
        Me.coldescricao.Width = 80
        Me.colprodutor.Caption = "Produtor"
        Me.colprodutor.FieldName = "produtor"
        Me.colprodutor.Name = "colprodutor"
        Me.colprodutor.Visible = True
        Me.colprodutor.VisibleIndex = 6
        Me.colprodutor.Width = 90
        Me.colpremio.Caption = "Prêmio"
        Me.colpremio.FieldName = "premio"
        Me.colpremio.Name = "colpremio"
        Me.colpremio.Visible = True
        Me.colpremio.VisibleIndex = 7
        Me.colpremio.Width = 80
        Me.colcomissao.Caption = "Comissão"
        Me.colcomissao.FieldName = "comissao"
        Me.colcomissao.Name = "colcomissao"
        Me.colcomissao.Visible = True
        Me.colcomissao.VisibleIndex = 8
        Me.colcomissao.Width = 75
        Me.colsinistros.Caption = "Sinistros"
        Me.colsinistros.FieldName = "sinistros"
        Me.colsinistros.Name = "colsinistros"
        Me.colsinistros.Visible = True
        Me.colsinistros.VisibleIndex = 9
        Me.colsinistros.Width = 60
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldtiniciovig, Me.coldtfinalvig, Me.colramo, Me.colseguradora, Me.colapolice, Me.coldescricao, Me.colprodutor, Me.colpremio, Me.colcomissao, Me.colsinistros})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.lblApolices.Location = New System.Drawing.Point(12, 384)
        Me.lblApolices.Name = "lblApolices"
        Me.lblApolices.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lblApolices.Text = "Seguros:"
        Me.lblPremio.Location = New System.Drawing.Point(160, 384)
        Me.lblPremio.Name = "lblPremio"
        Me.lblPremio.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lblPremio.Text = "Prêmio total:"
        Me.lblComissao.Location = New System.Drawing.Point(360, 384)
        Me.lblComissao.Name = "lblComissao"
        Me.lblComissao.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lblComissao.Text = "Comissão total:"
        Me.lblSinistros.Location = New System.Drawing.Point(560, 384)
        Me.lblSinistros.Name = "lblSinistros"
        Me.lblSinistros.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.lblSinistros.Text = "Sinistros:"
        Me.cmdImprimir.Location = New System.Drawing.Point(12, 426)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(80, 454)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Location = New System.Drawing.Point(733, 426)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.lblSinistros)
        Me.Controls.Add(Me.lblComissao)
        Me.Controls.Add(Me.lblPremio)
        Me.Controls.Add(Me.lblApolices)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.lblCliente)
        Me.MinimizeBox = False
        Me.Name = "frmScore"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Score do Cliente"
        CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScoreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsDevClientes As CydeVel.dsDevClientes
    Friend WithEvents ScoreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldtiniciovig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtfinalvig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colramo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colseguradora As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colapolice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpremio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsinistros As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblApolices As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPremio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblComissao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSinistros As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
