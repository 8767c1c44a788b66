<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplementar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.dtePagto = New DevExpress.XtraEditors.DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.chkCompensado = New System.Windows.Forms.CheckBox
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.FORMA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALORPAGO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHEQUE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHAVEPPAGAR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.lblValor = New DevExpress.XtraEditors.LabelControl
        Me.cmbForma = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cmbConta = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblCheque = New System.Windows.Forms.Label
        Me.txtCheque = New DevExpress.XtraEditors.TextEdit
        Me.calValor = New DevExpress.XtraEditors.CalcEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtePagto
        '
        Me.dtePagto.EditValue = Nothing
        Me.dtePagto.Location = New System.Drawing.Point(12, 289)
        Me.dtePagto.Name = "dtePagto"
        Me.dtePagto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.dtePagto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtePagto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtePagto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtePagto.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dtePagto.Size = New System.Drawing.Size(80, 20)
        Me.dtePagto.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 273)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 14)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "Data"
        '
        'chkCompensado
        '
        Me.chkCompensado.AutoSize = True
        Me.chkCompensado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCompensado.Location = New System.Drawing.Point(12, 367)
        Me.chkCompensado.Name = "chkCompensado"
        Me.chkCompensado.Size = New System.Drawing.Size(263, 17)
        Me.chkCompensado.TabIndex = 6
        Me.chkCompensado.Text = "Considerar cheques emitidos como compensados."
        Me.chkCompensado.UseVisualStyleBackColor = True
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
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FORMA, Me.CONTA, Me.VALORPAGO, Me.CHEQUE, Me.CHAVEPPAGAR})
        Me.dbg.Location = New System.Drawing.Point(12, 71)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dbg.Size = New System.Drawing.Size(489, 171)
        Me.dbg.TabIndex = 102
        '
        'FORMA
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.FORMA.DefaultCellStyle = DataGridViewCellStyle1
        Me.FORMA.HeaderText = "Forma de Pagamento"
        Me.FORMA.MaxInputLength = 3
        Me.FORMA.Name = "FORMA"
        Me.FORMA.Width = 150
        '
        'CONTA
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.CONTA.DefaultCellStyle = DataGridViewCellStyle2
        Me.CONTA.HeaderText = "Conta Debitada"
        Me.CONTA.MaxInputLength = 13
        Me.CONTA.Name = "CONTA"
        Me.CONTA.Width = 150
        '
        'VALORPAGO
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALORPAGO.DefaultCellStyle = DataGridViewCellStyle3
        Me.VALORPAGO.HeaderText = "Valor Pago"
        Me.VALORPAGO.Name = "VALORPAGO"
        Me.VALORPAGO.Width = 80
        '
        'CHEQUE
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CHEQUE.DefaultCellStyle = DataGridViewCellStyle4
        Me.CHEQUE.HeaderText = "Nº do Cheque"
        Me.CHEQUE.Name = "CHEQUE"
        Me.CHEQUE.Width = 80
        '
        'CHAVEPPAGAR
        '
        Me.CHAVEPPAGAR.HeaderText = "CHAVEPPAGAR"
        Me.CHAVEPPAGAR.Name = "CHAVEPPAGAR"
        Me.CHAVEPPAGAR.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Pagamento Efetuado"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "Complemento"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(133, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 3)
        Me.Panel1.TabIndex = 105
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(94, 257)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(407, 3)
        Me.Panel2.TabIndex = 106
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(12, 358)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(489, 3)
        Me.Panel3.TabIndex = 107
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblValor)
        Me.PanelControl2.Location = New System.Drawing.Point(11, 12)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(490, 30)
        Me.PanelControl2.TabIndex = 108
        '
        'lblValor
        '
        Me.lblValor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValor.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblValor.Appearance.Options.UseFont = True
        Me.lblValor.Appearance.Options.UseForeColor = True
        Me.lblValor.Location = New System.Drawing.Point(5, 9)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Size = New System.Drawing.Size(86, 14)
        Me.lblValor.TabIndex = 1
        Me.lblValor.Text = "LabelControl1"
        '
        'cmbForma
        '
        Me.cmbForma.Location = New System.Drawing.Point(12, 332)
        Me.cmbForma.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbForma.Properties.Appearance.Options.UseFont = True
        Me.cmbForma.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbForma.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbForma.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbForma.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbForma.Size = New System.Drawing.Size(151, 19)
        Me.cmbForma.TabIndex = 2
        '
        'cmbConta
        '
        Me.cmbConta.Location = New System.Drawing.Point(173, 332)
        Me.cmbConta.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmbConta.Name = "cmbConta"
        Me.cmbConta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbConta.Properties.Appearance.Options.UseFont = True
        Me.cmbConta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.cmbConta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbConta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbConta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbConta.Size = New System.Drawing.Size(150, 19)
        Me.cmbConta.TabIndex = 3
        '
        'lblCheque
        '
        Me.lblCheque.AutoSize = True
        Me.lblCheque.Location = New System.Drawing.Point(417, 314)
        Me.lblCheque.Name = "lblCheque"
        Me.lblCheque.Size = New System.Drawing.Size(74, 14)
        Me.lblCheque.TabIndex = 112
        Me.lblCheque.Text = "Nº do Cheque"
        '
        'txtCheque
        '
        Me.txtCheque.Location = New System.Drawing.Point(420, 331)
        Me.txtCheque.Name = "txtCheque"
        Me.txtCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheque.Properties.Appearance.Options.UseFont = True
        Me.txtCheque.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.txtCheque.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCheque.Properties.MaxLength = 6
        Me.txtCheque.Size = New System.Drawing.Size(81, 20)
        Me.txtCheque.TabIndex = 5
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(331, 331)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightBlue
        Me.calValor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor.Properties.Precision = 2
        Me.calValor.Size = New System.Drawing.Size(83, 20)
        Me.calValor.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(328, 314)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 14)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "Valor Pago"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(170, 314)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 14)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Conta Debitada"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 314)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 14)
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "Forma de Pagamento"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(12, 390)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(489, 3)
        Me.Panel4.TabIndex = 108
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(446, 400)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 8
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 400)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 7
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(73, 428)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 152
        Me.pctHelp.TabStop = False
        '
        'frmComplementar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(515, 469)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbConta)
        Me.Controls.Add(Me.calValor)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblCheque)
        Me.Controls.Add(Me.txtCheque)
        Me.Controls.Add(Me.cmbForma)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dbg)
        Me.Controls.Add(Me.chkCompensado)
        Me.Controls.Add(Me.dtePagto)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmComplementar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Complementar Baixa"
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.cmbForma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtePagto As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkCompensado As System.Windows.Forms.CheckBox
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblValor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbForma As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbConta As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCheque As System.Windows.Forms.Label
    Friend WithEvents txtCheque As DevExpress.XtraEditors.TextEdit
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents FORMA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALORPAGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHEQUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHAVEPPAGAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
