<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaixarConta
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaixarConta))
        Me.dtePagto = New DevExpress.XtraEditors.DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.VALORPAGO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHEQUE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHAVECONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHAVEFORMA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FORMACHEQUE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FORMATERCEIROS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CONTACAIXA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CALCULAR = New System.Windows.Forms.DataGridViewImageColumn
        Me.cmbParcelas = New DevExpress.XtraEditors.SpinEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.lblConta = New System.Windows.Forms.Label
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.lblFornecedor = New System.Windows.Forms.Label
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.lblVencimento = New System.Windows.Forms.Label
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.lblSaldo = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblValor = New System.Windows.Forms.Label
        Me.chkCompensado = New System.Windows.Forms.CheckBox
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdMontar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbParcelas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtePagto
        '
        Me.dtePagto.EditValue = Nothing
        Me.dtePagto.Location = New System.Drawing.Point(12, 97)
        Me.dtePagto.Name = "dtePagto"
        Me.dtePagto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtePagto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtePagto.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtePagto.Size = New System.Drawing.Size(82, 20)
        Me.dtePagto.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 14)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "Dt.Pagamento"
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AllowUserToResizeColumns = False
        Me.dbg.AllowUserToResizeRows = False
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbg.ColumnHeadersHeight = 35
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VALORPAGO, Me.CHEQUE, Me.CHAVECONTA, Me.CHAVEFORMA, Me.FORMACHEQUE, Me.FORMATERCEIROS, Me.CONTACAIXA, Me.CALCULAR})
        Me.dbg.Location = New System.Drawing.Point(12, 152)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.Size = New System.Drawing.Size(530, 182)
        Me.dbg.TabIndex = 76
        '
        'VALORPAGO
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALORPAGO.DefaultCellStyle = DataGridViewCellStyle1
        Me.VALORPAGO.HeaderText = "Valor Pago"
        Me.VALORPAGO.MaxInputLength = 12
        Me.VALORPAGO.Name = "VALORPAGO"
        Me.VALORPAGO.Width = 85
        '
        'CHEQUE
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CHEQUE.DefaultCellStyle = DataGridViewCellStyle2
        Me.CHEQUE.HeaderText = "Nº Cheque"
        Me.CHEQUE.MaxInputLength = 6
        Me.CHEQUE.Name = "CHEQUE"
        Me.CHEQUE.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CHEQUE.Width = 90
        '
        'CHAVECONTA
        '
        Me.CHAVECONTA.HeaderText = "CHAVECONTA"
        Me.CHAVECONTA.Name = "CHAVECONTA"
        Me.CHAVECONTA.Visible = False
        '
        'CHAVEFORMA
        '
        Me.CHAVEFORMA.HeaderText = "CHAVEFORMA"
        Me.CHAVEFORMA.Name = "CHAVEFORMA"
        Me.CHAVEFORMA.Visible = False
        '
        'FORMACHEQUE
        '
        Me.FORMACHEQUE.HeaderText = "FORMACHEQUE"
        Me.FORMACHEQUE.Name = "FORMACHEQUE"
        Me.FORMACHEQUE.Visible = False
        '
        'FORMATERCEIROS
        '
        Me.FORMATERCEIROS.HeaderText = "FORMATERCEIROS"
        Me.FORMATERCEIROS.Name = "FORMATERCEIROS"
        Me.FORMATERCEIROS.Visible = False
        '
        'CONTACAIXA
        '
        Me.CONTACAIXA.HeaderText = "CONTACAIXA"
        Me.CONTACAIXA.Name = "CONTACAIXA"
        Me.CONTACAIXA.Visible = False
        '
        'CALCULAR
        '
        Me.CALCULAR.HeaderText = "Calcular"
        Me.CALCULAR.Image = CType(resources.GetObject("CALCULAR.Image"), System.Drawing.Image)
        Me.CALCULAR.Name = "CALCULAR"
        Me.CALCULAR.Width = 50
        '
        'cmbParcelas
        '
        Me.cmbParcelas.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelas.Location = New System.Drawing.Point(474, 97)
        Me.cmbParcelas.Name = "cmbParcelas"
        Me.cmbParcelas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbParcelas.Properties.Mask.EditMask = "n0"
        Me.cmbParcelas.Properties.MaxLength = 1
        Me.cmbParcelas.Properties.MaxValue = New Decimal(New Integer() {6, 0, 0, 0})
        Me.cmbParcelas.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelas.Size = New System.Drawing.Size(69, 20)
        Me.cmbParcelas.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(471, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 14)
        Me.Label8.TabIndex = 80
        Me.Label8.Text = "Qtd. Formas*"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(12, 74)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(531, 3)
        Me.Panel2.TabIndex = 81
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 339)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(530, 18)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "* Utilize este campo para pagar uma conta com mais de uma forma. Exemplo: Uma par" & _
            "te em cheque outra em dinheiro."
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.lblConta)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(138, 56)
        Me.GroupControl1.TabIndex = 83
        Me.GroupControl1.Text = "Conta"
        '
        'lblConta
        '
        Me.lblConta.Location = New System.Drawing.Point(0, 20)
        Me.lblConta.Name = "lblConta"
        Me.lblConta.Size = New System.Drawing.Size(119, 34)
        Me.lblConta.TabIndex = 0
        Me.lblConta.Text = "Label2"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.lblFornecedor)
        Me.GroupControl2.Location = New System.Drawing.Point(156, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(158, 56)
        Me.GroupControl2.TabIndex = 84
        Me.GroupControl2.Text = "Fornecedor"
        '
        'lblFornecedor
        '
        Me.lblFornecedor.Location = New System.Drawing.Point(0, 20)
        Me.lblFornecedor.Name = "lblFornecedor"
        Me.lblFornecedor.Size = New System.Drawing.Size(127, 34)
        Me.lblFornecedor.TabIndex = 1
        Me.lblFornecedor.Text = "Label2"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.lblVencimento)
        Me.GroupControl3.Location = New System.Drawing.Point(320, 12)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(97, 56)
        Me.GroupControl3.TabIndex = 85
        Me.GroupControl3.Text = "Vencimento"
        '
        'lblVencimento
        '
        Me.lblVencimento.Location = New System.Drawing.Point(0, 20)
        Me.lblVencimento.Name = "lblVencimento"
        Me.lblVencimento.Size = New System.Drawing.Size(78, 34)
        Me.lblVencimento.TabIndex = 2
        Me.lblVencimento.Text = "Label2"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.lblSaldo)
        Me.GroupControl4.Controls.Add(Me.Label3)
        Me.GroupControl4.Controls.Add(Me.Label2)
        Me.GroupControl4.Controls.Add(Me.lblValor)
        Me.GroupControl4.Location = New System.Drawing.Point(423, 12)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(120, 56)
        Me.GroupControl4.TabIndex = 86
        Me.GroupControl4.Text = "Valores"
        '
        'lblSaldo
        '
        Me.lblSaldo.Location = New System.Drawing.Point(56, 37)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(59, 14)
        Me.lblSaldo.TabIndex = 6
        Me.lblSaldo.Text = "Label3"
        Me.lblSaldo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Saldo:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "A Pagar:"
        '
        'lblValor
        '
        Me.lblValor.Location = New System.Drawing.Point(56, 20)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Size = New System.Drawing.Size(59, 14)
        Me.lblValor.TabIndex = 3
        Me.lblValor.Text = "Label3"
        Me.lblValor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkCompensado
        '
        Me.chkCompensado.AutoSize = True
        Me.chkCompensado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCompensado.Location = New System.Drawing.Point(12, 128)
        Me.chkCompensado.Name = "chkCompensado"
        Me.chkCompensado.Size = New System.Drawing.Size(263, 17)
        Me.chkCompensado.TabIndex = 2
        Me.chkCompensado.Text = "Considerar cheques emitidos como compensados."
        Me.chkCompensado.UseVisualStyleBackColor = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Calcular"
        Me.DataGridViewImageColumn1.Image = CType(resources.GetObject("DataGridViewImageColumn1.Image"), System.Drawing.Image)
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 50
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(488, 371)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 6
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 371)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 5
        Me.cmdConfirma.Text = "Baixar"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(72, 399)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 152
        Me.pctHelp.TabStop = False
        '
        'cmdMontar
        '
        Me.cmdMontar.Image = My.Resources.Resources.OK24
        Me.cmdMontar.Location = New System.Drawing.Point(474, 118)
        Me.cmdMontar.Name = "cmdMontar"
        Me.cmdMontar.Size = New System.Drawing.Size(69, 32)
        Me.cmdMontar.TabIndex = 4
        Me.cmdMontar.Text = "OK"
        '
        'frmBaixarConta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(554, 440)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.chkCompensado)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmbParcelas)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmdMontar)
        Me.Controls.Add(Me.dbg)
        Me.Controls.Add(Me.dtePagto)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmBaixarConta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Baixar Conta"
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbParcelas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtePagto As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents cmbParcelas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdMontar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblConta As System.Windows.Forms.Label
    Friend WithEvents lblFornecedor As System.Windows.Forms.Label
    Friend WithEvents lblVencimento As System.Windows.Forms.Label
    Friend WithEvents lblValor As System.Windows.Forms.Label
    Friend WithEvents chkCompensado As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSaldo As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents VALORPAGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHEQUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVECONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVEFORMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORMACHEQUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORMATERCEIROS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONTACAIXA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CALCULAR As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
End Class
