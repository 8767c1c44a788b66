<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParcelasCliente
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
        Me.DsRenovacoes = New CydeVel.dsRenovacoes
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colvencimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colparcela = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpagamento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colforma = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsegurado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colramo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprodutor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.lblTotal = New System.Windows.Forms.Label
        Me.chkAberto = New System.Windows.Forms.CheckBox
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBaixar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEstornar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        Me.BindingSource1.DataMember = "parcelascliente"
        Me.BindingSource1.DataSource = Me.DsRenovacoes
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colvencimento, Me.colvalor, Me.colparcela, Me.colpagamento, Me.colforma, Me.colsegurado, Me.colramo, Me.coldescricao, Me.colprodutor})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.colvencimento.Caption = "Vencimento"
        Me.colvencimento.FieldName = "vencimento"
        Me.colvencimento.Name = "colvencimento"
        Me.colvencimento.Visible = True
        Me.colvencimento.VisibleIndex = 0
        Me.colvencimento.Width = 75
        Me.colvalor.Caption = "Valor"
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 1
        Me.colvalor.Width = 75
        Me.colparcela.Caption = "Parcela"
        Me.colparcela.FieldName = "parcela"
        Me.colparcela.Name = "colparcela"
        Me.colparcela.Visible = True
        Me.colparcela.VisibleIndex = 2
        Me.colparcela.Width = 50
        Me.colpagamento.Caption = "Pagamento"
        Me.colpagamento.FieldName = "pagamento"
        Me.colpagamento.Name = "colpagamento"
        Me.colpagamento.Visible = True
        Me.colpagamento.VisibleIndex = 3
        Me.colpagamento.Width = 75
        Me.colforma.Caption = "Forma"
        Me.colforma.FieldName = "forma"
        Me.colforma.Name = "colforma"
        Me.colforma.Visible = True
        Me.colforma.VisibleIndex = 4
        Me.colforma.Width = 100
        Me.colsegurado.Caption = "Segurado"
        Me.colsegurado.FieldName = "segurado"
        Me.colsegurado.Name = "colsegurado"
        Me.colsegurado.Visible = True
        Me.colsegurado.VisibleIndex = 5
        Me.colsegurado.Width = 170
        Me.colramo.Caption = "Ramo"
        Me.colramo.FieldName = "ramo"
        Me.colramo.Name = "colramo"
        Me.colramo.Visible = True
        Me.colramo.VisibleIndex = 6
        Me.colramo.Width = 100
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 7
        Me.coldescricao.Width = 150
        Me.colprodutor.Caption = "Produtor"
        Me.colprodutor.FieldName = "produtor"
        Me.colprodutor.Name = "colprodutor"
        Me.colprodutor.Visible = True
        Me.colprodutor.VisibleIndex = 8
        Me.colprodutor.Width = 110
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.dteInicio)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.dteFinal)
        Me.PanelControl1.Controls.Add(Me.lblTotal)
        Me.PanelControl1.Controls.Add(Me.chkAberto)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(700, 55)
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Período"
        Me.dteInicio.Location = New System.Drawing.Point(10, 25)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Size = New System.Drawing.Size(90, 20)
        Me.dteInicio.TabIndex = 0
        Me.Label2.Location = New System.Drawing.Point(105, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "a"
        Me.dteFinal.Location = New System.Drawing.Point(120, 25)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Size = New System.Drawing.Size(90, 20)
        Me.dteFinal.TabIndex = 1
        Me.lblTotal.Location = New System.Drawing.Point(480, 28)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Text = ""
        Me.chkAberto.Location = New System.Drawing.Point(220, 27)
        Me.chkAberto.Name = "chkAberto"
        Me.chkAberto.AutoSize = True
        Me.chkAberto.TabIndex = 2
        Me.chkAberto.Text = "Somente em aberto"
        Me.PanelControl2.Controls.Add(Me.cmdFiltrar)
        Me.PanelControl2.Controls.Add(Me.cmdBaixar)
        Me.PanelControl2.Controls.Add(Me.cmdEstornar)
        Me.PanelControl2.Controls.Add(Me.cmdImprimir)
        Me.PanelControl2.Controls.Add(Me.cmdVoltar)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(700, 70)
        Me.cmdFiltrar.Location = New System.Drawing.Point(5, 5)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Image = My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltrar.Size = New System.Drawing.Size(55, 60)
        Me.cmdFiltrar.Text = "Filtrar"
        Me.cmdBaixar.Location = New System.Drawing.Point(66, 5)
        Me.cmdBaixar.Name = "cmdBaixar"
        Me.cmdBaixar.Size = New System.Drawing.Size(55, 60)
        Me.cmdBaixar.Text = "Pagamento"
        Me.cmdEstornar.Location = New System.Drawing.Point(127, 5)
        Me.cmdEstornar.Name = "cmdEstornar"
        Me.cmdEstornar.Size = New System.Drawing.Size(55, 60)
        Me.cmdEstornar.Text = "Estornar"
        Me.cmdImprimir.Location = New System.Drawing.Point(188, 5)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdVoltar.Location = New System.Drawing.Point(639, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Location = New System.Drawing.Point(249, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(700, 450)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmParcelasCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Controle de Parcelas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsRenovacoes As CydeVel.dsRenovacoes
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparcela As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpagamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colforma As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsegurado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colramo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprodutor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents chkAberto As System.Windows.Forms.CheckBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBaixar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEstornar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
