<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChequesEmitidos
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.cmbStatusc = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkStatusc = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.cmbStatusp = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkStatusp = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.chkAte = New DevExpress.XtraEditors.CheckEdit
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.chkDe = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.chkForma = New DevExpress.XtraEditors.CheckEdit
        Me.cmbForma = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmbConta = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkConta = New DevExpress.XtraEditors.CheckEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.txtDoc = New DevExpress.XtraEditors.TextEdit
        Me.chkDoc = New DevExpress.XtraEditors.CheckEdit
        Me.cmdFiltro = New DevExpress.XtraEditors.SimpleButton
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.DETALHAR = New System.Windows.Forms.DataGridViewImageColumn
        Me.CHEQUE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EMISSAO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FORMA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUSP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUSC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INDICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdTotal = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdStatusc = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbStatusc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStatusc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.cmbStatusp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStatusp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.chkForma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(4, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(715, 104)
        Me.XtraTabControl1.TabIndex = 62
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(706, 73)
        Me.XtraTabPage1.Text = "Básicos"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbStatusc)
        Me.GroupControl2.Controls.Add(Me.chkStatusc)
        Me.GroupControl2.Location = New System.Drawing.Point(570, 4)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(134, 69)
        Me.GroupControl2.TabIndex = 11
        Me.GroupControl2.Text = "Status do Cheque"
        '
        'cmbStatusc
        '
        Me.cmbStatusc.Location = New System.Drawing.Point(4, 44)
        Me.cmbStatusc.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbStatusc.Name = "cmbStatusc"
        Me.cmbStatusc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStatusc.Properties.Appearance.Options.UseFont = True
        Me.cmbStatusc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatusc.Properties.Items.AddRange(New Object() {"COMPENSADO", "NÃO COMPENSADO"})
        Me.cmbStatusc.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbStatusc.Size = New System.Drawing.Size(126, 19)
        Me.cmbStatusc.TabIndex = 4
        '
        'chkStatusc
        '
        Me.chkStatusc.Location = New System.Drawing.Point(2, 22)
        Me.chkStatusc.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkStatusc.Name = "chkStatusc"
        Me.chkStatusc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStatusc.Properties.Appearance.Options.UseFont = True
        Me.chkStatusc.Properties.Caption = ""
        Me.chkStatusc.Size = New System.Drawing.Size(38, 19)
        Me.chkStatusc.TabIndex = 3
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.cmbStatusp)
        Me.GroupControl9.Controls.Add(Me.chkStatusp)
        Me.GroupControl9.Location = New System.Drawing.Point(451, 4)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(115, 69)
        Me.GroupControl9.TabIndex = 10
        Me.GroupControl9.Text = "Status do Pagamento"
        '
        'cmbStatusp
        '
        Me.cmbStatusp.Location = New System.Drawing.Point(4, 44)
        Me.cmbStatusp.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbStatusp.Name = "cmbStatusp"
        Me.cmbStatusp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStatusp.Properties.Appearance.Options.UseFont = True
        Me.cmbStatusp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatusp.Properties.Items.AddRange(New Object() {"ABERTO", "PAGO"})
        Me.cmbStatusp.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbStatusp.Size = New System.Drawing.Size(107, 19)
        Me.cmbStatusp.TabIndex = 4
        '
        'chkStatusp
        '
        Me.chkStatusp.Location = New System.Drawing.Point(2, 22)
        Me.chkStatusp.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkStatusp.Name = "chkStatusp"
        Me.chkStatusp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStatusp.Properties.Appearance.Options.UseFont = True
        Me.chkStatusp.Properties.Caption = ""
        Me.chkStatusp.Size = New System.Drawing.Size(38, 19)
        Me.chkStatusp.TabIndex = 3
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
        Me.GroupControl1.Text = "Período de Emissão"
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
        CType(Me.dteFinal.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        CType(Me.dteFinal.Properties.VistaTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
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
        CType(Me.dteInicio.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        CType(Me.dteInicio.Properties.VistaTimeProperties, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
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
        Me.GroupControl3.Controls.Add(Me.chkForma)
        Me.GroupControl3.Controls.Add(Me.cmbForma)
        Me.GroupControl3.Location = New System.Drawing.Point(145, 4)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(149, 69)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Forma de Pagamento"
        '
        'chkForma
        '
        Me.chkForma.Location = New System.Drawing.Point(2, 22)
        Me.chkForma.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkForma.Name = "chkForma"
        Me.chkForma.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkForma.Properties.Appearance.Options.UseFont = True
        Me.chkForma.Properties.Caption = ""
        Me.chkForma.Size = New System.Drawing.Size(38, 19)
        Me.chkForma.TabIndex = 4
        '
        'cmbForma
        '
        Me.cmbForma.Location = New System.Drawing.Point(4, 44)
        Me.cmbForma.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbForma.Properties.Appearance.Options.UseFont = True
        Me.cmbForma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbForma.Size = New System.Drawing.Size(140, 19)
        Me.cmbForma.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cmbConta)
        Me.GroupControl4.Controls.Add(Me.chkConta)
        Me.GroupControl4.Location = New System.Drawing.Point(298, 4)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(149, 69)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Conta Debitada"
        '
        'cmbConta
        '
        Me.cmbConta.Location = New System.Drawing.Point(7, 43)
        Me.cmbConta.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbConta.Name = "cmbConta"
        Me.cmbConta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConta.Properties.Appearance.Options.UseFont = True
        Me.cmbConta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbConta.Size = New System.Drawing.Size(135, 19)
        Me.cmbConta.TabIndex = 1
        '
        'chkConta
        '
        Me.chkConta.Location = New System.Drawing.Point(5, 21)
        Me.chkConta.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkConta.Name = "chkConta"
        Me.chkConta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkConta.Properties.Appearance.Options.UseFont = True
        Me.chkConta.Properties.Caption = ""
        Me.chkConta.Size = New System.Drawing.Size(53, 19)
        Me.chkConta.TabIndex = 2
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(706, 73)
        Me.XtraTabPage2.Text = "Outros"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.txtDoc)
        Me.GroupControl8.Controls.Add(Me.chkDoc)
        Me.GroupControl8.Location = New System.Drawing.Point(4, 4)
        Me.GroupControl8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(106, 69)
        Me.GroupControl8.TabIndex = 8
        Me.GroupControl8.Text = "Nº do Cheque"
        '
        'txtDoc
        '
        Me.txtDoc.Location = New System.Drawing.Point(4, 43)
        Me.txtDoc.Name = "txtDoc"
        Me.txtDoc.Properties.MaxLength = 6
        Me.txtDoc.Size = New System.Drawing.Size(97, 20)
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
        'cmdFiltro
        '
        Me.cmdFiltro.Image = My.Resources.Resources.Lupa
        Me.cmdFiltro.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltro.Location = New System.Drawing.Point(724, 32)
        Me.cmdFiltro.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdFiltro.Name = "cmdFiltro"
        Me.cmdFiltro.Size = New System.Drawing.Size(49, 69)
        Me.cmdFiltro.TabIndex = 63
        Me.cmdFiltro.Text = "Filtrar"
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
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DETALHAR, Me.CHEQUE, Me.VALOR, Me.CONTA, Me.EMISSAO, Me.FORMA, Me.STATUSP, Me.STATUSC, Me.INDICE})
        Me.dbg.Location = New System.Drawing.Point(4, 109)
        Me.dbg.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(769, 383)
        Me.dbg.TabIndex = 64
        '
        'DETALHAR
        '
        Me.DETALHAR.HeaderText = "Detalhe"
        Me.DETALHAR.Image = My.Resources.Resources.Mais16
        Me.DETALHAR.Name = "DETALHAR"
        Me.DETALHAR.ReadOnly = True
        Me.DETALHAR.Width = 52
        '
        'CHEQUE
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CHEQUE.DefaultCellStyle = DataGridViewCellStyle2
        Me.CHEQUE.HeaderText = "Cheque"
        Me.CHEQUE.Name = "CHEQUE"
        Me.CHEQUE.ReadOnly = True
        Me.CHEQUE.Width = 70
        '
        'VALOR
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALOR.DefaultCellStyle = DataGridViewCellStyle3
        Me.VALOR.HeaderText = "Valor"
        Me.VALOR.Name = "VALOR"
        Me.VALOR.ReadOnly = True
        Me.VALOR.Width = 70
        '
        'CONTA
        '
        Me.CONTA.HeaderText = "Conta"
        Me.CONTA.Name = "CONTA"
        Me.CONTA.ReadOnly = True
        Me.CONTA.Width = 140
        '
        'EMISSAO
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EMISSAO.DefaultCellStyle = DataGridViewCellStyle4
        Me.EMISSAO.HeaderText = "Emissão"
        Me.EMISSAO.Name = "EMISSAO"
        Me.EMISSAO.ReadOnly = True
        Me.EMISSAO.Width = 70
        '
        'FORMA
        '
        Me.FORMA.HeaderText = "Forma de Pagamento"
        Me.FORMA.Name = "FORMA"
        Me.FORMA.ReadOnly = True
        Me.FORMA.Width = 140
        '
        'STATUSP
        '
        Me.STATUSP.HeaderText = "Status Pagamento"
        Me.STATUSP.Name = "STATUSP"
        Me.STATUSP.ReadOnly = True
        '
        'STATUSC
        '
        Me.STATUSC.HeaderText = "Status Cheque"
        Me.STATUSC.Name = "STATUSC"
        Me.STATUSC.ReadOnly = True
        '
        'INDICE
        '
        Me.INDICE.HeaderText = "INDICE"
        Me.INDICE.Name = "INDICE"
        Me.INDICE.ReadOnly = True
        Me.INDICE.Visible = False
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(718, 500)
        Me.cmdVoltar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 4
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdTotal
        '
        Me.cmdTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTotal.Image = My.Resources.Resources.Calculadora32
        Me.cmdTotal.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTotal.Location = New System.Drawing.Point(64, 500)
        Me.cmdTotal.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdTotal.Name = "cmdTotal"
        Me.cmdTotal.Size = New System.Drawing.Size(55, 60)
        Me.cmdTotal.TabIndex = 2
        Me.cmdTotal.Text = "Total"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(5, 500)
        Me.cmdImprimir.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        '
        'cmdStatusc
        '
        Me.cmdStatusc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdStatusc.Image = My.Resources.Resources.Alterar
        Me.cmdStatusc.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdStatusc.Location = New System.Drawing.Point(123, 501)
        Me.cmdStatusc.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdStatusc.Name = "cmdStatusc"
        Me.cmdStatusc.Size = New System.Drawing.Size(116, 59)
        Me.cmdStatusc.TabIndex = 3
        Me.cmdStatusc.Text = "Troca Status Cheque"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(244, 528)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 151
        Me.pctHelp.TabStop = False
        '
        'frmChequesEmitidos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdTotal)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.cmdStatusc)
        Me.Controls.Add(Me.dbg)
        Me.Controls.Add(Me.cmdFiltro)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(800, 1200)
        Me.Name = "frmChequesEmitidos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cheques Emitidos"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cmbStatusc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStatusc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.cmbStatusp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStatusp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.chkForma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.cmbConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkAte As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkDe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkForma As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbForma As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbConta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkConta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkDoc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdFiltro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbStatusc As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkStatusc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbStatusp As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkStatusp As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTotal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdStatusc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents DETALHAR As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CHEQUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMISSAO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUSP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUSC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INDICE As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
