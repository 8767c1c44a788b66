<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProducaoRamo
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
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colndocumentos = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpremio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colppremio = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcomissao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colmediacomissao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Label1 = New System.Windows.Forms.Label
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.lblTotal = New System.Windows.Forms.Label
        Me.cmbData = New System.Windows.Forms.ComboBox
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        Me.BindingSource1.DataMember = "producao"
        Me.BindingSource1.DataSource = Me.DsRenovacoes
        Me.GridControl1.MainView = Me.GridView1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colndocumentos, Me.colpremio, Me.colppremio, Me.colcomissao, Me.colmediacomissao})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.coldescricao.Caption = "Descrição"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 220
        Me.colndocumentos.Caption = "Documentos"
        Me.colndocumentos.FieldName = "ndocumentos"
        Me.colndocumentos.Name = "colndocumentos"
        Me.colndocumentos.Visible = True
        Me.colndocumentos.VisibleIndex = 1
        Me.colndocumentos.Width = 80
        Me.colpremio.Caption = "Prêmio Líquido"
        Me.colpremio.FieldName = "premio"
        Me.colpremio.Name = "colpremio"
        Me.colpremio.Visible = True
        Me.colpremio.VisibleIndex = 2
        Me.colpremio.Width = 110
        Me.colppremio.Caption = "% Prêmio"
        Me.colppremio.FieldName = "ppremio"
        Me.colppremio.Name = "colppremio"
        Me.colppremio.Visible = True
        Me.colppremio.VisibleIndex = 3
        Me.colppremio.Width = 70
        Me.colcomissao.Caption = "Comissão"
        Me.colcomissao.FieldName = "comissao"
        Me.colcomissao.Name = "colcomissao"
        Me.colcomissao.Visible = True
        Me.colcomissao.VisibleIndex = 4
        Me.colcomissao.Width = 110
        Me.colmediacomissao.Caption = "% Médio Comissão"
        Me.colmediacomissao.FieldName = "mediacomissao"
        Me.colmediacomissao.Name = "colmediacomissao"
        Me.colmediacomissao.Visible = True
        Me.colmediacomissao.VisibleIndex = 5
        Me.colmediacomissao.Width = 90
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.dteInicio)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.dteFinal)
        Me.PanelControl1.Controls.Add(Me.lblTotal)
        Me.PanelControl1.Controls.Add(Me.cmbData)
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
        Me.cmbData.Location = New System.Drawing.Point(220, 25)
        Me.cmbData.Name = "cmbData"
        Me.cmbData.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbData.Size = New System.Drawing.Size(130, 22)
        Me.cmbData.TabIndex = 2
        Me.cmbData.Items.AddRange(New Object() {"Data de Emissão", "Início de Vigência"})
        Me.PanelControl2.Controls.Add(Me.cmdFiltrar)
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
        Me.cmdImprimir.Location = New System.Drawing.Point(66, 5)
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
        Me.pctHelp.Location = New System.Drawing.Point(127, 33)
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
        Me.Name = "frmProducaoRamo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Produção por Ramo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsRenovacoes As CydeVel.dsRenovacoes
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colndocumentos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpremio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colppremio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcomissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmediacomissao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents cmbData As System.Windows.Forms.ComboBox
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
