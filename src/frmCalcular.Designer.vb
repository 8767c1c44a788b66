<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalcular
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.calOriginal = New DevExpress.XtraEditors.CalcEdit
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.optDesconto = New System.Windows.Forms.RadioButton
        Me.optAcrescimo = New System.Windows.Forms.RadioButton
        Me.calPor = New DevExpress.XtraEditors.CalcEdit
        Me.lblTit = New System.Windows.Forms.Label
        Me.calValor = New DevExpress.XtraEditors.CalcEdit
        Me.optPercentual = New System.Windows.Forms.RadioButton
        Me.optReais = New System.Windows.Forms.RadioButton
        Me.fraDesconto = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.fraAcrescimo = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbDias = New DevExpress.XtraEditors.SpinEdit
        Me.dteVencimento = New DevExpress.XtraEditors.DateEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtePagto = New DevExpress.XtraEditors.DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.calReaisDia = New DevExpress.XtraEditors.CalcEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.calMulta = New DevExpress.XtraEditors.CalcEdit
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.calOriginal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calPor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDesconto.SuspendLayout()
        Me.fraAcrescimo.SuspendLayout()
        CType(Me.cmbDias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteVencimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calReaisDia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calMulta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(10, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(313, 3)
        Me.Panel1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 14)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Valor Original"
        '
        'calOriginal
        '
        Me.calOriginal.Location = New System.Drawing.Point(10, 71)
        Me.calOriginal.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.calOriginal.Name = "calOriginal"
        Me.calOriginal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calOriginal.Properties.Mask.EditMask = "n2"
        Me.calOriginal.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calOriginal.Properties.MaxLength = 15
        Me.calOriginal.Properties.ReadOnly = True
        Me.calOriginal.Size = New System.Drawing.Size(94, 20)
        Me.calOriginal.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Location = New System.Drawing.Point(10, 97)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(313, 3)
        Me.Panel4.TabIndex = 3
        '
        'optDesconto
        '
        Me.optDesconto.AutoSize = True
        Me.optDesconto.Location = New System.Drawing.Point(119, 72)
        Me.optDesconto.Name = "optDesconto"
        Me.optDesconto.Size = New System.Drawing.Size(81, 18)
        Me.optDesconto.TabIndex = 2
        Me.optDesconto.TabStop = True
        Me.optDesconto.Text = "DESCONTO"
        Me.optDesconto.UseVisualStyleBackColor = True
        '
        'optAcrescimo
        '
        Me.optAcrescimo.AutoSize = True
        Me.optAcrescimo.Location = New System.Drawing.Point(201, 72)
        Me.optAcrescimo.Name = "optAcrescimo"
        Me.optAcrescimo.Size = New System.Drawing.Size(85, 18)
        Me.optAcrescimo.TabIndex = 3
        Me.optAcrescimo.TabStop = True
        Me.optAcrescimo.Text = "ACRÉSCIMO"
        Me.optAcrescimo.UseVisualStyleBackColor = True
        '
        'calPor
        '
        Me.calPor.Location = New System.Drawing.Point(9, 62)
        Me.calPor.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.calPor.Name = "calPor"
        Me.calPor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPor.Properties.Mask.EditMask = "P2"
        Me.calPor.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calPor.Properties.MaxLength = 8
        Me.calPor.Size = New System.Drawing.Size(94, 20)
        Me.calPor.TabIndex = 15
        '
        'lblTit
        '
        Me.lblTit.AutoSize = True
        Me.lblTit.Location = New System.Drawing.Point(6, 44)
        Me.lblTit.Name = "lblTit"
        Me.lblTit.Size = New System.Drawing.Size(97, 14)
        Me.lblTit.TabIndex = 14
        Me.lblTit.Text = "Valor do Desconto"
        '
        'calValor
        '
        Me.calValor.Location = New System.Drawing.Point(9, 62)
        Me.calValor.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Properties.MaxLength = 8
        Me.calValor.Size = New System.Drawing.Size(94, 20)
        Me.calValor.TabIndex = 7
        '
        'optPercentual
        '
        Me.optPercentual.AutoSize = True
        Me.optPercentual.Location = New System.Drawing.Point(133, 13)
        Me.optPercentual.Name = "optPercentual"
        Me.optPercentual.Size = New System.Drawing.Size(101, 18)
        Me.optPercentual.TabIndex = 6
        Me.optPercentual.TabStop = True
        Me.optPercentual.Text = "Desconto em %"
        Me.optPercentual.UseVisualStyleBackColor = True
        '
        'optReais
        '
        Me.optReais.AutoSize = True
        Me.optReais.Location = New System.Drawing.Point(9, 13)
        Me.optReais.Name = "optReais"
        Me.optReais.Size = New System.Drawing.Size(118, 18)
        Me.optReais.TabIndex = 5
        Me.optReais.TabStop = True
        Me.optReais.Text = "Desconto em Reais"
        Me.optReais.UseVisualStyleBackColor = True
        '
        'fraDesconto
        '
        Me.fraDesconto.Controls.Add(Me.optReais)
        Me.fraDesconto.Controls.Add(Me.optPercentual)
        Me.fraDesconto.Controls.Add(Me.Panel2)
        Me.fraDesconto.Controls.Add(Me.calValor)
        Me.fraDesconto.Controls.Add(Me.lblTit)
        Me.fraDesconto.Controls.Add(Me.calPor)
        Me.fraDesconto.Location = New System.Drawing.Point(10, 106)
        Me.fraDesconto.Name = "fraDesconto"
        Me.fraDesconto.Size = New System.Drawing.Size(313, 92)
        Me.fraDesconto.TabIndex = 4
        Me.fraDesconto.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(9, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(295, 3)
        Me.Panel2.TabIndex = 2
        '
        'fraAcrescimo
        '
        Me.fraAcrescimo.Controls.Add(Me.Label5)
        Me.fraAcrescimo.Controls.Add(Me.cmbDias)
        Me.fraAcrescimo.Controls.Add(Me.dteVencimento)
        Me.fraAcrescimo.Controls.Add(Me.Label4)
        Me.fraAcrescimo.Controls.Add(Me.dtePagto)
        Me.fraAcrescimo.Controls.Add(Me.Label7)
        Me.fraAcrescimo.Controls.Add(Me.Label2)
        Me.fraAcrescimo.Controls.Add(Me.calReaisDia)
        Me.fraAcrescimo.Controls.Add(Me.Label1)
        Me.fraAcrescimo.Controls.Add(Me.calMulta)
        Me.fraAcrescimo.Location = New System.Drawing.Point(10, 106)
        Me.fraAcrescimo.Name = "fraAcrescimo"
        Me.fraAcrescimo.Size = New System.Drawing.Size(313, 110)
        Me.fraAcrescimo.TabIndex = 8
        Me.fraAcrescimo.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(229, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 14)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "Dias de Atraso"
        '
        'cmbDias
        '
        Me.cmbDias.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbDias.Location = New System.Drawing.Point(232, 30)
        Me.cmbDias.Name = "cmbDias"
        Me.cmbDias.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbDias.Properties.Mask.EditMask = "n0"
        Me.cmbDias.Properties.MaxLength = 3
        Me.cmbDias.Properties.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.cmbDias.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbDias.Size = New System.Drawing.Size(72, 20)
        Me.cmbDias.TabIndex = 11
        '
        'dteVencimento
        '
        Me.dteVencimento.EditValue = Nothing
        Me.dteVencimento.Location = New System.Drawing.Point(14, 30)
        Me.dteVencimento.Name = "dteVencimento"
        Me.dteVencimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteVencimento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteVencimento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteVencimento.Size = New System.Drawing.Size(94, 20)
        Me.dteVencimento.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 14)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Dt.Vencimento"
        '
        'dtePagto
        '
        Me.dtePagto.EditValue = Nothing
        Me.dtePagto.Location = New System.Drawing.Point(122, 30)
        Me.dtePagto.Name = "dtePagto"
        Me.dtePagto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtePagto.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtePagto.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtePagto.Size = New System.Drawing.Size(93, 20)
        Me.dtePagto.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(119, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 14)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "Dt.Pagamento"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 14)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "% de Multa"
        '
        'calReaisDia
        '
        Me.calReaisDia.Location = New System.Drawing.Point(122, 76)
        Me.calReaisDia.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.calReaisDia.Name = "calReaisDia"
        Me.calReaisDia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calReaisDia.Properties.Mask.EditMask = "n2"
        Me.calReaisDia.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calReaisDia.Properties.MaxLength = 8
        Me.calReaisDia.Size = New System.Drawing.Size(94, 20)
        Me.calReaisDia.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(119, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 14)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Acréscimo por Dia"
        '
        'calMulta
        '
        Me.calMulta.Location = New System.Drawing.Point(14, 76)
        Me.calMulta.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.calMulta.Name = "calMulta"
        Me.calMulta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calMulta.Properties.Mask.EditMask = "P2"
        Me.calMulta.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calMulta.Properties.MaxLength = 8
        Me.calMulta.Size = New System.Drawing.Size(94, 20)
        Me.calMulta.TabIndex = 12
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(268, 223)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 15
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(10, 223)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 14
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(70, 251)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 152
        Me.pctHelp.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Calculadora32
        Me.PictureBox1.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'frmCalcular
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(333, 292)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.fraAcrescimo)
        Me.Controls.Add(Me.fraDesconto)
        Me.Controls.Add(Me.optAcrescimo)
        Me.Controls.Add(Me.optDesconto)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.calOriginal)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCalcular"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calcular Valor"
        CType(Me.calOriginal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calPor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDesconto.ResumeLayout(False)
        Me.fraDesconto.PerformLayout()
        Me.fraAcrescimo.ResumeLayout(False)
        Me.fraAcrescimo.PerformLayout()
        CType(Me.cmbDias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteVencimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePagto.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtePagto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calReaisDia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calMulta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents calOriginal As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents optDesconto As System.Windows.Forms.RadioButton
    Friend WithEvents optAcrescimo As System.Windows.Forms.RadioButton
    Friend WithEvents calPor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblTit As System.Windows.Forms.Label
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents optPercentual As System.Windows.Forms.RadioButton
    Friend WithEvents optReais As System.Windows.Forms.RadioButton
    Friend WithEvents fraDesconto As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents fraAcrescimo As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents calReaisDia As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents calMulta As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents dteVencimento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtePagto As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbDias As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
