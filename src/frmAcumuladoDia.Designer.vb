<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcumuladoDia
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.chkFornecedor = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbFornecedor = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbConta = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkConta = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbGrupo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkGrupo = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.chkLoja = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbLoja = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.chkTipo = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbTipo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit()
        Me.chkAte = New DevExpress.XtraEditors.CheckEdit()
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit()
        Me.chkDe = New DevExpress.XtraEditors.CheckEdit()
        Me.dbg = New System.Windows.Forms.DataGridView()
        Me.VENCIMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VALOR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ACUMULADO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbUltimos = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkUltimos = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdFiltro = New DevExpress.XtraEditors.SimpleButton()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton()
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
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbUltimos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUltimos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.chkFornecedor)
        Me.GroupControl5.Controls.Add(Me.cmbFornecedor)
        Me.GroupControl5.Location = New System.Drawing.Point(4, 320)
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
        Me.GroupControl4.Location = New System.Drawing.Point(4, 202)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(142, 115)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Conta"
        '
        'cmbConta
        '
        Me.cmbConta.Location = New System.Drawing.Point(5, 89)
        Me.cmbConta.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbConta.Name = "cmbConta"
        Me.cmbConta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConta.Properties.Appearance.Options.UseFont = True
        Me.cmbConta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbConta.Size = New System.Drawing.Size(133, 19)
        Me.cmbConta.TabIndex = 1
        '
        'chkConta
        '
        Me.chkConta.Location = New System.Drawing.Point(2, 69)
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
        Me.cmbGrupo.Location = New System.Drawing.Point(4, 45)
        Me.cmbGrupo.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbGrupo.Name = "cmbGrupo"
        Me.cmbGrupo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGrupo.Properties.Appearance.Options.UseFont = True
        Me.cmbGrupo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGrupo.Size = New System.Drawing.Size(133, 19)
        Me.cmbGrupo.TabIndex = 0
        '
        'chkGrupo
        '
        Me.chkGrupo.Location = New System.Drawing.Point(2, 24)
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
        Me.GroupControl3.Location = New System.Drawing.Point(4, 130)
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
        Me.GroupControl2.Location = New System.Drawing.Point(4, 464)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(142, 69)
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
        Me.cmbTipo.Size = New System.Drawing.Size(132, 19)
        Me.cmbTipo.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dteFinal)
        Me.GroupControl1.Controls.Add(Me.chkAte)
        Me.GroupControl1.Controls.Add(Me.dteInicio)
        Me.GroupControl1.Controls.Add(Me.chkDe)
        Me.GroupControl1.Location = New System.Drawing.Point(4, 58)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(142, 69)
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
        Me.dteFinal.Size = New System.Drawing.Size(87, 20)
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
        Me.dteInicio.Size = New System.Drawing.Size(87, 20)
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
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.dbg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbg.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dbg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.dbg.ColumnHeadersHeight = 35
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VENCIMENTO, Me.VALOR, Me.ACUMULADO})
        Me.dbg.Location = New System.Drawing.Point(161, 2)
        Me.dbg.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 30
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(389, 470)
        Me.dbg.TabIndex = 57
        '
        'VENCIMENTO
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VENCIMENTO.DefaultCellStyle = DataGridViewCellStyle16
        Me.VENCIMENTO.HeaderText = "Vencimento"
        Me.VENCIMENTO.Name = "VENCIMENTO"
        Me.VENCIMENTO.ReadOnly = True
        Me.VENCIMENTO.Width = 120
        '
        'VALOR
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VALOR.DefaultCellStyle = DataGridViewCellStyle17
        Me.VALOR.HeaderText = "Valor"
        Me.VALOR.Name = "VALOR"
        Me.VALOR.ReadOnly = True
        Me.VALOR.Width = 120
        '
        'ACUMULADO
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ACUMULADO.DefaultCellStyle = DataGridViewCellStyle18
        Me.ACUMULADO.HeaderText = "Acumulado"
        Me.ACUMULADO.Name = "ACUMULADO"
        Me.ACUMULADO.ReadOnly = True
        Me.ACUMULADO.Width = 120
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.cmbUltimos)
        Me.GroupControl9.Controls.Add(Me.chkUltimos)
        Me.GroupControl9.Location = New System.Drawing.Point(4, 392)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(142, 69)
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
        Me.cmbUltimos.Size = New System.Drawing.Size(133, 19)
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
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.cmdFiltro)
        Me.PanelControl1.Controls.Add(Me.GroupControl9)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(4, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(152, 538)
        Me.PanelControl1.TabIndex = 62
        '
        'cmdFiltro
        '
        Me.cmdFiltro.Image = My.Resources.Resources.Lupa
        Me.cmdFiltro.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdFiltro.Location = New System.Drawing.Point(4, 6)
        Me.cmdFiltro.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdFiltro.Name = "cmdFiltro"
        Me.cmdFiltro.Size = New System.Drawing.Size(84, 44)
        Me.cmdFiltro.TabIndex = 6
        Me.cmdFiltro.Text = "Filtrar"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(221, 507)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 151
        Me.pctHelp.TabStop = False
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdVoltar.Location = New System.Drawing.Point(495, 479)
        Me.cmdVoltar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 2
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdImprimir.Location = New System.Drawing.Point(161, 480)
        Me.cmdImprimir.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        '
        'frmAcumuladoDia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(558, 544)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.dbg)
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.MaximumSize = New System.Drawing.Size(574, 1200)
        Me.MinimumSize = New System.Drawing.Size(574, 580)
        Me.Name = "frmAcumuladoDia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Consultar Contas a Pagar Acumuladas Por Dia"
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
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbUltimos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUltimos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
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
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkFornecedor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbFornecedor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbConta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkConta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkGrupo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLoja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTipo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdFiltro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkUltimos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbUltimos As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents VENCIMENTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACUMULADO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
