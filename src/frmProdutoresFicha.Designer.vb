<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProdutoresFicha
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
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtNome = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.txtNomeCompleto = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.cmbPessoa = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.txtCPF = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.txtCNPJ = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.calPorcentagem = New DevExpress.XtraEditors.CalcEdit
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.memObs = New DevExpress.XtraEditors.MemoEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colunb_check = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colTIPOENDERECO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colendereco_completo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.EnderecosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdIncluirEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTIPOTELEFONE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltelefone = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colobs = New DevExpress.XtraGrid.Columns.GridColumn
        Me.FonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdIncluirTelefone = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarTelefone = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirTelefone = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colunb_check1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colTIPOINTERNET = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colinternet = New DevExpress.XtraGrid.Columns.GridColumn
        Me.InternetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdIncluirInternet = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarInternet = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirInternet = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnderecosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InternetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.GroupControl4.SuspendLayout()
        Me.GroupControl5.SuspendLayout()
        Me.GroupControl6.SuspendLayout()
        Me.GroupControl7.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Size = New System.Drawing.Size(960, 380)
        Me.PanelControl2.Name = "PanelControl2"
        Me.GroupControl1.Text = "Nome"
        Me.GroupControl1.Size = New System.Drawing.Size(170, 50)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(5, 24)
        Me.txtNome.Size = New System.Drawing.Size(160, 20)
        Me.txtNome.Properties.MaxLength = 20
        Me.txtNome.Name = "txtNome"
        Me.GroupControl2.Text = "Nome Completo"
        Me.GroupControl2.Size = New System.Drawing.Size(295, 50)
        Me.GroupControl2.Location = New System.Drawing.Point(180, 5)
        Me.GroupControl2.Name = "GroupControl2"
        Me.txtNomeCompleto.EnterMoveNextControl = True
        Me.txtNomeCompleto.Location = New System.Drawing.Point(5, 24)
        Me.txtNomeCompleto.Size = New System.Drawing.Size(285, 20)
        Me.txtNomeCompleto.Properties.MaxLength = 50
        Me.txtNomeCompleto.Name = "txtNomeCompleto"
        Me.GroupControl3.Text = "Pessoa"
        Me.GroupControl3.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 60)
        Me.GroupControl3.Name = "GroupControl3"
        Me.cmbPessoa.Location = New System.Drawing.Point(5, 24)
        Me.cmbPessoa.Size = New System.Drawing.Size(100, 20)
        Me.cmbPessoa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPessoa.Properties.Items.AddRange(New Object() {"FÍSICA", "JURÍDICA"})
        Me.cmbPessoa.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPessoa.Name = "cmbPessoa"
        Me.GroupControl4.Text = "CPF"
        Me.GroupControl4.Size = New System.Drawing.Size(130, 50)
        Me.GroupControl4.Location = New System.Drawing.Point(120, 60)
        Me.GroupControl4.Name = "GroupControl4"
        Me.txtCPF.EnterMoveNextControl = True
        Me.txtCPF.Location = New System.Drawing.Point(5, 24)
        Me.txtCPF.Size = New System.Drawing.Size(120, 20)
        Me.txtCPF.Properties.MaxLength = 14
        Me.txtCPF.Name = "txtCPF"
        Me.GroupControl5.Text = "CNPJ"
        Me.GroupControl5.Size = New System.Drawing.Size(135, 50)
        Me.GroupControl5.Location = New System.Drawing.Point(255, 60)
        Me.GroupControl5.Name = "GroupControl5"
        Me.txtCNPJ.EnterMoveNextControl = True
        Me.txtCNPJ.Location = New System.Drawing.Point(5, 24)
        Me.txtCNPJ.Size = New System.Drawing.Size(125, 20)
        Me.txtCNPJ.Properties.MaxLength = 18
        Me.txtCNPJ.Name = "txtCNPJ"
        Me.GroupControl6.Text = "% Comissão"
        Me.GroupControl6.Size = New System.Drawing.Size(80, 50)
        Me.GroupControl6.Location = New System.Drawing.Point(395, 60)
        Me.GroupControl6.Name = "GroupControl6"
        Me.calPorcentagem.Location = New System.Drawing.Point(5, 24)
        Me.calPorcentagem.Size = New System.Drawing.Size(70, 20)
        Me.calPorcentagem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPorcentagem.Properties.Precision = 2
        Me.calPorcentagem.Name = "calPorcentagem"
        Me.GroupControl7.Text = "Observações"
        Me.GroupControl7.Size = New System.Drawing.Size(470, 165)
        Me.GroupControl7.Location = New System.Drawing.Point(5, 115)
        Me.GroupControl7.Name = "GroupControl7"
        Me.memObs.Location = New System.Drawing.Point(5, 24)
        Me.memObs.Size = New System.Drawing.Size(460, 136)
        Me.memObs.Name = "memObs"
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Size = New System.Drawing.Size(960, 70)
        Me.PanelControl1.Name = "PanelControl1"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Text = "Confirma"
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(70, 28)
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Name = "pctHelp"
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(897, 5)
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Text = "Cancela"
        Me.cmdCancela.Name = "cmdCancela"
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.GroupControl1.Controls.Add(Me.txtNome)
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.GroupControl2.Controls.Add(Me.txtNomeCompleto)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl3.Controls.Add(Me.cmbPessoa)
        Me.PanelControl2.Controls.Add(Me.GroupControl4)
        Me.GroupControl4.Controls.Add(Me.txtCPF)
        Me.PanelControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl5.Controls.Add(Me.txtCNPJ)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.GroupControl6.Controls.Add(Me.calPorcentagem)
        Me.PanelControl2.Controls.Add(Me.GroupControl7)
        Me.GroupControl7.Controls.Add(Me.memObs)
        Me.PanelControl1.Controls.Add(Me.cmdConfirma)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.GroupControl8.Text = "Endereços"
        Me.GroupControl8.Size = New System.Drawing.Size(475, 120)
        Me.GroupControl8.Location = New System.Drawing.Point(480, 5)
        Me.GroupControl8.Name = "GroupControl8"
        Me.EnderecosBindingSource.DataMember = "enderecosprodutor"
        Me.EnderecosBindingSource.DataSource = Me.DsetCadastro
        Me.GridControl1.Location = New System.Drawing.Point(5, 24)
        Me.GridControl1.Size = New System.Drawing.Size(405, 91)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.DataSource = Me.EnderecosBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.colunb_check.Caption = "Padrão"
        Me.colunb_check.FieldName = "unb_check"
        Me.colunb_check.Name = "colunb_check"
        Me.colunb_check.Visible = True
        Me.colunb_check.VisibleIndex = 0
        Me.colunb_check.Width = 50
        Me.colunb_check.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colTIPOENDERECO.Caption = "Tipo"
        Me.colTIPOENDERECO.FieldName = "TIPOENDERECO"
        Me.colTIPOENDERECO.Name = "colTIPOENDERECO"
        Me.colTIPOENDERECO.Visible = True
        Me.colTIPOENDERECO.VisibleIndex = 1
        Me.colTIPOENDERECO.Width = 90
        Me.colTIPOENDERECO.OptionsColumn.AllowEdit = False
        Me.colendereco_completo.Caption = "Endereço"
        Me.colendereco_completo.FieldName = "endereco_completo"
        Me.colendereco_completo.Name = "colendereco_completo"
        Me.colendereco_completo.Visible = True
        Me.colendereco_completo.VisibleIndex = 2
        Me.colendereco_completo.Width = 260
        Me.colendereco_completo.OptionsColumn.AllowEdit = False
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colunb_check, Me.colTIPOENDERECO, Me.colendereco_completo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.cmdIncluirEndereco.Location = New System.Drawing.Point(415, 24)
        Me.cmdIncluirEndereco.Size = New System.Drawing.Size(55, 28)
        Me.cmdIncluirEndereco.Text = "Incluir"
        Me.cmdIncluirEndereco.Name = "cmdIncluirEndereco"
        Me.cmdAlterarEndereco.Location = New System.Drawing.Point(415, 55)
        Me.cmdAlterarEndereco.Size = New System.Drawing.Size(55, 28)
        Me.cmdAlterarEndereco.Text = "Alterar"
        Me.cmdAlterarEndereco.Name = "cmdAlterarEndereco"
        Me.cmdExcluirEndereco.Location = New System.Drawing.Point(415, 86)
        Me.cmdExcluirEndereco.Size = New System.Drawing.Size(55, 28)
        Me.cmdExcluirEndereco.Text = "Excluir"
        Me.cmdExcluirEndereco.Name = "cmdExcluirEndereco"
        Me.PanelControl2.Controls.Add(Me.GroupControl8)
        Me.GroupControl8.Controls.Add(Me.GridControl1)
        Me.GroupControl8.Controls.Add(Me.cmdIncluirEndereco)
        Me.GroupControl8.Controls.Add(Me.cmdAlterarEndereco)
        Me.GroupControl8.Controls.Add(Me.cmdExcluirEndereco)
        Me.GroupControl9.Text = "Telefones"
        Me.GroupControl9.Size = New System.Drawing.Size(475, 120)
        Me.GroupControl9.Location = New System.Drawing.Point(480, 130)
        Me.GroupControl9.Name = "GroupControl9"
        Me.FonesBindingSource.DataMember = "fonesprodutor"
        Me.FonesBindingSource.DataSource = Me.DsetCadastro
        Me.GridControl2.Location = New System.Drawing.Point(5, 24)
        Me.GridControl2.Size = New System.Drawing.Size(405, 91)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.DataSource = Me.FonesBindingSource
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.colTIPOTELEFONE.Caption = "Tipo"
        Me.colTIPOTELEFONE.FieldName = "TIPOTELEFONE"
        Me.colTIPOTELEFONE.Name = "colTIPOTELEFONE"
        Me.colTIPOTELEFONE.Visible = True
        Me.colTIPOTELEFONE.VisibleIndex = 0
        Me.colTIPOTELEFONE.Width = 90
        Me.colTIPOTELEFONE.OptionsColumn.AllowEdit = False
        Me.coltelefone.Caption = "Telefone"
        Me.coltelefone.FieldName = "telefone"
        Me.coltelefone.Name = "coltelefone"
        Me.coltelefone.Visible = True
        Me.coltelefone.VisibleIndex = 1
        Me.coltelefone.Width = 150
        Me.coltelefone.OptionsColumn.AllowEdit = False
        Me.colobs.Caption = "Obs"
        Me.colobs.FieldName = "obs"
        Me.colobs.Name = "colobs"
        Me.colobs.Visible = True
        Me.colobs.VisibleIndex = 2
        Me.colobs.Width = 160
        Me.colobs.OptionsColumn.AllowEdit = False
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTIPOTELEFONE, Me.coltelefone, Me.colobs})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.cmdIncluirTelefone.Location = New System.Drawing.Point(415, 24)
        Me.cmdIncluirTelefone.Size = New System.Drawing.Size(55, 28)
        Me.cmdIncluirTelefone.Text = "Incluir"
        Me.cmdIncluirTelefone.Name = "cmdIncluirTelefone"
        Me.cmdAlterarTelefone.Location = New System.Drawing.Point(415, 55)
        Me.cmdAlterarTelefone.Size = New System.Drawing.Size(55, 28)
        Me.cmdAlterarTelefone.Text = "Alterar"
        Me.cmdAlterarTelefone.Name = "cmdAlterarTelefone"
        Me.cmdExcluirTelefone.Location = New System.Drawing.Point(415, 86)
        Me.cmdExcluirTelefone.Size = New System.Drawing.Size(55, 28)
        Me.cmdExcluirTelefone.Text = "Excluir"
        Me.cmdExcluirTelefone.Name = "cmdExcluirTelefone"
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.GroupControl9.Controls.Add(Me.GridControl2)
        Me.GroupControl9.Controls.Add(Me.cmdIncluirTelefone)
        Me.GroupControl9.Controls.Add(Me.cmdAlterarTelefone)
        Me.GroupControl9.Controls.Add(Me.cmdExcluirTelefone)
        Me.GroupControl10.Text = "Internet"
        Me.GroupControl10.Size = New System.Drawing.Size(475, 120)
        Me.GroupControl10.Location = New System.Drawing.Point(480, 255)
        Me.GroupControl10.Name = "GroupControl10"
        Me.InternetBindingSource.DataMember = "internetprodutor"
        Me.InternetBindingSource.DataSource = Me.DsetCadastro
        Me.GridControl3.Location = New System.Drawing.Point(5, 24)
        Me.GridControl3.Size = New System.Drawing.Size(405, 91)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.DataSource = Me.InternetBindingSource
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.colunb_check1.Caption = "Padrão"
        Me.colunb_check1.FieldName = "unb_check"
        Me.colunb_check1.Name = "colunb_check1"
        Me.colunb_check1.Visible = True
        Me.colunb_check1.VisibleIndex = 0
        Me.colunb_check1.Width = 50
        Me.colunb_check1.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.colTIPOINTERNET.Caption = "Tipo"
        Me.colTIPOINTERNET.FieldName = "TIPOINTERNET"
        Me.colTIPOINTERNET.Name = "colTIPOINTERNET"
        Me.colTIPOINTERNET.Visible = True
        Me.colTIPOINTERNET.VisibleIndex = 1
        Me.colTIPOINTERNET.Width = 90
        Me.colTIPOINTERNET.OptionsColumn.AllowEdit = False
        Me.colinternet.Caption = "Internet"
        Me.colinternet.FieldName = "internet"
        Me.colinternet.Name = "colinternet"
        Me.colinternet.Visible = True
        Me.colinternet.VisibleIndex = 2
        Me.colinternet.Width = 260
        Me.colinternet.OptionsColumn.AllowEdit = False
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colunb_check1, Me.colTIPOINTERNET, Me.colinternet})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.cmdIncluirInternet.Location = New System.Drawing.Point(415, 24)
        Me.cmdIncluirInternet.Size = New System.Drawing.Size(55, 28)
        Me.cmdIncluirInternet.Text = "Incluir"
        Me.cmdIncluirInternet.Name = "cmdIncluirInternet"
        Me.cmdAlterarInternet.Location = New System.Drawing.Point(415, 55)
        Me.cmdAlterarInternet.Size = New System.Drawing.Size(55, 28)
        Me.cmdAlterarInternet.Text = "Alterar"
        Me.cmdAlterarInternet.Name = "cmdAlterarInternet"
        Me.cmdExcluirInternet.Location = New System.Drawing.Point(415, 86)
        Me.cmdExcluirInternet.Size = New System.Drawing.Size(55, 28)
        Me.cmdExcluirInternet.Text = "Excluir"
        Me.cmdExcluirInternet.Name = "cmdExcluirInternet"
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.GroupControl10.Controls.Add(Me.GridControl3)
        Me.GroupControl10.Controls.Add(Me.cmdIncluirInternet)
        Me.GroupControl10.Controls.Add(Me.cmdAlterarInternet)
        Me.GroupControl10.Controls.Add(Me.cmdExcluirInternet)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 450)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProdutoresFicha"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Produtores - Ficha"
        Me.PanelControl2.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl7.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnderecosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InternetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNomeCompleto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbPessoa As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCPF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCNPJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calPorcentagem As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents memObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colunb_check As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colTIPOENDERECO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendereco_completo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EnderecosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmdIncluirEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterarEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluirEndereco As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTIPOTELEFONE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltelefone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colobs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmdIncluirTelefone As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterarTelefone As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluirTelefone As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colunb_check1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colTIPOINTERNET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinternet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents InternetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmdIncluirInternet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterarInternet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluirInternet As DevExpress.XtraEditors.SimpleButton
End Class
