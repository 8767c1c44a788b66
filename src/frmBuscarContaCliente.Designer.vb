<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarContaCliente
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
        Me.DsetCliente = New CydeVel.dsetCliente
        Me.ContasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CartoesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContasdoclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.contasdoclienteTableAdapter
        Me.CartoesclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.cartoesclienteTableAdapter
        Me.ClientesTableAdapter = New CydeVel.dsetClienteTableAdapters.clientesTableAdapter
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colbanco = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colagencia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colconta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcpf = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colcnpj = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colbandeira = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colncartao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalidade = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCliente = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CartoesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetCliente.DataSetName = "dsetCliente"
        Me.DsetCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ContasBindingSource.DataMember = "contasdocliente"
        Me.ContasBindingSource.DataSource = Me.DsetCliente
        Me.CartoesBindingSource.DataMember = "cartoescliente"
        Me.CartoesBindingSource.DataSource = Me.DsetCliente
        Me.ContasdoclienteTableAdapter.ClearBeforeFill = True
        Me.CartoesclienteTableAdapter.ClearBeforeFill = True
        Me.ClientesTableAdapter.ClearBeforeFill = True
        Me.lblCliente.Location = New System.Drawing.Point(5, 8)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Text = ""
        Me.colbanco.Caption = "Banco"
        Me.colbanco.FieldName = "descricao"
        Me.colbanco.Name = "colbanco"
        Me.colbanco.OptionsColumn.AllowEdit = False
        Me.colbanco.Visible = True
        Me.colbanco.VisibleIndex = 0
        Me.colbanco.Width = 150
        Me.colagencia.Caption = "Agência"
        Me.colagencia.FieldName = "agencia"
        Me.colagencia.Name = "colagencia"
        Me.colagencia.OptionsColumn.AllowEdit = False
        Me.colagencia.Visible = True
        Me.colagencia.VisibleIndex = 1
        Me.colagencia.Width = 70
        Me.colconta.Caption = "Conta"
        Me.colconta.FieldName = "conta"
        Me.colconta.Name = "colconta"
        Me.colconta.OptionsColumn.AllowEdit = False
        Me.colconta.Visible = True
        Me.colconta.VisibleIndex = 2
        Me.colconta.Width = 100
        Me.colcpf.Caption = "CPF"
        Me.colcpf.FieldName = "cpf"
        Me.colcpf.Name = "colcpf"
        Me.colcpf.OptionsColumn.AllowEdit = False
        Me.colcpf.Visible = True
        Me.colcpf.VisibleIndex = 3
        Me.colcpf.Width = 100
        Me.colcnpj.Caption = "CNPJ"
        Me.colcnpj.FieldName = "cnpj"
        Me.colcnpj.Name = "colcnpj"
        Me.colcnpj.OptionsColumn.AllowEdit = False
        Me.colcnpj.Visible = True
        Me.colcnpj.VisibleIndex = 4
        Me.colcnpj.Width = 110
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(5, 28)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(550, 257)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colbanco, Me.colagencia, Me.colconta, Me.colcpf, Me.colcnpj})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridControl1.DataSource = Me.ContasBindingSource
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.colbandeira.Caption = "Bandeira"
        Me.colbandeira.FieldName = "descricao"
        Me.colbandeira.Name = "colbandeira"
        Me.colbandeira.OptionsColumn.AllowEdit = False
        Me.colbandeira.Visible = True
        Me.colbandeira.VisibleIndex = 0
        Me.colbandeira.Width = 150
        Me.colncartao.Caption = "Cartão"
        Me.colncartao.FieldName = "ncartao"
        Me.colncartao.Name = "colncartao"
        Me.colncartao.OptionsColumn.AllowEdit = False
        Me.colncartao.Visible = True
        Me.colncartao.VisibleIndex = 1
        Me.colncartao.Width = 150
        Me.colvalidade.Caption = "Validade"
        Me.colvalidade.FieldName = "validade"
        Me.colvalidade.Name = "colvalidade"
        Me.colvalidade.OptionsColumn.AllowEdit = False
        Me.colvalidade.Visible = True
        Me.colvalidade.VisibleIndex = 2
        Me.colvalidade.Width = 70
        Me.colobs.Caption = "Obs."
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.OptionsColumn.AllowEdit = False
        Me.colobs.Visible = True
        Me.colobs.VisibleIndex = 3
        Me.colobs.Width = 150
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.Location = New System.Drawing.Point(5, 28)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(550, 257)
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colbandeira, Me.colncartao, Me.colvalidade, Me.colobs})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridControl2.DataSource = Me.CartoesBindingSource
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.cmdOk.Image = My.Resources.Resources.OK32
        Me.cmdOk.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdOk.Location = New System.Drawing.Point(5, 5)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(55, 60)
        Me.cmdOk.Text = "Confirmar"
        Me.cmdCliente.Image = My.Resources.Resources.Pessoa32
        Me.cmdCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCliente.Location = New System.Drawing.Point(66, 5)
        Me.cmdCliente.Name = "cmdCliente"
        Me.cmdCliente.Size = New System.Drawing.Size(55, 60)
        Me.cmdCliente.Text = "Cliente"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(127, 28)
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
        Me.PanelControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdOk, Me.cmdCliente, Me.pctHelp, Me.cmdVoltar})
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(560, 70)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblCliente, Me.GridControl1, Me.GridControl2, Me.PanelControl2})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuscarContaCliente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Busca Cartão/Conta Corrente"
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CartoesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetCliente As CydeVel.dsetCliente
    Friend WithEvents ContasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CartoesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContasdoclienteTableAdapter As CydeVel.dsetClienteTableAdapters.contasdoclienteTableAdapter
    Friend WithEvents CartoesclienteTableAdapter As CydeVel.dsetClienteTableAdapters.cartoesclienteTableAdapter
    Friend WithEvents ClientesTableAdapter As CydeVel.dsetClienteTableAdapters.clientesTableAdapter
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colbanco As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colagencia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colconta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcpf As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcnpj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colbandeira As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colncartao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalidade As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
