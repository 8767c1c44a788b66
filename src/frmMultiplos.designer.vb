Partial Class frmMultiplos
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle16 = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMultiplos))
        Me.cmdFiltro = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.chkAte = New DevExpress.XtraEditors.CheckEdit
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.chkDe = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.chkLoja = New DevExpress.XtraEditors.CheckEdit
        Me.cmbLoja = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmbConta = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkConta = New DevExpress.XtraEditors.CheckEdit
        Me.cmbGrupo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkGrupo = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.chkFornecedor = New DevExpress.XtraEditors.CheckEdit
        Me.cmbFornecedor = New DevExpress.XtraEditors.ComboBoxEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.cmbUltimos = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkUltimos = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.txtDoc = New DevExpress.XtraEditors.TextEdit
        Me.chkDoc = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.calNumero = New DevExpress.XtraEditors.CalcEdit
        Me.chkNumero = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.calValor = New DevExpress.XtraEditors.CalcEdit
        Me.chkValor = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.chkTipo = New DevExpress.XtraEditors.CheckEdit
        Me.cmbTipo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.dbg3 = New System.Windows.Forms.DataGridView
        Me.conta3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fornecedor3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.parcela3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vencimento3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valor3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valorpago3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.chaveconta3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AUTOMATICO3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHAVECPAGAR3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.dbg2 = New System.Windows.Forms.DataGridView
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.Label7 = New System.Windows.Forms.Label
        Me.dtePagto = New DevExpress.XtraEditors.DateEdit
        Me.chkCompensado = New DevExpress.XtraEditors.CheckEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbContaDebitada = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblTitCheque = New System.Windows.Forms.Label
        Me.lblCheque = New System.Windows.Forms.Label
        Me.txtCheque = New DevExpress.XtraEditors.TextEdit
        Me.calCheque = New DevExpress.XtraEditors.CalcEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbForma = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdDesmarcar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdMarcar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.MARCAR = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CHAVECPAGAR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LOJA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FORNECEDOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EMISSAO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PARCELA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VENCIMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHAVECONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AUTOMATICO1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DESMARCAR = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.conta2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fornecedor2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.parcela2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vencimento2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valor2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALORPAGO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHAVECONTA2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CALCULAR = New System.Windows.Forms.DataGridViewImageColumn
        Me.AUTOMATICO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHAVECPAGAR2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.chkFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbUltimos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUltimos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.calNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.dbg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCompensado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbContaDebitada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdFiltro
        '
        Me.cmdFiltro.Image = Global.CydeVel.My.Resources.Resources.Lupa
        Me.cmdFiltro.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdFiltro.Location = New System.Drawing.Point(664, 32)
        Me.cmdFiltro.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdFiltro.Name = "cmdFiltro"
        Me.cmdFiltro.Size = New System.Drawing.Size(49, 69)
        Me.cmdFiltro.TabIndex = 62
        Me.cmdFiltro.Text = "Filtrar"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(4, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(657, 104)
        Me.XtraTabControl1.TabIndex = 63
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(648, 73)
        Me.XtraTabPage1.Text = "Básicos"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dteFinal)
        Me.GroupControl1.Controls.Add(Me.chkAte)
        Me.GroupControl1.Controls.Add(Me.dteInicio)
        Me.GroupControl1.Controls.Add(Me.chkDe)
        Me.GroupControl1.Location = New System.Drawing.Point(4, 4)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(137, 69)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Período de Vencimento"
        '
        'dteFinal
        '
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Location = New System.Drawing.Point(50, 43)
        Me.dteFinal.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFinal.Properties.Appearance.Options.UseFont = True
        Me.dteFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFinal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteFinal.Size = New System.Drawing.Size(82, 20)
        Me.dteFinal.TabIndex = 3
        '
        'chkAte
        '
        Me.chkAte.Location = New System.Drawing.Point(5, 45)
        Me.chkAte.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkAte.Name = "chkAte"
        Me.chkAte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAte.Properties.Appearance.Options.UseFont = True
        Me.chkAte.Properties.Caption = "Até:"
        Me.chkAte.Size = New System.Drawing.Size(48, 19)
        Me.chkAte.TabIndex = 2
        '
        'dteInicio
        '
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Location = New System.Drawing.Point(50, 21)
        Me.dteInicio.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteInicio.Properties.Appearance.Options.UseFont = True
        Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteInicio.Size = New System.Drawing.Size(82, 20)
        Me.dteInicio.TabIndex = 1
        '
        'chkDe
        '
        Me.chkDe.Location = New System.Drawing.Point(5, 22)
        Me.chkDe.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkDe.Name = "chkDe"
        Me.chkDe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDe.Properties.Appearance.Options.UseFont = True
        Me.chkDe.Properties.Caption = "De:"
        Me.chkDe.Size = New System.Drawing.Size(38, 19)
        Me.chkDe.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.chkLoja)
        Me.GroupControl3.Controls.Add(Me.cmbLoja)
        Me.GroupControl3.Location = New System.Drawing.Point(145, 4)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(142, 69)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Centro de Custo"
        '
        'chkLoja
        '
        Me.chkLoja.Location = New System.Drawing.Point(2, 22)
        Me.chkLoja.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkLoja.Name = "chkLoja"
        Me.chkLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLoja.Properties.Appearance.Options.UseFont = True
        Me.chkLoja.Properties.Caption = ""
        Me.chkLoja.Size = New System.Drawing.Size(38, 19)
        Me.chkLoja.TabIndex = 4
        '
        'cmbLoja
        '
        Me.cmbLoja.Location = New System.Drawing.Point(5, 43)
        Me.cmbLoja.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbLoja.Properties.Appearance.Options.UseFont = True
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLoja.Size = New System.Drawing.Size(132, 19)
        Me.cmbLoja.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cmbConta)
        Me.GroupControl4.Controls.Add(Me.chkConta)
        Me.GroupControl4.Controls.Add(Me.cmbGrupo)
        Me.GroupControl4.Controls.Add(Me.chkGrupo)
        Me.GroupControl4.Location = New System.Drawing.Point(291, 4)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(209, 69)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Conta"
        '
        'cmbConta
        '
        Me.cmbConta.Location = New System.Drawing.Point(56, 43)
        Me.cmbConta.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbConta.Name = "cmbConta"
        Me.cmbConta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConta.Properties.Appearance.Options.UseFont = True
        Me.cmbConta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbConta.Size = New System.Drawing.Size(146, 19)
        Me.cmbConta.TabIndex = 1
        '
        'chkConta
        '
        Me.chkConta.Location = New System.Drawing.Point(5, 43)
        Me.chkConta.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkConta.Name = "chkConta"
        Me.chkConta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkConta.Properties.Appearance.Options.UseFont = True
        Me.chkConta.Properties.Caption = "Conta"
        Me.chkConta.Size = New System.Drawing.Size(53, 19)
        Me.chkConta.TabIndex = 3
        '
        'cmbGrupo
        '
        Me.cmbGrupo.Location = New System.Drawing.Point(56, 22)
        Me.cmbGrupo.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbGrupo.Name = "cmbGrupo"
        Me.cmbGrupo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGrupo.Properties.Appearance.Options.UseFont = True
        Me.cmbGrupo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGrupo.Size = New System.Drawing.Size(146, 19)
        Me.cmbGrupo.TabIndex = 0
        '
        'chkGrupo
        '
        Me.chkGrupo.Location = New System.Drawing.Point(5, 21)
        Me.chkGrupo.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkGrupo.Name = "chkGrupo"
        Me.chkGrupo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGrupo.Properties.Appearance.Options.UseFont = True
        Me.chkGrupo.Properties.Caption = "Grupo"
        Me.chkGrupo.Size = New System.Drawing.Size(53, 19)
        Me.chkGrupo.TabIndex = 2
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.chkFornecedor)
        Me.GroupControl5.Controls.Add(Me.cmbFornecedor)
        Me.GroupControl5.Location = New System.Drawing.Point(504, 4)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(142, 69)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Fornecedor"
        '
        'chkFornecedor
        '
        Me.chkFornecedor.Location = New System.Drawing.Point(2, 22)
        Me.chkFornecedor.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkFornecedor.Name = "chkFornecedor"
        Me.chkFornecedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFornecedor.Properties.Appearance.Options.UseFont = True
        Me.chkFornecedor.Properties.Caption = ""
        Me.chkFornecedor.Size = New System.Drawing.Size(38, 19)
        Me.chkFornecedor.TabIndex = 4
        '
        'cmbFornecedor
        '
        Me.cmbFornecedor.Location = New System.Drawing.Point(5, 43)
        Me.cmbFornecedor.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbFornecedor.Name = "cmbFornecedor"
        Me.cmbFornecedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFornecedor.Properties.Appearance.Options.UseFont = True
        Me.cmbFornecedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFornecedor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFornecedor.Size = New System.Drawing.Size(132, 19)
        Me.cmbFornecedor.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(648, 73)
        Me.XtraTabPage2.Text = "Outros"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.cmbUltimos)
        Me.GroupControl9.Controls.Add(Me.chkUltimos)
        Me.GroupControl9.Location = New System.Drawing.Point(2, 4)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(103, 69)
        Me.GroupControl9.TabIndex = 9
        Me.GroupControl9.Text = "Próximos"
        '
        'cmbUltimos
        '
        Me.cmbUltimos.Location = New System.Drawing.Point(4, 44)
        Me.cmbUltimos.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbUltimos.Name = "cmbUltimos"
        Me.cmbUltimos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbUltimos.Properties.Appearance.Options.UseFont = True
        Me.cmbUltimos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUltimos.Properties.Items.AddRange(New Object() {"Até hoje", "Próximos 3 dias", "Próximos 7 dias", "Próximos 15 dias", "Próximos 30 dias"})
        Me.cmbUltimos.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbUltimos.Size = New System.Drawing.Size(92, 19)
        Me.cmbUltimos.TabIndex = 4
        '
        'chkUltimos
        '
        Me.chkUltimos.Location = New System.Drawing.Point(2, 22)
        Me.chkUltimos.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkUltimos.Name = "chkUltimos"
        Me.chkUltimos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUltimos.Properties.Appearance.Options.UseFont = True
        Me.chkUltimos.Properties.Caption = ""
        Me.chkUltimos.Size = New System.Drawing.Size(38, 19)
        Me.chkUltimos.TabIndex = 3
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.txtDoc)
        Me.GroupControl8.Controls.Add(Me.chkDoc)
        Me.GroupControl8.Location = New System.Drawing.Point(109, 4)
        Me.GroupControl8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(125, 69)
        Me.GroupControl8.TabIndex = 8
        Me.GroupControl8.Text = "Nº  Documento/Cheque"
        '
        'txtDoc
        '
        Me.txtDoc.Location = New System.Drawing.Point(4, 43)
        Me.txtDoc.Name = "txtDoc"
        Me.txtDoc.Properties.MaxLength = 15
        Me.txtDoc.Size = New System.Drawing.Size(116, 20)
        Me.txtDoc.TabIndex = 4
        '
        'chkDoc
        '
        Me.chkDoc.Location = New System.Drawing.Point(2, 22)
        Me.chkDoc.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkDoc.Name = "chkDoc"
        Me.chkDoc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDoc.Properties.Appearance.Options.UseFont = True
        Me.chkDoc.Properties.Caption = ""
        Me.chkDoc.Size = New System.Drawing.Size(38, 19)
        Me.chkDoc.TabIndex = 3
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.calNumero)
        Me.GroupControl7.Controls.Add(Me.chkNumero)
        Me.GroupControl7.Location = New System.Drawing.Point(238, 4)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(86, 69)
        Me.GroupControl7.TabIndex = 7
        Me.GroupControl7.Text = "Nº Lançamento"
        '
        'calNumero
        '
        Me.calNumero.Location = New System.Drawing.Point(4, 43)
        Me.calNumero.Name = "calNumero"
        Me.calNumero.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calNumero.Properties.Mask.EditMask = "n0"
        Me.calNumero.Properties.MaxLength = 6
        Me.calNumero.Size = New System.Drawing.Size(77, 20)
        Me.calNumero.TabIndex = 4
        '
        'chkNumero
        '
        Me.chkNumero.Location = New System.Drawing.Point(2, 22)
        Me.chkNumero.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkNumero.Name = "chkNumero"
        Me.chkNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNumero.Properties.Appearance.Options.UseFont = True
        Me.chkNumero.Properties.Caption = ""
        Me.chkNumero.Size = New System.Drawing.Size(38, 19)
        Me.chkNumero.TabIndex = 3
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.calValor)
        Me.GroupControl6.Controls.Add(Me.chkValor)
        Me.GroupControl6.Location = New System.Drawing.Point(442, 4)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(80, 69)
        Me.GroupControl6.TabIndex = 5
        Me.GroupControl6.Text = "Valor"
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(5, 43)
        Me.calValor.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor.Size = New System.Drawing.Size(71, 20)
        Me.calValor.TabIndex = 5
        '
        'chkValor
        '
        Me.chkValor.Location = New System.Drawing.Point(2, 22)
        Me.chkValor.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkValor.Name = "chkValor"
        Me.chkValor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkValor.Properties.Appearance.Options.UseFont = True
        Me.chkValor.Properties.Caption = ""
        Me.chkValor.Size = New System.Drawing.Size(38, 19)
        Me.chkValor.TabIndex = 4
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.chkTipo)
        Me.GroupControl2.Controls.Add(Me.cmbTipo)
        Me.GroupControl2.Location = New System.Drawing.Point(328, 4)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(110, 69)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Tipo de Lançamento"
        '
        'chkTipo
        '
        Me.chkTipo.Location = New System.Drawing.Point(2, 22)
        Me.chkTipo.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkTipo.Name = "chkTipo"
        Me.chkTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTipo.Properties.Appearance.Options.UseFont = True
        Me.chkTipo.Properties.Caption = ""
        Me.chkTipo.Size = New System.Drawing.Size(38, 19)
        Me.chkTipo.TabIndex = 3
        '
        'cmbTipo
        '
        Me.cmbTipo.Location = New System.Drawing.Point(5, 43)
        Me.cmbTipo.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbTipo.Name = "cmbTipo"
        Me.cmbTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipo.Properties.Appearance.Options.UseFont = True
        Me.cmbTipo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTipo.Size = New System.Drawing.Size(100, 19)
        Me.cmbTipo.TabIndex = 0
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AllowUserToResizeColumns = False
        Me.dbg.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dbg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbg.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbg.ColumnHeadersHeight = 35
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MARCAR, Me.CHAVECPAGAR, Me.LOJA, Me.CONTA, Me.FORNECEDOR, Me.EMISSAO, Me.PARCELA, Me.VENCIMENTO, Me.VALOR, Me.CHAVECONTA, Me.AUTOMATICO1})
        Me.dbg.Location = New System.Drawing.Point(2, 47)
        Me.dbg.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(698, 250)
        Me.dbg.TabIndex = 64
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = Global.CydeVel.My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(632, 513)
        Me.cmdVoltar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(81, 41)
        Me.cmdVoltar.TabIndex = 73
        Me.cmdVoltar.Text = "Voltar"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.Location = New System.Drawing.Point(4, 108)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl2.Size = New System.Drawing.Size(711, 347)
        Me.XtraTabControl2.TabIndex = 66
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.Label5)
        Me.XtraTabPage3.Controls.Add(Me.lblTotal)
        Me.XtraTabPage3.Controls.Add(Me.cmdIncluir)
        Me.XtraTabPage3.Controls.Add(Me.dbg)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(702, 316)
        Me.XtraTabPage3.Text = "Seleção de Contas"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(372, 14)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Marque as contas para incluir na relação de pagamento e clique no botão."
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.Maroon
        Me.lblTotal.Location = New System.Drawing.Point(-1, 301)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(48, 15)
        Me.lblTotal.TabIndex = 66
        Me.lblTotal.Text = "lblTotal"
        '
        'cmdIncluir
        '
        Me.cmdIncluir.Appearance.Options.UseTextOptions = True
        Me.cmdIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluir.Image = Global.CydeVel.My.Resources.Resources.Direita32Verde
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdIncluir.Location = New System.Drawing.Point(566, 3)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(133, 40)
        Me.cmdIncluir.TabIndex = 65
        Me.cmdIncluir.Text = "Incluir na Relação de Pagamento"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.Label6)
        Me.XtraTabPage4.Controls.Add(Me.dbg3)
        Me.XtraTabPage4.Controls.Add(Me.cmdExcluir)
        Me.XtraTabPage4.Controls.Add(Me.dbg2)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(702, 316)
        Me.XtraTabPage4.Text = "Relação de Pagamento"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(375, 14)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Marque as contas para excluir da relação de pagamento e clique no botão."
        '
        'dbg3
        '
        Me.dbg3.AllowUserToAddRows = False
        Me.dbg3.AllowUserToDeleteRows = False
        Me.dbg3.AllowUserToResizeColumns = False
        Me.dbg3.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dbg3.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbg3.ColumnHeadersHeight = 35
        Me.dbg3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.conta3, Me.fornecedor3, Me.parcela3, Me.vencimento3, Me.valor3, Me.valorpago3, Me.chaveconta3, Me.AUTOMATICO3, Me.CHAVECPAGAR3})
        Me.dbg3.Location = New System.Drawing.Point(2, 85)
        Me.dbg3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dbg3.MultiSelect = False
        Me.dbg3.Name = "dbg3"
        Me.dbg3.RowHeadersVisible = False
        Me.dbg3.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg3.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg3.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg3.RowTemplate.Height = 23
        Me.dbg3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg3.Size = New System.Drawing.Size(602, 38)
        Me.dbg3.TabIndex = 69
        Me.dbg3.Visible = False
        '
        'conta3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.conta3.DefaultCellStyle = DataGridViewCellStyle3
        Me.conta3.HeaderText = "Conta"
        Me.conta3.MaxInputLength = 12
        Me.conta3.Name = "conta3"
        Me.conta3.Width = 50
        '
        'fornecedor3
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.fornecedor3.DefaultCellStyle = DataGridViewCellStyle4
        Me.fornecedor3.HeaderText = "Fornecedor"
        Me.fornecedor3.Name = "fornecedor3"
        Me.fornecedor3.Width = 50
        '
        'parcela3
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.parcela3.DefaultCellStyle = DataGridViewCellStyle5
        Me.parcela3.HeaderText = "Parcela"
        Me.parcela3.Name = "parcela3"
        Me.parcela3.Width = 50
        '
        'vencimento3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.vencimento3.DefaultCellStyle = DataGridViewCellStyle6
        Me.vencimento3.HeaderText = "Vencimento"
        Me.vencimento3.Name = "vencimento3"
        Me.vencimento3.Width = 50
        '
        'valor3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.valor3.DefaultCellStyle = DataGridViewCellStyle7
        Me.valor3.HeaderText = "Valor a Pagar"
        Me.valor3.Name = "valor3"
        Me.valor3.Width = 50
        '
        'valorpago3
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.valorpago3.DefaultCellStyle = DataGridViewCellStyle8
        Me.valorpago3.HeaderText = "Valor Pago"
        Me.valorpago3.Name = "valorpago3"
        Me.valorpago3.Width = 50
        '
        'chaveconta3
        '
        Me.chaveconta3.HeaderText = "chaveconta3"
        Me.chaveconta3.Name = "chaveconta3"
        '
        'AUTOMATICO3
        '
        Me.AUTOMATICO3.HeaderText = "AUTOMATICO3"
        Me.AUTOMATICO3.Name = "AUTOMATICO3"
        '
        'CHAVECPAGAR3
        '
        Me.CHAVECPAGAR3.HeaderText = "CHAVECPAGAR3"
        Me.CHAVECPAGAR3.Name = "CHAVECPAGAR3"
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Appearance.Options.UseTextOptions = True
        Me.cmdExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdExcluir.Image = Global.CydeVel.My.Resources.Resources.Cancela32
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(566, 3)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(133, 40)
        Me.cmdExcluir.TabIndex = 66
        Me.cmdExcluir.Text = "Excluir da Relação de Pagamento"
        '
        'dbg2
        '
        Me.dbg2.AllowUserToAddRows = False
        Me.dbg2.AllowUserToDeleteRows = False
        Me.dbg2.AllowUserToResizeColumns = False
        Me.dbg2.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dbg2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbg2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbg2.ColumnHeadersHeight = 35
        Me.dbg2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DESMARCAR, Me.conta2, Me.fornecedor2, Me.parcela2, Me.vencimento2, Me.valor2, Me.VALORPAGO, Me.CHAVECONTA2, Me.CALCULAR, Me.AUTOMATICO2, Me.CHAVECPAGAR2})
        Me.dbg2.Location = New System.Drawing.Point(2, 47)
        Me.dbg2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dbg2.MultiSelect = False
        Me.dbg2.Name = "dbg2"
        Me.dbg2.RowHeadersVisible = False
        Me.dbg2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg2.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg2.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg2.RowTemplate.Height = 23
        Me.dbg2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dbg2.Size = New System.Drawing.Size(698, 265)
        Me.dbg2.TabIndex = 65
        '
        'GroupControl10
        '
        Me.GroupControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl10.Controls.Add(Me.Label7)
        Me.GroupControl10.Controls.Add(Me.dtePagto)
        Me.GroupControl10.Controls.Add(Me.chkCompensado)
        Me.GroupControl10.Controls.Add(Me.Label4)
        Me.GroupControl10.Controls.Add(Me.cmbContaDebitada)
        Me.GroupControl10.Controls.Add(Me.lblTitCheque)
        Me.GroupControl10.Controls.Add(Me.lblCheque)
        Me.GroupControl10.Controls.Add(Me.txtCheque)
        Me.GroupControl10.Controls.Add(Me.calCheque)
        Me.GroupControl10.Controls.Add(Me.Label1)
        Me.GroupControl10.Controls.Add(Me.cmbForma)
        Me.GroupControl10.Location = New System.Drawing.Point(4, 462)
        Me.GroupControl10.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(709, 46)
        Me.GroupControl10.TabIndex = 68
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 14)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Data"
        '
        'dtePagto
        '
        Me.dtePagto.EditValue = Nothing
        Me.dtePagto.Location = New System.Drawing.Point(7, 22)
        Me.dtePagto.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dtePagto.Name = "dtePagto"
        Me.dtePagto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtePagto.Properties.Appearance.Options.UseFont = True
        Me.dtePagto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtePagto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtePagto.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtePagto.Size = New System.Drawing.Size(82, 20)
        Me.dtePagto.TabIndex = 50
        '
        'chkCompensado
        '
        Me.chkCompensado.Location = New System.Drawing.Point(501, 21)
        Me.chkCompensado.Name = "chkCompensado"
        Me.chkCompensado.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCompensado.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkCompensado.Properties.Caption = "Considerar cheque como compensado"
        Me.chkCompensado.Size = New System.Drawing.Size(217, 19)
        Me.chkCompensado.TabIndex = 55
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(210, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 14)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Conta Debitada"
        '
        'cmbContaDebitada
        '
        Me.cmbContaDebitada.Location = New System.Drawing.Point(213, 22)
        Me.cmbContaDebitada.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbContaDebitada.Name = "cmbContaDebitada"
        Me.cmbContaDebitada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbContaDebitada.Properties.Appearance.Options.UseFont = True
        Me.cmbContaDebitada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbContaDebitada.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbContaDebitada.Size = New System.Drawing.Size(118, 20)
        Me.cmbContaDebitada.TabIndex = 52
        '
        'lblTitCheque
        '
        Me.lblTitCheque.AutoSize = True
        Me.lblTitCheque.Location = New System.Drawing.Point(410, 4)
        Me.lblTitCheque.Name = "lblTitCheque"
        Me.lblTitCheque.Size = New System.Drawing.Size(88, 14)
        Me.lblTitCheque.TabIndex = 8
        Me.lblTitCheque.Text = "Valor do Cheque"
        '
        'lblCheque
        '
        Me.lblCheque.AutoSize = True
        Me.lblCheque.Location = New System.Drawing.Point(334, 4)
        Me.lblCheque.Name = "lblCheque"
        Me.lblCheque.Size = New System.Drawing.Size(74, 14)
        Me.lblCheque.TabIndex = 6
        Me.lblCheque.Text = "Nº do Cheque"
        '
        'txtCheque
        '
        Me.txtCheque.Location = New System.Drawing.Point(337, 22)
        Me.txtCheque.Name = "txtCheque"
        Me.txtCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheque.Properties.Appearance.Options.UseFont = True
        Me.txtCheque.Properties.MaxLength = 6
        Me.txtCheque.Size = New System.Drawing.Size(71, 20)
        Me.txtCheque.TabIndex = 53
        '
        'calCheque
        '
        Me.calCheque.Location = New System.Drawing.Point(413, 22)
        Me.calCheque.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.calCheque.Name = "calCheque"
        Me.calCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calCheque.Properties.Mask.EditMask = "n2"
        Me.calCheque.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calCheque.Properties.MaxLength = 15
        Me.calCheque.Properties.ReadOnly = True
        Me.calCheque.Size = New System.Drawing.Size(85, 20)
        Me.calCheque.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(91, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Forma de Pagamento"
        '
        'cmbForma
        '
        Me.cmbForma.Location = New System.Drawing.Point(94, 22)
        Me.cmbForma.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbForma.Properties.Appearance.Options.UseFont = True
        Me.cmbForma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbForma.Size = New System.Drawing.Size(115, 20)
        Me.cmbForma.TabIndex = 51
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdConfirma.Image = Global.CydeVel.My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(4, 513)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(102, 41)
        Me.cmdConfirma.TabIndex = 67
        Me.cmdConfirma.Text = "Confirmar Pagamento"
        '
        'cmdDesmarcar
        '
        Me.cmdDesmarcar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDesmarcar.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDesmarcar.Appearance.Options.UseFont = True
        Me.cmdDesmarcar.Appearance.Options.UseTextOptions = True
        Me.cmdDesmarcar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdDesmarcar.Image = Global.CydeVel.My.Resources.Resources.Menos
        Me.cmdDesmarcar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdDesmarcar.Location = New System.Drawing.Point(209, 513)
        Me.cmdDesmarcar.Name = "cmdDesmarcar"
        Me.cmdDesmarcar.Size = New System.Drawing.Size(92, 41)
        Me.cmdDesmarcar.TabIndex = 72
        Me.cmdDesmarcar.Text = "Desmarcar Todos"
        '
        'cmdMarcar
        '
        Me.cmdMarcar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdMarcar.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMarcar.Appearance.Options.UseFont = True
        Me.cmdMarcar.Appearance.Options.UseTextOptions = True
        Me.cmdMarcar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdMarcar.Image = Global.CydeVel.My.Resources.Resources.Mais32
        Me.cmdMarcar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdMarcar.Location = New System.Drawing.Point(111, 513)
        Me.cmdMarcar.Name = "cmdMarcar"
        Me.cmdMarcar.Size = New System.Drawing.Size(92, 41)
        Me.cmdMarcar.TabIndex = 71
        Me.cmdMarcar.Text = "Marcar Todos"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(307, 522)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 152
        Me.pctHelp.TabStop = False
        '
        'MARCAR
        '
        Me.MARCAR.HeaderText = ""
        Me.MARCAR.Name = "MARCAR"
        Me.MARCAR.Width = 30
        '
        'CHAVECPAGAR
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CHAVECPAGAR.DefaultCellStyle = DataGridViewCellStyle12
        Me.CHAVECPAGAR.HeaderText = "Nº"
        Me.CHAVECPAGAR.MaxInputLength = 6
        Me.CHAVECPAGAR.Name = "CHAVECPAGAR"
        Me.CHAVECPAGAR.Visible = False
        Me.CHAVECPAGAR.Width = 40
        '
        'LOJA
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LOJA.DefaultCellStyle = DataGridViewCellStyle17
        Me.LOJA.HeaderText = "Loja/Centro Custo"
        Me.LOJA.Name = "LOJA"
        Me.LOJA.Width = 150
        '
        'CONTA
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CONTA.DefaultCellStyle = DataGridViewCellStyle18
        Me.CONTA.HeaderText = "Conta"
        Me.CONTA.MaxInputLength = 12
        Me.CONTA.Name = "CONTA"
        Me.CONTA.Width = 150
        '
        'FORNECEDOR
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FORNECEDOR.DefaultCellStyle = DataGridViewCellStyle19
        Me.FORNECEDOR.HeaderText = "Fornecedor"
        Me.FORNECEDOR.Name = "FORNECEDOR"
        Me.FORNECEDOR.Width = 150
        '
        'EMISSAO
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EMISSAO.DefaultCellStyle = DataGridViewCellStyle20
        Me.EMISSAO.HeaderText = "Emissão"
        Me.EMISSAO.Name = "EMISSAO"
        Me.EMISSAO.Visible = False
        Me.EMISSAO.Width = 80
        '
        'PARCELA
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PARCELA.DefaultCellStyle = DataGridViewCellStyle21
        Me.PARCELA.HeaderText = "Parcela"
        Me.PARCELA.Name = "PARCELA"
        Me.PARCELA.Width = 50
        '
        'VENCIMENTO
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.VENCIMENTO.DefaultCellStyle = DataGridViewCellStyle22
        Me.VENCIMENTO.HeaderText = "Vencimento"
        Me.VENCIMENTO.Name = "VENCIMENTO"
        Me.VENCIMENTO.Width = 70
        '
        'VALOR
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALOR.DefaultCellStyle = DataGridViewCellStyle23
        Me.VALOR.HeaderText = "Valor"
        Me.VALOR.Name = "VALOR"
        Me.VALOR.Width = 70
        '
        'CHAVECONTA
        '
        Me.CHAVECONTA.HeaderText = "CHAVECONTA"
        Me.CHAVECONTA.Name = "CHAVECONTA"
        Me.CHAVECONTA.Visible = False
        '
        'AUTOMATICO1
        '
        Me.AUTOMATICO1.HeaderText = "AUTOMATICO1"
        Me.AUTOMATICO1.Name = "AUTOMATICO1"
        Me.AUTOMATICO1.Visible = False
        '
        'DESMARCAR
        '
        Me.DESMARCAR.HeaderText = ""
        Me.DESMARCAR.Name = "DESMARCAR"
        Me.DESMARCAR.Width = 30
        '
        'conta2
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.conta2.DefaultCellStyle = DataGridViewCellStyle10
        Me.conta2.HeaderText = "Conta"
        Me.conta2.MaxInputLength = 12
        Me.conta2.Name = "conta2"
        Me.conta2.Width = 140
        '
        'fornecedor2
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.fornecedor2.DefaultCellStyle = DataGridViewCellStyle11
        Me.fornecedor2.HeaderText = "Fornecedor"
        Me.fornecedor2.Name = "fornecedor2"
        Me.fornecedor2.Width = 140
        '
        'parcela2
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.parcela2.DefaultCellStyle = DataGridViewCellStyle13
        Me.parcela2.HeaderText = "Parcela"
        Me.parcela2.Name = "parcela2"
        Me.parcela2.Width = 50
        '
        'vencimento2
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.vencimento2.DefaultCellStyle = DataGridViewCellStyle14
        Me.vencimento2.HeaderText = "Vencimento"
        Me.vencimento2.Name = "vencimento2"
        Me.vencimento2.Width = 75
        '
        'valor2
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.valor2.DefaultCellStyle = DataGridViewCellStyle15
        Me.valor2.HeaderText = "Valor a Pagar"
        Me.valor2.Name = "valor2"
        Me.valor2.Width = 90
        '
        'VALORPAGO
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALORPAGO.DefaultCellStyle = DataGridViewCellStyle16
        Me.VALORPAGO.HeaderText = "Valor Pago"
        Me.VALORPAGO.Name = "VALORPAGO"
        Me.VALORPAGO.Width = 90
        '
        'CHAVECONTA2
        '
        Me.CHAVECONTA2.HeaderText = "CHAVECONTA2"
        Me.CHAVECONTA2.Name = "CHAVECONTA2"
        Me.CHAVECONTA2.Visible = False
        '
        'CALCULAR
        '
        Me.CALCULAR.HeaderText = "Calcular"
        Me.CALCULAR.Image = CType(resources.GetObject("CALCULAR.Image"), System.Drawing.Image)
        Me.CALCULAR.Name = "CALCULAR"
        Me.CALCULAR.Width = 50
        '
        'AUTOMATICO2
        '
        Me.AUTOMATICO2.HeaderText = "AUTOMATICO2"
        Me.AUTOMATICO2.Name = "AUTOMATICO2"
        Me.AUTOMATICO2.Visible = False
        '
        'CHAVECPAGAR2
        '
        Me.CHAVECPAGAR2.HeaderText = "CHAVECPAGAR2"
        Me.CHAVECPAGAR2.Name = "CHAVECPAGAR2"
        Me.CHAVECPAGAR2.Visible = False
        '
        'frmMultiplos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(719, 564)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdDesmarcar)
        Me.Controls.Add(Me.cmdMarcar)
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdFiltro)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(735, 1200)
        Me.MinimumSize = New System.Drawing.Size(735, 550)
        Me.Name = "frmMultiplos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pagamentos Múltiplos"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.cmbConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.chkFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbUltimos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUltimos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.calNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.dbg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCompensado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbContaDebitada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
