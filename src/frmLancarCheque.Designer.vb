<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLancarCheque
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cmbFornecedores = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdBuscaFornecedor = New System.Windows.Forms.PictureBox
        Me.lblNota = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.dteEmissao = New DevExpress.XtraEditors.DateEdit
        Me.calValor = New DevExpress.XtraEditors.CalcEdit
        Me.cmbParcelas = New DevExpress.XtraEditors.SpinEdit
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbContas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbGrupos = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmdBuscarConta = New System.Windows.Forms.PictureBox
        Me.fraVencimento = New System.Windows.Forms.GroupBox
        Me.optMesmoDia = New System.Windows.Forms.RadioButton
        Me.opt30Dias = New System.Windows.Forms.RadioButton
        Me.cmdMontar = New DevExpress.XtraEditors.SimpleButton
        Me.txtObs = New System.Windows.Forms.TextBox
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.Parcelas = New DevExpress.XtraTab.XtraTabPage
        Me.cmbParcelaInicial = New DevExpress.XtraEditors.SpinEdit
        Me.dbgdev = New DevExpress.XtraGrid.GridControl
        Me.DsGridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGrid = New CydeVel.dsGrid
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colnumero = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.coldocumento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colvencimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.colvalor = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.colpagamento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalorpago = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.lblNumero = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmbForma = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDoc = New DevExpress.XtraEditors.TextEdit
        Me.cmbLojas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        CType(Me.cmbFornecedores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdBuscaFornecedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteEmissao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbParcelas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cmbContas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGrupos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdBuscarConta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraVencimento.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.Parcelas.SuspendLayout()
        CType(Me.cmbParcelaInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbgdev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLojas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbFornecedores
        '
        Me.cmbFornecedores.Location = New System.Drawing.Point(534, 123)
        Me.cmbFornecedores.Name = "cmbFornecedores"
        Me.cmbFornecedores.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFornecedores.Properties.Appearance.Options.UseFont = True
        Me.cmbFornecedores.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbFornecedores.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbFornecedores.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFornecedores.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFornecedores.Size = New System.Drawing.Size(147, 20)
        Me.cmbFornecedores.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 14)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "Centro de Custo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 14)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Grupo de Conta"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(531, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 14)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Fornecedor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(223, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 14)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Conta"
        '
        'cmdBuscaFornecedor
        '
        Me.cmdBuscaFornecedor.BackColor = System.Drawing.Color.Transparent
        Me.cmdBuscaFornecedor.Image = My.Resources.Resources.Lupa
        Me.cmdBuscaFornecedor.Location = New System.Drawing.Point(687, 113)
        Me.cmdBuscaFornecedor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdBuscaFornecedor.Name = "cmdBuscaFornecedor"
        Me.cmdBuscaFornecedor.Size = New System.Drawing.Size(32, 32)
        Me.cmdBuscaFornecedor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.cmdBuscaFornecedor.TabIndex = 66
        Me.cmdBuscaFornecedor.TabStop = False
        '
        'lblNota
        '
        Me.lblNota.AutoSize = True
        Me.lblNota.Location = New System.Drawing.Point(153, 107)
        Me.lblNota.Name = "lblNota"
        Me.lblNota.Size = New System.Drawing.Size(116, 14)
        Me.lblNota.TabIndex = 67
        Me.lblNota.Text = "Nº da Nota/Documento"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(15, 97)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 3)
        Me.Panel1.TabIndex = 69
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(362, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 14)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Valor Total"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(270, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 14)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Emissão"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(454, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 14)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "Qtd. Parcelas"
        '
        'dteEmissao
        '
        Me.dteEmissao.EditValue = Nothing
        Me.dteEmissao.Location = New System.Drawing.Point(273, 123)
        Me.dteEmissao.Name = "dteEmissao"
        Me.dteEmissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteEmissao.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteEmissao.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteEmissao.Size = New System.Drawing.Size(86, 20)
        Me.dteEmissao.TabIndex = 7
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(365, 123)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor.Properties.Precision = 2
        Me.calValor.Size = New System.Drawing.Size(86, 20)
        Me.calValor.TabIndex = 8
        '
        'cmbParcelas
        '
        Me.cmbParcelas.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelas.Location = New System.Drawing.Point(457, 123)
        Me.cmbParcelas.Name = "cmbParcelas"
        Me.cmbParcelas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbParcelas.Properties.Mask.EditMask = "n0"
        Me.cmbParcelas.Properties.MaxLength = 2
        Me.cmbParcelas.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.cmbParcelas.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelas.Size = New System.Drawing.Size(69, 20)
        Me.cmbParcelas.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbContas)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbGrupos)
        Me.GroupBox1.Controls.Add(Me.cmdBuscarConta)
        Me.GroupBox1.Location = New System.Drawing.Point(231, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(497, 56)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'cmbContas
        '
        Me.cmbContas.Location = New System.Drawing.Point(226, 28)
        Me.cmbContas.Name = "cmbContas"
        Me.cmbContas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbContas.Properties.Appearance.Options.UseFont = True
        Me.cmbContas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbContas.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbContas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbContas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbContas.Size = New System.Drawing.Size(224, 20)
        Me.cmbContas.TabIndex = 4
        '
        'cmbGrupos
        '
        Me.cmbGrupos.Location = New System.Drawing.Point(6, 28)
        Me.cmbGrupos.Name = "cmbGrupos"
        Me.cmbGrupos.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGrupos.Properties.Appearance.Options.UseFont = True
        Me.cmbGrupos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbGrupos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbGrupos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupos.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGrupos.Size = New System.Drawing.Size(214, 20)
        Me.cmbGrupos.TabIndex = 3
        '
        'cmdBuscarConta
        '
        Me.cmdBuscarConta.BackColor = System.Drawing.Color.Transparent
        Me.cmdBuscarConta.Image = My.Resources.Resources.Lupa
        Me.cmdBuscarConta.Location = New System.Drawing.Point(456, 16)
        Me.cmdBuscarConta.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdBuscarConta.Name = "cmdBuscarConta"
        Me.cmdBuscarConta.Size = New System.Drawing.Size(32, 32)
        Me.cmdBuscarConta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.cmdBuscarConta.TabIndex = 67
        Me.cmdBuscarConta.TabStop = False
        '
        'fraVencimento
        '
        Me.fraVencimento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fraVencimento.Controls.Add(Me.optMesmoDia)
        Me.fraVencimento.Controls.Add(Me.opt30Dias)
        Me.fraVencimento.Location = New System.Drawing.Point(3, 259)
        Me.fraVencimento.Name = "fraVencimento"
        Me.fraVencimento.Size = New System.Drawing.Size(158, 53)
        Me.fraVencimento.TabIndex = 89
        Me.fraVencimento.TabStop = False
        Me.fraVencimento.Text = "Vencimento"
        '
        'optMesmoDia
        '
        Me.optMesmoDia.AutoSize = True
        Me.optMesmoDia.Checked = True
        Me.optMesmoDia.Location = New System.Drawing.Point(6, 19)
        Me.optMesmoDia.Name = "optMesmoDia"
        Me.optMesmoDia.Size = New System.Drawing.Size(77, 18)
        Me.optMesmoDia.TabIndex = 90
        Me.optMesmoDia.TabStop = True
        Me.optMesmoDia.Text = "Mesmo Dia"
        Me.optMesmoDia.UseVisualStyleBackColor = True
        '
        'opt30Dias
        '
        Me.opt30Dias.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opt30Dias.AutoSize = True
        Me.opt30Dias.Location = New System.Drawing.Point(84, 19)
        Me.opt30Dias.Name = "opt30Dias"
        Me.opt30Dias.Size = New System.Drawing.Size(61, 18)
        Me.opt30Dias.TabIndex = 91
        Me.opt30Dias.TabStop = True
        Me.opt30Dias.Text = "30 Dias"
        Me.opt30Dias.UseVisualStyleBackColor = True
        '
        'cmdMontar
        '
        Me.cmdMontar.Image = My.Resources.Resources.OK24
        Me.cmdMontar.Location = New System.Drawing.Point(558, 0)
        Me.cmdMontar.Name = "cmdMontar"
        Me.cmdMontar.Size = New System.Drawing.Size(138, 36)
        Me.cmdMontar.TabIndex = 12
        Me.cmdMontar.Text = "Montar Parcelamento"
        '
        'txtObs
        '
        Me.txtObs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObs.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObs.Location = New System.Drawing.Point(3, 3)
        Me.txtObs.MaxLength = 0
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(693, 316)
        Me.txtObs.TabIndex = 85
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(15, 150)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.Parcelas
        Me.XtraTabControl1.Size = New System.Drawing.Size(708, 346)
        Me.XtraTabControl1.TabIndex = 11
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.Parcelas, Me.XtraTabPage2})
        '
        'Parcelas
        '
        Me.Parcelas.Controls.Add(Me.cmbParcelaInicial)
        Me.Parcelas.Controls.Add(Me.dbgdev)
        Me.Parcelas.Controls.Add(Me.Label9)
        Me.Parcelas.Controls.Add(Me.cmdMontar)
        Me.Parcelas.Controls.Add(Me.fraVencimento)
        Me.Parcelas.Name = "Parcelas"
        Me.Parcelas.Size = New System.Drawing.Size(699, 315)
        Me.Parcelas.Text = "Parcelas"
        '
        'cmbParcelaInicial
        '
        Me.cmbParcelaInicial.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelaInicial.Location = New System.Drawing.Point(0, 18)
        Me.cmbParcelaInicial.Name = "cmbParcelaInicial"
        Me.cmbParcelaInicial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbParcelaInicial.Properties.Mask.EditMask = "n0"
        Me.cmbParcelaInicial.Properties.MaxLength = 3
        Me.cmbParcelaInicial.Properties.MaxValue = New Decimal(New Integer() {800, 0, 0, 0})
        Me.cmbParcelaInicial.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelaInicial.Size = New System.Drawing.Size(69, 20)
        Me.cmbParcelaInicial.TabIndex = 86
        '
        'dbgdev
        '
        Me.dbgdev.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbgdev.DataMember = "LancaCheque"
        Me.dbgdev.DataSource = Me.DsGridBindingSource
        Me.dbgdev.Location = New System.Drawing.Point(0, 42)
        Me.dbgdev.MainView = Me.GridView1
        Me.dbgdev.Name = "dbgdev"
        Me.dbgdev.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit2, Me.RepositoryItemCalcEdit2, Me.RepositoryItemCheckEdit2, Me.RepositoryItemSpinEdit1, Me.RepositoryItemButtonEdit1, Me.RepositoryItemImageEdit1, Me.RepositoryItemTextEdit1, Me.RepositoryItemPictureEdit1, Me.RepositoryItemComboBox1, Me.RepositoryItemTextEdit2})
        Me.dbgdev.Size = New System.Drawing.Size(696, 213)
        Me.dbgdev.TabIndex = 78
        Me.dbgdev.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DsGridBindingSource
        '
        Me.DsGridBindingSource.DataSource = Me.DsGrid
        Me.DsGridBindingSource.Position = 0
        '
        'DsGrid
        '
        Me.DsGrid.DataSetName = "dsGrid"
        Me.DsGrid.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.LightBlue
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.LightBlue
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnumero, Me.coldocumento, Me.colvencimento, Me.colvalor, Me.colpagamento, Me.colvalorpago, Me.GridColumn1, Me.GridColumn2})
        Me.GridView1.GridControl = Me.dbgdev
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.RowHeight = 23
        Me.GridView1.RowSeparatorHeight = 1
        '
        'colnumero
        '
        Me.colnumero.AppearanceCell.Options.UseTextOptions = True
        Me.colnumero.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colnumero.Caption = "Nº"
        Me.colnumero.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colnumero.FieldName = "numero"
        Me.colnumero.Name = "colnumero"
        Me.colnumero.OptionsColumn.AllowEdit = False
        Me.colnumero.OptionsColumn.AllowFocus = False
        Me.colnumero.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colnumero.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colnumero.OptionsColumn.AllowMove = False
        Me.colnumero.OptionsColumn.AllowSize = False
        Me.colnumero.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colnumero.OptionsColumn.FixedWidth = True
        Me.colnumero.Visible = True
        Me.colnumero.VisibleIndex = 0
        Me.colnumero.Width = 39
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "###"
        Me.RepositoryItemTextEdit1.Mask.EditMask = "###"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'coldocumento
        '
        Me.coldocumento.AppearanceCell.Options.UseTextOptions = True
        Me.coldocumento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldocumento.Caption = "Nº do Cheque"
        Me.coldocumento.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.coldocumento.FieldName = "documento"
        Me.coldocumento.Name = "coldocumento"
        Me.coldocumento.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldocumento.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldocumento.OptionsColumn.AllowMove = False
        Me.coldocumento.OptionsColumn.AllowSize = False
        Me.coldocumento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldocumento.OptionsColumn.FixedWidth = True
        Me.coldocumento.Visible = True
        Me.coldocumento.VisibleIndex = 1
        Me.coldocumento.Width = 84
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatString = "000000"
        Me.RepositoryItemTextEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit2.EditFormat.FormatString = "000000"
        Me.RepositoryItemTextEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit2.Mask.EditMask = "000000"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit2.MaxLength = 6
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'colvencimento
        '
        Me.colvencimento.AppearanceCell.Options.UseTextOptions = True
        Me.colvencimento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colvencimento.Caption = "Vencimento"
        Me.colvencimento.ColumnEdit = Me.RepositoryItemDateEdit2
        Me.colvencimento.FieldName = "vencimento"
        Me.colvencimento.Name = "colvencimento"
        Me.colvencimento.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvencimento.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvencimento.OptionsColumn.AllowMove = False
        Me.colvencimento.OptionsColumn.AllowSize = False
        Me.colvencimento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvencimento.OptionsColumn.FixedWidth = True
        Me.colvencimento.Visible = True
        Me.colvencimento.VisibleIndex = 3
        Me.colvencimento.Width = 91
        '
        'RepositoryItemDateEdit2
        '
        Me.RepositoryItemDateEdit2.AutoHeight = False
        Me.RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        Me.RepositoryItemDateEdit2.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'colvalor
        '
        Me.colvalor.Caption = "Valor"
        Me.colvalor.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colvalor.FieldName = "valor"
        Me.colvalor.Name = "colvalor"
        Me.colvalor.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalor.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalor.OptionsColumn.AllowMove = False
        Me.colvalor.OptionsColumn.AllowSize = False
        Me.colvalor.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalor.OptionsColumn.FixedWidth = True
        Me.colvalor.Visible = True
        Me.colvalor.VisibleIndex = 4
        Me.colvalor.Width = 100
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatString = "###,###,##0.00"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.EditFormat.FormatString = "###,###,##0.00"
        Me.RepositoryItemCalcEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.Mask.EditMask = "###,###,##0.00"
        Me.RepositoryItemCalcEdit2.MaxLength = 10
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'colpagamento
        '
        Me.colpagamento.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.colpagamento.AppearanceCell.Options.UseBackColor = True
        Me.colpagamento.AppearanceCell.Options.UseTextOptions = True
        Me.colpagamento.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpagamento.Caption = "Pagamento"
        Me.colpagamento.FieldName = "pagamento"
        Me.colpagamento.Name = "colpagamento"
        Me.colpagamento.OptionsColumn.AllowEdit = False
        Me.colpagamento.OptionsColumn.AllowFocus = False
        Me.colpagamento.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpagamento.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpagamento.OptionsColumn.AllowMove = False
        Me.colpagamento.OptionsColumn.AllowSize = False
        Me.colpagamento.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpagamento.OptionsColumn.FixedWidth = True
        Me.colpagamento.OptionsColumn.ReadOnly = True
        Me.colpagamento.Visible = True
        Me.colpagamento.VisibleIndex = 5
        Me.colpagamento.Width = 86
        '
        'colvalorpago
        '
        Me.colvalorpago.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.colvalorpago.AppearanceCell.Options.UseBackColor = True
        Me.colvalorpago.Caption = "Valor Pago"
        Me.colvalorpago.FieldName = "valorpago"
        Me.colvalorpago.Name = "colvalorpago"
        Me.colvalorpago.OptionsColumn.AllowEdit = False
        Me.colvalorpago.OptionsColumn.AllowFocus = False
        Me.colvalorpago.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalorpago.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalorpago.OptionsColumn.AllowMove = False
        Me.colvalorpago.OptionsColumn.AllowSize = False
        Me.colvalorpago.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalorpago.OptionsColumn.FixedWidth = True
        Me.colvalorpago.OptionsColumn.ReadOnly = True
        Me.colvalorpago.Visible = True
        Me.colvalorpago.VisibleIndex = 6
        Me.colvalorpago.Width = 85
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Conta Debitada"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn1.FieldName = "conta"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsColumn.AllowSize = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.FixedWidth = True
        Me.GridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 182
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.FieldName = "indicecombo"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsColumn.AllowMove = False
        Me.GridColumn2.OptionsColumn.AllowSize = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemSpinEdit1.EditFormat.FormatString = "###"
        Me.RepositoryItemSpinEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemSpinEdit1.Mask.EditMask = "###"
        Me.RepositoryItemSpinEdit1.MaxLength = 3
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(-3, 1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 14)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "Parcela Inicial"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtObs)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(699, 315)
        Me.XtraTabPage2.Text = "Observações"
        '
        'lblNumero
        '
        Me.lblNumero.AutoSize = True
        Me.lblNumero.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero.ForeColor = System.Drawing.Color.Navy
        Me.lblNumero.Location = New System.Drawing.Point(12, 12)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(88, 16)
        Me.lblNumero.TabIndex = 73
        Me.lblNumero.Text = "Lançamento:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(15, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(712, 3)
        Me.Panel2.TabIndex = 70
        '
        'cmbForma
        '
        Me.cmbForma.Location = New System.Drawing.Point(14, 123)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbForma.Properties.Appearance.Options.UseFont = True
        Me.cmbForma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbForma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbForma.Size = New System.Drawing.Size(136, 20)
        Me.cmbForma.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 14)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "Forma de Pagamento"
        '
        'txtDoc
        '
        Me.txtDoc.Location = New System.Drawing.Point(156, 123)
        Me.txtDoc.Name = "txtDoc"
        Me.txtDoc.Properties.MaxLength = 15
        Me.txtDoc.Size = New System.Drawing.Size(111, 20)
        Me.txtDoc.TabIndex = 6
        '
        'cmbLojas
        '
        Me.cmbLojas.Location = New System.Drawing.Point(15, 64)
        Me.cmbLojas.Name = "cmbLojas"
        Me.cmbLojas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLojas.Properties.Appearance.Options.UseFont = True
        Me.cmbLojas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbLojas.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbLojas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLojas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLojas.Size = New System.Drawing.Size(210, 20)
        Me.cmbLojas.TabIndex = 1
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(76, 528)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 152
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(666, 500)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 14
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(15, 500)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 13
        Me.cmdConfirma.Text = "Confirma"
        '
        'frmLancarCheque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(734, 564)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmbLojas)
        Me.Controls.Add(Me.txtDoc)
        Me.Controls.Add(Me.cmbForma)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblNumero)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbParcelas)
        Me.Controls.Add(Me.calValor)
        Me.Controls.Add(Me.dteEmissao)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblNota)
        Me.Controls.Add(Me.cmbFornecedores)
        Me.Controls.Add(Me.cmdBuscaFornecedor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(750, 1200)
        Me.MinimumSize = New System.Drawing.Size(750, 500)
        Me.Name = "frmLancarCheque"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lançar Conta - Compras com Cheque"
        CType(Me.cmbFornecedores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdBuscaFornecedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbParcelas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cmbContas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGrupos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdBuscarConta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraVencimento.ResumeLayout(False)
        Me.fraVencimento.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.Parcelas.ResumeLayout(False)
        Me.Parcelas.PerformLayout()
        CType(Me.cmbParcelaInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbgdev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLojas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbFornecedores As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdBuscaFornecedor As System.Windows.Forms.PictureBox
    Friend WithEvents lblNota As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dteEmissao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmbParcelas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBuscarConta As System.Windows.Forms.PictureBox
    Friend WithEvents fraVencimento As System.Windows.Forms.GroupBox
    Friend WithEvents optMesmoDia As System.Windows.Forms.RadioButton
    Friend WithEvents opt30Dias As System.Windows.Forms.RadioButton
    Friend WithEvents cmdMontar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtObs As System.Windows.Forms.TextBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents Parcelas As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblNumero As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmbForma As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbContas As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbGrupos As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbLojas As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dbgdev As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnumero As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents coldocumento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents colvalor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colpagamento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorpago As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemImageEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents cmbParcelaInicial As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DsGridBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsGrid As CydeVel.dsGrid
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
