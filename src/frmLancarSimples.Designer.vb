<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLancarSimples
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblNumero = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbContas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbGrupos = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.calValor = New DevExpress.XtraEditors.CalcEdit
        Me.dteEmissao = New DevExpress.XtraEditors.DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblNota = New System.Windows.Forms.Label
        Me.cmbFornecedores = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dteVencimento = New DevExpress.XtraEditors.DateEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtObs = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.dtePagamento = New DevExpress.XtraEditors.DateEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.calValorPago = New DevExpress.XtraEditors.CalcEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblStatus = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtDoc = New DevExpress.XtraEditors.TextEdit
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.chkAuto = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbLojas = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.chkBaixar = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.fraBaixa = New DevExpress.XtraEditors.GroupControl
        Me.Label13 = New System.Windows.Forms.Label
        Me.dtePagto = New DevExpress.XtraEditors.DateEdit
        Me.chkCompensado = New DevExpress.XtraEditors.CheckEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblTitCheque = New System.Windows.Forms.Label
        Me.calValorBaixa = New DevExpress.XtraEditors.CalcEdit
        Me.lblCheque = New System.Windows.Forms.Label
        Me.cmbContaDebitada = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbForma = New DevExpress.XtraEditors.ComboBoxEdit
        Me.txtCheque = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdDetalhar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdBuscarConta = New System.Windows.Forms.PictureBox
        Me.cmdBuscaFornecedor = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.cmbContas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGrupos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteEmissao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteEmissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFornecedores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePagamento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePagamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValorPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLojas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraBaixa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBaixa.SuspendLayout()
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCompensado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValorBaixa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbContaDebitada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdBuscarConta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdBuscaFornecedor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(12, 53)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(651, 3)
        Me.Panel2.TabIndex = 86
        '
        'lblNumero
        '
        Me.lblNumero.AutoSize = True
        Me.lblNumero.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero.ForeColor = System.Drawing.Color.Navy
        Me.lblNumero.Location = New System.Drawing.Point(9, 9)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(88, 16)
        Me.lblNumero.TabIndex = 90
        Me.lblNumero.Text = "Lançamento:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbContas)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbGrupos)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmdBuscarConta)
        Me.GroupBox1.Location = New System.Drawing.Point(227, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(439, 56)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'cmbContas
        '
        Me.cmbContas.Location = New System.Drawing.Point(202, 28)
        Me.cmbContas.Name = "cmbContas"
        Me.cmbContas.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbContas.Properties.Appearance.Options.UseFont = True
        Me.cmbContas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbContas.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbContas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbContas.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbContas.Size = New System.Drawing.Size(195, 20)
        Me.cmbContas.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 14)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Grupo de Conta"
        '
        'cmbGrupos
        '
        Me.cmbGrupos.Location = New System.Drawing.Point(7, 28)
        Me.cmbGrupos.Name = "cmbGrupos"
        Me.cmbGrupos.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGrupos.Properties.Appearance.Options.UseFont = True
        Me.cmbGrupos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbGrupos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbGrupos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGrupos.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGrupos.Size = New System.Drawing.Size(190, 20)
        Me.cmbGrupos.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(199, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 14)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Conta"
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(337, 142)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor.Properties.Precision = 2
        Me.calValor.Size = New System.Drawing.Size(87, 20)
        Me.calValor.TabIndex = 8
        '
        'dteEmissao
        '
        Me.dteEmissao.EditValue = Nothing
        Me.dteEmissao.Location = New System.Drawing.Point(131, 142)
        Me.dteEmissao.Name = "dteEmissao"
        Me.dteEmissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteEmissao.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteEmissao.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteEmissao.Size = New System.Drawing.Size(91, 20)
        Me.dteEmissao.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(128, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 14)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "Emissão"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(334, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 14)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "Valor"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(12, 114)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(651, 3)
        Me.Panel1.TabIndex = 85
        '
        'lblNota
        '
        Me.lblNota.AutoSize = True
        Me.lblNota.Location = New System.Drawing.Point(9, 125)
        Me.lblNota.Name = "lblNota"
        Me.lblNota.Size = New System.Drawing.Size(116, 14)
        Me.lblNota.TabIndex = 84
        Me.lblNota.Text = "Número do Documento"
        '
        'cmbFornecedores
        '
        Me.cmbFornecedores.Location = New System.Drawing.Point(429, 142)
        Me.cmbFornecedores.Name = "cmbFornecedores"
        Me.cmbFornecedores.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFornecedores.Properties.Appearance.Options.UseFont = True
        Me.cmbFornecedores.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbFornecedores.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbFornecedores.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFornecedores.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFornecedores.Size = New System.Drawing.Size(195, 20)
        Me.cmbFornecedores.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(426, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 14)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Fornecedor"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 14)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Centro de Custo"
        '
        'dteVencimento
        '
        Me.dteVencimento.EditValue = Nothing
        Me.dteVencimento.Location = New System.Drawing.Point(228, 142)
        Me.dteVencimento.Name = "dteVencimento"
        Me.dteVencimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteVencimento.Size = New System.Drawing.Size(103, 20)
        Me.dteVencimento.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(225, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 14)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "Vencimento"
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(12, 229)
        Me.txtObs.MaxLength = 0
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObs.Size = New System.Drawing.Size(651, 63)
        Me.txtObs.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 14)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "Observações"
        '
        'dtePagamento
        '
        Me.dtePagamento.EditValue = Nothing
        Me.dtePagamento.Location = New System.Drawing.Point(15, 33)
        Me.dtePagamento.Name = "dtePagamento"
        Me.dtePagamento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtePagamento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtePagamento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtePagamento.Size = New System.Drawing.Size(103, 20)
        Me.dtePagamento.TabIndex = 101
        Me.dtePagamento.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 14)
        Me.Label9.TabIndex = 104
        Me.Label9.Text = "Pagamento"
        Me.Label9.Visible = False
        '
        'calValorPago
        '
        Me.calValorPago.Location = New System.Drawing.Point(124, 33)
        Me.calValorPago.Name = "calValorPago"
        Me.calValorPago.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValorPago.Properties.Appearance.Options.UseFont = True
        Me.calValorPago.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValorPago.Properties.Mask.EditMask = "n2"
        Me.calValorPago.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValorPago.Properties.Precision = 2
        Me.calValorPago.Size = New System.Drawing.Size(87, 20)
        Me.calValorPago.TabIndex = 102
        Me.calValorPago.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(121, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 14)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "Valor Pago"
        Me.Label10.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(12, 170)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(651, 3)
        Me.Panel4.TabIndex = 105
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Maroon
        Me.lblStatus.Location = New System.Drawing.Point(9, 31)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(55, 14)
        Me.lblStatus.TabIndex = 106
        Me.lblStatus.Text = "lblStatus"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dtePagamento)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.calValorPago)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(186, 398)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(279, 57)
        Me.GroupBox2.TabIndex = 107
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Visible false"
        Me.GroupBox2.Visible = False
        '
        'txtDoc
        '
        Me.txtDoc.Location = New System.Drawing.Point(12, 142)
        Me.txtDoc.Name = "txtDoc"
        Me.txtDoc.Properties.MaxLength = 15
        Me.txtDoc.Size = New System.Drawing.Size(113, 20)
        Me.txtDoc.TabIndex = 5
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(12, 206)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(651, 3)
        Me.Panel3.TabIndex = 106
        '
        'chkAuto
        '
        Me.chkAuto.AutoSize = True
        Me.chkAuto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAuto.ForeColor = System.Drawing.Color.Maroon
        Me.chkAuto.Location = New System.Drawing.Point(12, 181)
        Me.chkAuto.Name = "chkAuto"
        Me.chkAuto.Size = New System.Drawing.Size(165, 19)
        Me.chkAuto.TabIndex = 108
        Me.chkAuto.Text = "Lançamento Automático"
        Me.chkAuto.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(183, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(474, 14)
        Me.Label11.TabIndex = 109
        Me.Label11.Text = "(Após o pagamento desta conta será gerado um novo lançamento com vencimento para " & _
            "30 dias)"
        '
        'cmbLojas
        '
        Me.cmbLojas.Location = New System.Drawing.Point(12, 81)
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
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(12, 298)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(651, 3)
        Me.Panel5.TabIndex = 107
        '
        'chkBaixar
        '
        Me.chkBaixar.AutoSize = True
        Me.chkBaixar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBaixar.ForeColor = System.Drawing.Color.Maroon
        Me.chkBaixar.Location = New System.Drawing.Point(12, 306)
        Me.chkBaixar.Name = "chkBaixar"
        Me.chkBaixar.Size = New System.Drawing.Size(91, 19)
        Me.chkBaixar.TabIndex = 111
        Me.chkBaixar.Text = "Conta Paga"
        Me.chkBaixar.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(109, 308)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(294, 14)
        Me.Label12.TabIndex = 112
        Me.Label12.Text = "(Utilizar esta opção para lançar contas que já foram pagas)"
        '
        'fraBaixa
        '
        Me.fraBaixa.Controls.Add(Me.Label13)
        Me.fraBaixa.Controls.Add(Me.dtePagto)
        Me.fraBaixa.Controls.Add(Me.chkCompensado)
        Me.fraBaixa.Controls.Add(Me.Label14)
        Me.fraBaixa.Controls.Add(Me.lblTitCheque)
        Me.fraBaixa.Controls.Add(Me.calValorBaixa)
        Me.fraBaixa.Controls.Add(Me.lblCheque)
        Me.fraBaixa.Controls.Add(Me.cmbContaDebitada)
        Me.fraBaixa.Controls.Add(Me.cmbForma)
        Me.fraBaixa.Controls.Add(Me.txtCheque)
        Me.fraBaixa.Controls.Add(Me.Label15)
        Me.fraBaixa.Location = New System.Drawing.Point(12, 326)
        Me.fraBaixa.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.fraBaixa.Name = "fraBaixa"
        Me.fraBaixa.Size = New System.Drawing.Size(651, 53)
        Me.fraBaixa.TabIndex = 113
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 14)
        Me.Label13.TabIndex = 71
        Me.Label13.Text = "Data Pagamento"
        '
        'dtePagto
        '
        Me.dtePagto.EditValue = Nothing
        Me.dtePagto.Location = New System.Drawing.Point(7, 26)
        Me.dtePagto.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dtePagto.Name = "dtePagto"
        Me.dtePagto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtePagto.Properties.Appearance.Options.UseFont = True
        Me.dtePagto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtePagto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtePagto.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtePagto.Size = New System.Drawing.Size(88, 20)
        Me.dtePagto.TabIndex = 13
        '
        'chkCompensado
        '
        Me.chkCompensado.Location = New System.Drawing.Point(532, 20)
        Me.chkCompensado.Name = "chkCompensado"
        Me.chkCompensado.Properties.Appearance.Options.UseTextOptions = True
        Me.chkCompensado.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkCompensado.Properties.Caption = "Considerar cheque como compensado"
        Me.chkCompensado.Size = New System.Drawing.Size(113, 31)
        Me.chkCompensado.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(330, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 14)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "Conta Debitada"
        '
        'lblTitCheque
        '
        Me.lblTitCheque.AutoSize = True
        Me.lblTitCheque.Location = New System.Drawing.Point(97, 5)
        Me.lblTitCheque.Name = "lblTitCheque"
        Me.lblTitCheque.Size = New System.Drawing.Size(60, 14)
        Me.lblTitCheque.TabIndex = 8
        Me.lblTitCheque.Text = "Valor Pago"
        '
        'calValorBaixa
        '
        Me.calValorBaixa.Location = New System.Drawing.Point(100, 26)
        Me.calValorBaixa.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.calValorBaixa.Name = "calValorBaixa"
        Me.calValorBaixa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValorBaixa.Properties.Mask.EditMask = "n2"
        Me.calValorBaixa.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValorBaixa.Properties.MaxLength = 15
        Me.calValorBaixa.Size = New System.Drawing.Size(85, 20)
        Me.calValorBaixa.TabIndex = 14
        '
        'lblCheque
        '
        Me.lblCheque.AutoSize = True
        Me.lblCheque.Location = New System.Drawing.Point(453, 5)
        Me.lblCheque.Name = "lblCheque"
        Me.lblCheque.Size = New System.Drawing.Size(74, 14)
        Me.lblCheque.TabIndex = 6
        Me.lblCheque.Text = "Nº do Cheque"
        '
        'cmbContaDebitada
        '
        Me.cmbContaDebitada.Location = New System.Drawing.Point(333, 26)
        Me.cmbContaDebitada.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbContaDebitada.Name = "cmbContaDebitada"
        Me.cmbContaDebitada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbContaDebitada.Properties.Appearance.Options.UseFont = True
        Me.cmbContaDebitada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbContaDebitada.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbContaDebitada.Size = New System.Drawing.Size(118, 20)
        Me.cmbContaDebitada.TabIndex = 16
        '
        'cmbForma
        '
        Me.cmbForma.Location = New System.Drawing.Point(191, 26)
        Me.cmbForma.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbForma.Properties.Appearance.Options.UseFont = True
        Me.cmbForma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbForma.Size = New System.Drawing.Size(136, 20)
        Me.cmbForma.TabIndex = 15
        '
        'txtCheque
        '
        Me.txtCheque.Location = New System.Drawing.Point(456, 26)
        Me.txtCheque.Name = "txtCheque"
        Me.txtCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheque.Properties.Appearance.Options.UseFont = True
        Me.txtCheque.Properties.MaxLength = 6
        Me.txtCheque.Size = New System.Drawing.Size(71, 20)
        Me.txtCheque.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(188, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 14)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Forma de Pagamento"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(12, 386)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(651, 3)
        Me.Panel6.TabIndex = 108
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(608, 395)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 20
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 395)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 19
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(71, 423)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 152
        Me.pctHelp.TabStop = False
        '
        'cmdDetalhar
        '
        Me.cmdDetalhar.Image = My.Resources.Resources.Mais16
        Me.cmdDetalhar.Location = New System.Drawing.Point(531, 21)
        Me.cmdDetalhar.Name = "cmdDetalhar"
        Me.cmdDetalhar.Size = New System.Drawing.Size(135, 26)
        Me.cmdDetalhar.TabIndex = 110
        Me.cmdDetalhar.Text = "Detalhar Pagamento"
        '
        'cmdBuscarConta
        '
        Me.cmdBuscarConta.BackColor = System.Drawing.Color.Transparent
        Me.cmdBuscarConta.Image = My.Resources.Resources.Lupa
        Me.cmdBuscarConta.Location = New System.Drawing.Point(402, 18)
        Me.cmdBuscarConta.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdBuscarConta.Name = "cmdBuscarConta"
        Me.cmdBuscarConta.Size = New System.Drawing.Size(32, 32)
        Me.cmdBuscarConta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.cmdBuscarConta.TabIndex = 67
        Me.cmdBuscarConta.TabStop = False
        '
        'cmdBuscaFornecedor
        '
        Me.cmdBuscaFornecedor.BackColor = System.Drawing.Color.Transparent
        Me.cmdBuscaFornecedor.Image = My.Resources.Resources.Lupa
        Me.cmdBuscaFornecedor.Location = New System.Drawing.Point(629, 132)
        Me.cmdBuscaFornecedor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdBuscaFornecedor.Name = "cmdBuscaFornecedor"
        Me.cmdBuscaFornecedor.Size = New System.Drawing.Size(32, 32)
        Me.cmdBuscaFornecedor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.cmdBuscaFornecedor.TabIndex = 83
        Me.cmdBuscaFornecedor.TabStop = False
        '
        'frmLancarSimples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(677, 467)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.fraBaixa)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.cmbLojas)
        Me.Controls.Add(Me.chkBaixar)
        Me.Controls.Add(Me.cmdDetalhar)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.chkAuto)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.txtDoc)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.dteVencimento)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblNumero)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.calValor)
        Me.Controls.Add(Me.dteEmissao)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblNota)
        Me.Controls.Add(Me.cmbFornecedores)
        Me.Controls.Add(Me.cmdBuscaFornecedor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmLancarSimples"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lançamento Simples"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cmbContas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGrupos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFornecedores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePagamento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePagamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValorPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLojas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraBaixa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBaixa.ResumeLayout(False)
        Me.fraBaixa.PerformLayout()
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCompensado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValorBaixa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbContaDebitada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdBuscarConta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdBuscaFornecedor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblNumero As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdBuscarConta As System.Windows.Forms.PictureBox
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents dteEmissao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblNota As System.Windows.Forms.Label
    Friend WithEvents cmbFornecedores As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmdBuscaFornecedor As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dteVencimento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtObs As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtePagamento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents calValorPago As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDoc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents chkAuto As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmdDetalhar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbContas As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbGrupos As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbLojas As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents chkBaixar As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents fraBaixa As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents dtePagto As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTitCheque As System.Windows.Forms.Label
    Friend WithEvents calValorBaixa As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmbForma As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkCompensado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbContaDebitada As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCheque As System.Windows.Forms.Label
    Friend WithEvents txtCheque As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
