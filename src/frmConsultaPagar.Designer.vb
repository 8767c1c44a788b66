<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaPagar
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
        Me.cmdFiltro = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.calNumero = New DevExpress.XtraEditors.CalcEdit
        Me.chkNumero = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.calValor = New DevExpress.XtraEditors.CalcEdit
        Me.chkValor = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.chkFornecedor = New DevExpress.XtraEditors.CheckEdit
        Me.cmbFornecedor = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmbConta = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkConta = New DevExpress.XtraEditors.CheckEdit
        Me.cmbGrupo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkGrupo = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.chkLoja = New DevExpress.XtraEditors.CheckEdit
        Me.cmbLoja = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.chkTipo = New DevExpress.XtraEditors.CheckEdit
        Me.cmbTipo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.chkAte = New DevExpress.XtraEditors.CheckEdit
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.chkDe = New DevExpress.XtraEditors.CheckEdit
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.DIGITAL = New System.Windows.Forms.DataGridViewImageColumn
        Me.CHAVECPAGAR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LOJA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FORNECEDOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EMISSAO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PARCELA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VENCIMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdEditar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdTotal = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.cmbUltimos = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkUltimos = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.txtDoc = New DevExpress.XtraEditors.TextEdit
        Me.chkDoc = New DevExpress.XtraEditors.CheckEdit
        Me.cmdEditarLancamento = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.calNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.chkFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGrupo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.chkTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbUltimos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUltimos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItem3.Caption = "Tipo de Lançamento"
        Me.BarButtonItem3.Id = 8
        Me.BarButtonItem3.Name = "BarButtonItem3"
        Me.BarButtonItem3.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.BarButtonItem3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItem4.Caption = "Tipo de Lançamento"
        Me.BarButtonItem4.Id = 8
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.BarButtonItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'cmdFiltro
        '
        Me.cmdFiltro.Image = My.Resources.Resources.Lupa
        Me.cmdFiltro.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltro.Location = New System.Drawing.Point(666, 32)
        Me.cmdFiltro.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdFiltro.Name = "cmdFiltro"
        Me.cmdFiltro.Size = New System.Drawing.Size(49, 69)
        Me.cmdFiltro.TabIndex = 6
        Me.cmdFiltro.Text = "Filtrar"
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
        Me.dteFinal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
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
        Me.dteInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dbg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dbg.ColumnHeadersHeight = 35
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DIGITAL, Me.CHAVECPAGAR, Me.LOJA, Me.CONTA, Me.FORNECEDOR, Me.EMISSAO, Me.PARCELA, Me.VENCIMENTO, Me.VALOR})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dbg.DefaultCellStyle = DataGridViewCellStyle4
        Me.dbg.Location = New System.Drawing.Point(4, 114)
        Me.dbg.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dbg.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(777, 377)
        Me.dbg.TabIndex = 57
        '
        'DIGITAL
        '
        Me.DIGITAL.HeaderText = "Digital"
        Me.DIGITAL.Image = My.Resources.Resources.CDp
        Me.DIGITAL.Name = "DIGITAL"
        Me.DIGITAL.ReadOnly = True
        Me.DIGITAL.Width = 40
        '
        'CHAVECPAGAR
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CHAVECPAGAR.DefaultCellStyle = DataGridViewCellStyle3
        Me.CHAVECPAGAR.HeaderText = "Nº"
        Me.CHAVECPAGAR.MaxInputLength = 6
        Me.CHAVECPAGAR.Name = "CHAVECPAGAR"
        Me.CHAVECPAGAR.ReadOnly = True
        Me.CHAVECPAGAR.Width = 40
        '
        'LOJA
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LOJA.DefaultCellStyle = DataGridViewCellStyle6
        Me.LOJA.HeaderText = "Loja/Centro Custo"
        Me.LOJA.Name = "LOJA"
        Me.LOJA.ReadOnly = True
        Me.LOJA.Width = 130
        '
        'CONTA
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CONTA.DefaultCellStyle = DataGridViewCellStyle7
        Me.CONTA.HeaderText = "Conta"
        Me.CONTA.MaxInputLength = 12
        Me.CONTA.Name = "CONTA"
        Me.CONTA.ReadOnly = True
        Me.CONTA.Width = 130
        '
        'FORNECEDOR
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FORNECEDOR.DefaultCellStyle = DataGridViewCellStyle8
        Me.FORNECEDOR.HeaderText = "Fornecedor"
        Me.FORNECEDOR.Name = "FORNECEDOR"
        Me.FORNECEDOR.ReadOnly = True
        Me.FORNECEDOR.Width = 130
        '
        'EMISSAO
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EMISSAO.DefaultCellStyle = DataGridViewCellStyle9
        Me.EMISSAO.HeaderText = "Emissão"
        Me.EMISSAO.Name = "EMISSAO"
        Me.EMISSAO.ReadOnly = True
        Me.EMISSAO.Width = 80
        '
        'PARCELA
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PARCELA.DefaultCellStyle = DataGridViewCellStyle10
        Me.PARCELA.HeaderText = "Parcela"
        Me.PARCELA.Name = "PARCELA"
        Me.PARCELA.ReadOnly = True
        Me.PARCELA.Width = 50
        '
        'VENCIMENTO
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.VENCIMENTO.DefaultCellStyle = DataGridViewCellStyle11
        Me.VENCIMENTO.HeaderText = "Vencimento"
        Me.VENCIMENTO.Name = "VENCIMENTO"
        Me.VENCIMENTO.ReadOnly = True
        Me.VENCIMENTO.Width = 75
        '
        'VALOR
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALOR.DefaultCellStyle = DataGridViewCellStyle12
        Me.VALOR.HeaderText = "Valor"
        Me.VALOR.Name = "VALOR"
        Me.VALOR.ReadOnly = True
        Me.VALOR.Width = 75
        '
        'cmdEditar
        '
        Me.cmdEditar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEditar.Image = My.Resources.Resources.OK32
        Me.cmdEditar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEditar.Location = New System.Drawing.Point(122, 499)
        Me.cmdEditar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdEditar.Name = "cmdEditar"
        Me.cmdEditar.Size = New System.Drawing.Size(55, 60)
        Me.cmdEditar.TabIndex = 3
        Me.cmdEditar.Text = "Baixar"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(4, 499)
        Me.cmdImprimir.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        '
        'cmdTotal
        '
        Me.cmdTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTotal.Image = My.Resources.Resources.Calculadora32
        Me.cmdTotal.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTotal.Location = New System.Drawing.Point(63, 499)
        Me.cmdTotal.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdTotal.Name = "cmdTotal"
        Me.cmdTotal.Size = New System.Drawing.Size(55, 60)
        Me.cmdTotal.TabIndex = 2
        Me.cmdTotal.Text = "Total"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(726, 499)
        Me.cmdVoltar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 5
        Me.cmdVoltar.Text = "Voltar"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(4, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(657, 104)
        Me.XtraTabControl1.TabIndex = 61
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
        'cmdEditarLancamento
        '
        Me.cmdEditarLancamento.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEditarLancamento.Image = My.Resources.Resources.Alterar
        Me.cmdEditarLancamento.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEditarLancamento.Location = New System.Drawing.Point(181, 498)
        Me.cmdEditarLancamento.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdEditarLancamento.Name = "cmdEditarLancamento"
        Me.cmdEditarLancamento.Size = New System.Drawing.Size(55, 60)
        Me.cmdEditarLancamento.TabIndex = 4
        Me.cmdEditarLancamento.Text = "Editar"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(241, 527)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 151
        Me.pctHelp.TabStop = False
        '
        'frmConsultaPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdEditarLancamento)
        Me.Controls.Add(Me.cmdFiltro)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdTotal)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.cmdEditar)
        Me.Controls.Add(Me.dbg)
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.MaximumSize = New System.Drawing.Size(800, 1200)
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "frmConsultaPagar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Consultar Contas a Pagar"
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.calNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.chkFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.cmbConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGrupo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.chkTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbUltimos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUltimos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbGrupo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTipo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkAte As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkDe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents chkValor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkFornecedor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbFornecedor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbConta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkConta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGrupo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLoja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTipo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdFiltro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkNumero As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents calNumero As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmdEditar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTotal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkUltimos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkDoc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbUltimos As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtDoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdEditarLancamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents DIGITAL As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CHAVECPAGAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOJA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORNECEDOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMISSAO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PARCELA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VENCIMENTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALOR As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
