<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnual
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.GRUPO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JAN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FEV = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MAR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ABR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MAI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JUN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JUL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AGO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SETE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OUT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NOV = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DEZ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODGRUPO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODCONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.chkLoja = New DevExpress.XtraEditors.CheckEdit
        Me.cmbLoja = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.optContas = New System.Windows.Forms.RadioButton
        Me.optGrupos = New System.Windows.Forms.RadioButton
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.chkFornecedor = New DevExpress.XtraEditors.CheckEdit
        Me.cmbFornecedor = New DevExpress.XtraEditors.ComboBoxEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.cmbAno = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmdFiltro = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.chkFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbAno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AllowUserToResizeColumns = False
        Me.dbg.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dbg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbg.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dbg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dbg.ColumnHeadersHeight = 35
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GRUPO, Me.JAN, Me.FEV, Me.MAR, Me.ABR, Me.MAI, Me.JUN, Me.JUL, Me.AGO, Me.SETE, Me.OUT, Me.NOV, Me.DEZ, Me.TOTAL, Me.CODGRUPO, Me.CODCONTA})
        Me.dbg.GridColor = System.Drawing.Color.Silver
        Me.dbg.Location = New System.Drawing.Point(4, 90)
        Me.dbg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(969, 505)
        Me.dbg.TabIndex = 58
        '
        'GRUPO
        '
        Me.GRUPO.Frozen = True
        Me.GRUPO.HeaderText = "GRUPO"
        Me.GRUPO.Name = "GRUPO"
        Me.GRUPO.ReadOnly = True
        Me.GRUPO.Width = 190
        '
        'JAN
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.JAN.DefaultCellStyle = DataGridViewCellStyle2
        Me.JAN.HeaderText = "JAN"
        Me.JAN.Name = "JAN"
        Me.JAN.ReadOnly = True
        Me.JAN.Width = 70
        '
        'FEV
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.FEV.DefaultCellStyle = DataGridViewCellStyle3
        Me.FEV.HeaderText = "FEV"
        Me.FEV.Name = "FEV"
        Me.FEV.ReadOnly = True
        Me.FEV.Width = 70
        '
        'MAR
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MAR.DefaultCellStyle = DataGridViewCellStyle4
        Me.MAR.HeaderText = "MAR"
        Me.MAR.Name = "MAR"
        Me.MAR.ReadOnly = True
        Me.MAR.Width = 70
        '
        'ABR
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ABR.DefaultCellStyle = DataGridViewCellStyle5
        Me.ABR.HeaderText = "ABR"
        Me.ABR.Name = "ABR"
        Me.ABR.ReadOnly = True
        Me.ABR.Width = 70
        '
        'MAI
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MAI.DefaultCellStyle = DataGridViewCellStyle6
        Me.MAI.HeaderText = "MAI"
        Me.MAI.Name = "MAI"
        Me.MAI.ReadOnly = True
        Me.MAI.Width = 70
        '
        'JUN
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.JUN.DefaultCellStyle = DataGridViewCellStyle7
        Me.JUN.HeaderText = "JUN"
        Me.JUN.Name = "JUN"
        Me.JUN.ReadOnly = True
        Me.JUN.Width = 70
        '
        'JUL
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.JUL.DefaultCellStyle = DataGridViewCellStyle8
        Me.JUL.HeaderText = "JUL"
        Me.JUL.Name = "JUL"
        Me.JUL.ReadOnly = True
        Me.JUL.Width = 70
        '
        'AGO
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AGO.DefaultCellStyle = DataGridViewCellStyle9
        Me.AGO.HeaderText = "AGO"
        Me.AGO.Name = "AGO"
        Me.AGO.ReadOnly = True
        Me.AGO.Width = 70
        '
        'SETE
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SETE.DefaultCellStyle = DataGridViewCellStyle11
        Me.SETE.HeaderText = "SET"
        Me.SETE.Name = "SETE"
        Me.SETE.ReadOnly = True
        Me.SETE.Width = 70
        '
        'OUT
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.OUT.DefaultCellStyle = DataGridViewCellStyle12
        Me.OUT.HeaderText = "OUT"
        Me.OUT.Name = "OUT"
        Me.OUT.ReadOnly = True
        Me.OUT.Width = 70
        '
        'NOV
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.NOV.DefaultCellStyle = DataGridViewCellStyle13
        Me.NOV.HeaderText = "NOV"
        Me.NOV.Name = "NOV"
        Me.NOV.ReadOnly = True
        Me.NOV.Width = 70
        '
        'DEZ
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DEZ.DefaultCellStyle = DataGridViewCellStyle14
        Me.DEZ.HeaderText = "DEZ"
        Me.DEZ.Name = "DEZ"
        Me.DEZ.ReadOnly = True
        Me.DEZ.Width = 70
        '
        'TOTAL
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.TOTAL.DefaultCellStyle = DataGridViewCellStyle15
        Me.TOTAL.HeaderText = "TOTAL"
        Me.TOTAL.Name = "TOTAL"
        Me.TOTAL.ReadOnly = True
        Me.TOTAL.Width = 70
        '
        'CODGRUPO
        '
        Me.CODGRUPO.HeaderText = "CODGRUPO"
        Me.CODGRUPO.Name = "CODGRUPO"
        Me.CODGRUPO.ReadOnly = True
        Me.CODGRUPO.Visible = False
        '
        'CODCONTA
        '
        Me.CODCONTA.HeaderText = "CODCONTA"
        Me.CODCONTA.Name = "CODCONTA"
        Me.CODCONTA.ReadOnly = True
        Me.CODCONTA.Visible = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.chkLoja)
        Me.GroupControl3.Controls.Add(Me.cmbLoja)
        Me.GroupControl3.Location = New System.Drawing.Point(110, 6)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(142, 69)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Centro de Custo"
        '
        'chkLoja
        '
        Me.chkLoja.Location = New System.Drawing.Point(2, 22)
        Me.chkLoja.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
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
        Me.cmbLoja.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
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
        Me.GroupControl4.Controls.Add(Me.optContas)
        Me.GroupControl4.Controls.Add(Me.optGrupos)
        Me.GroupControl4.Location = New System.Drawing.Point(402, 6)
        Me.GroupControl4.LookAndFeel.SkinName = "Blue"
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(128, 69)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Tipo"
        '
        'optContas
        '
        Me.optContas.AutoSize = True
        Me.optContas.Location = New System.Drawing.Point(11, 45)
        Me.optContas.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.optContas.Name = "optContas"
        Me.optContas.Size = New System.Drawing.Size(107, 18)
        Me.optContas.TabIndex = 1
        Me.optContas.Text = "Grupos e Contas"
        Me.optContas.UseVisualStyleBackColor = True
        '
        'optGrupos
        '
        Me.optGrupos.AutoSize = True
        Me.optGrupos.Checked = True
        Me.optGrupos.Location = New System.Drawing.Point(11, 24)
        Me.optGrupos.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.optGrupos.Name = "optGrupos"
        Me.optGrupos.Size = New System.Drawing.Size(106, 18)
        Me.optGrupos.TabIndex = 0
        Me.optGrupos.TabStop = True
        Me.optGrupos.Text = "Somente Grupos"
        Me.optGrupos.UseVisualStyleBackColor = True
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.chkFornecedor)
        Me.GroupControl5.Controls.Add(Me.cmbFornecedor)
        Me.GroupControl5.Location = New System.Drawing.Point(256, 6)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(142, 69)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Fornecedor"
        '
        'chkFornecedor
        '
        Me.chkFornecedor.Location = New System.Drawing.Point(2, 22)
        Me.chkFornecedor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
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
        Me.cmbFornecedor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmbFornecedor.Name = "cmbFornecedor"
        Me.cmbFornecedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFornecedor.Properties.Appearance.Options.UseFont = True
        Me.cmbFornecedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFornecedor.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFornecedor.Size = New System.Drawing.Size(132, 19)
        Me.cmbFornecedor.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.cmdFiltro)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Location = New System.Drawing.Point(4, 5)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(969, 83)
        Me.PanelControl1.TabIndex = 64
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbAno)
        Me.GroupControl2.Location = New System.Drawing.Point(7, 6)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(99, 69)
        Me.GroupControl2.TabIndex = 63
        Me.GroupControl2.Text = "Exercício"
        '
        'cmbAno
        '
        Me.cmbAno.Location = New System.Drawing.Point(5, 43)
        Me.cmbAno.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbAno.Name = "cmbAno"
        Me.cmbAno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAno.Properties.Appearance.Options.UseFont = True
        Me.cmbAno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAno.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAno.Size = New System.Drawing.Size(89, 22)
        Me.cmbAno.TabIndex = 0
        '
        'cmdFiltro
        '
        Me.cmdFiltro.Image = My.Resources.Resources.Lupa
        Me.cmdFiltro.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFiltro.Location = New System.Drawing.Point(535, 6)
        Me.cmdFiltro.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdFiltro.Name = "cmdFiltro"
        Me.cmdFiltro.Size = New System.Drawing.Size(49, 69)
        Me.cmdFiltro.TabIndex = 62
        Me.cmdFiltro.Text = "Filtrar"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(64, 629)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 151
        Me.pctHelp.TabStop = False
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(918, 601)
        Me.cmdVoltar.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 2
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(4, 601)
        Me.cmdImprimir.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        '
        'frmAnual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 664)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.dbg)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MinimumSize = New System.Drawing.Size(800, 450)
        Me.Name = "frmAnual"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contas Pagas - Posição Anual"
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.chkFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFornecedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cmbAno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents cmdFiltro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkLoja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkFornecedor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbFornecedor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents optContas As System.Windows.Forms.RadioButton
    Friend WithEvents optGrupos As System.Windows.Forms.RadioButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbAno As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GRUPO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FEV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ABR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MAI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JUN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JUL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SETE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODGRUPO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODCONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
