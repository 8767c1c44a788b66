<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCartaCoresManutencao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pnlColuna2 = New System.Windows.Forms.Panel
        Me.pnlColuna1 = New System.Windows.Forms.Panel
        Me.pnlLinha3 = New System.Windows.Forms.Panel
        Me.pnlLinha2 = New System.Windows.Forms.Panel
        Me.pnlLinha1 = New System.Windows.Forms.Panel
        Me.pnlTit = New System.Windows.Forms.Panel
        Me.lblTit = New System.Windows.Forms.Label
        Me.pnlDes = New System.Windows.Forms.Panel
        Me.lblDes = New System.Windows.Forms.Label
        Me.cmbBorda = New DevExpress.XtraEditors.ColorEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbFundoCarta = New DevExpress.XtraEditors.ColorEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbFundoCliente = New DevExpress.XtraEditors.ColorEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbLetraCarta = New DevExpress.XtraEditors.ColorEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbLetraCliente = New DevExpress.XtraEditors.ColorEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCor = New System.Windows.Forms.TextBox
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        Me.pnlTit.SuspendLayout()
        Me.pnlDes.SuspendLayout()
        CType(Me.cmbBorda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundoCarta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundoCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLetraCarta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLetraCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(18, 291)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(394, 3)
        Me.Panel3.TabIndex = 72
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(15, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(394, 3)
        Me.Panel1.TabIndex = 71
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlColuna2)
        Me.GroupBox1.Controls.Add(Me.pnlColuna1)
        Me.GroupBox1.Controls.Add(Me.pnlLinha3)
        Me.GroupBox1.Controls.Add(Me.pnlLinha2)
        Me.GroupBox1.Controls.Add(Me.pnlLinha1)
        Me.GroupBox1.Controls.Add(Me.pnlTit)
        Me.GroupBox1.Controls.Add(Me.pnlDes)
        Me.GroupBox1.Location = New System.Drawing.Point(212, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(197, 123)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Visualização"
        '
        'pnlColuna2
        '
        Me.pnlColuna2.BackColor = System.Drawing.Color.Black
        Me.pnlColuna2.Location = New System.Drawing.Point(181, 20)
        Me.pnlColuna2.Name = "pnlColuna2"
        Me.pnlColuna2.Size = New System.Drawing.Size(2, 93)
        Me.pnlColuna2.TabIndex = 41
        '
        'pnlColuna1
        '
        Me.pnlColuna1.BackColor = System.Drawing.Color.Black
        Me.pnlColuna1.Location = New System.Drawing.Point(15, 20)
        Me.pnlColuna1.Name = "pnlColuna1"
        Me.pnlColuna1.Size = New System.Drawing.Size(2, 93)
        Me.pnlColuna1.TabIndex = 40
        '
        'pnlLinha3
        '
        Me.pnlLinha3.BackColor = System.Drawing.Color.Black
        Me.pnlLinha3.Location = New System.Drawing.Point(16, 111)
        Me.pnlLinha3.Name = "pnlLinha3"
        Me.pnlLinha3.Size = New System.Drawing.Size(165, 2)
        Me.pnlLinha3.TabIndex = 39
        '
        'pnlLinha2
        '
        Me.pnlLinha2.BackColor = System.Drawing.Color.Black
        Me.pnlLinha2.Location = New System.Drawing.Point(16, 66)
        Me.pnlLinha2.Name = "pnlLinha2"
        Me.pnlLinha2.Size = New System.Drawing.Size(165, 2)
        Me.pnlLinha2.TabIndex = 38
        '
        'pnlLinha1
        '
        Me.pnlLinha1.BackColor = System.Drawing.Color.Black
        Me.pnlLinha1.Location = New System.Drawing.Point(16, 20)
        Me.pnlLinha1.Name = "pnlLinha1"
        Me.pnlLinha1.Size = New System.Drawing.Size(165, 2)
        Me.pnlLinha1.TabIndex = 37
        '
        'pnlTit
        '
        Me.pnlTit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlTit.Controls.Add(Me.lblTit)
        Me.pnlTit.Location = New System.Drawing.Point(16, 22)
        Me.pnlTit.Name = "pnlTit"
        Me.pnlTit.Size = New System.Drawing.Size(165, 45)
        Me.pnlTit.TabIndex = 36
        '
        'lblTit
        '
        Me.lblTit.AutoSize = True
        Me.lblTit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTit.Location = New System.Drawing.Point(7, 16)
        Me.lblTit.Name = "lblTit"
        Me.lblTit.Size = New System.Drawing.Size(51, 14)
        Me.lblTit.TabIndex = 35
        Me.lblTit.Text = "CLIENTE"
        '
        'pnlDes
        '
        Me.pnlDes.BackColor = System.Drawing.SystemColors.ControlDark
        Me.pnlDes.Controls.Add(Me.lblDes)
        Me.pnlDes.Location = New System.Drawing.Point(16, 68)
        Me.pnlDes.Name = "pnlDes"
        Me.pnlDes.Size = New System.Drawing.Size(165, 45)
        Me.pnlDes.TabIndex = 37
        '
        'lblDes
        '
        Me.lblDes.AutoSize = True
        Me.lblDes.Location = New System.Drawing.Point(7, 15)
        Me.lblDes.Name = "lblDes"
        Me.lblDes.Size = New System.Drawing.Size(43, 14)
        Me.lblDes.TabIndex = 35
        Me.lblDes.Text = "CARTA"
        '
        'cmbBorda
        '
        Me.cmbBorda.EditValue = System.Drawing.Color.Black
        Me.cmbBorda.Location = New System.Drawing.Point(18, 258)
        Me.cmbBorda.Name = "cmbBorda"
        Me.cmbBorda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBorda.Properties.ShowCustomColors = False
        Me.cmbBorda.Properties.ShowSystemColors = False
        Me.cmbBorda.Size = New System.Drawing.Size(175, 20)
        Me.cmbBorda.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 241)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 14)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Cor Borda"
        '
        'cmbFundoCarta
        '
        Me.cmbFundoCarta.EditValue = System.Drawing.Color.White
        Me.cmbFundoCarta.Location = New System.Drawing.Point(18, 215)
        Me.cmbFundoCarta.Name = "cmbFundoCarta"
        Me.cmbFundoCarta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFundoCarta.Properties.ShowCustomColors = False
        Me.cmbFundoCarta.Properties.ShowSystemColors = False
        Me.cmbFundoCarta.Size = New System.Drawing.Size(175, 20)
        Me.cmbFundoCarta.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 14)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "Cor Fundo - Carta"
        '
        'cmbFundoCliente
        '
        Me.cmbFundoCliente.EditValue = System.Drawing.Color.White
        Me.cmbFundoCliente.Location = New System.Drawing.Point(18, 172)
        Me.cmbFundoCliente.Name = "cmbFundoCliente"
        Me.cmbFundoCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFundoCliente.Properties.ShowCustomColors = False
        Me.cmbFundoCliente.Properties.ShowSystemColors = False
        Me.cmbFundoCliente.Size = New System.Drawing.Size(175, 20)
        Me.cmbFundoCliente.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 14)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "Cor Fundo - Cliente"
        '
        'cmbLetraCarta
        '
        Me.cmbLetraCarta.EditValue = System.Drawing.Color.Black
        Me.cmbLetraCarta.Location = New System.Drawing.Point(18, 129)
        Me.cmbLetraCarta.Name = "cmbLetraCarta"
        Me.cmbLetraCarta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLetraCarta.Properties.ShowCustomColors = False
        Me.cmbLetraCarta.Properties.ShowSystemColors = False
        Me.cmbLetraCarta.Size = New System.Drawing.Size(175, 20)
        Me.cmbLetraCarta.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 14)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Cor da Letra - Carta"
        '
        'cmbLetraCliente
        '
        Me.cmbLetraCliente.EditValue = System.Drawing.Color.Black
        Me.cmbLetraCliente.Location = New System.Drawing.Point(18, 86)
        Me.cmbLetraCliente.Name = "cmbLetraCliente"
        Me.cmbLetraCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLetraCliente.Properties.ShowCustomColors = False
        Me.cmbLetraCliente.Properties.ShowSystemColors = False
        Me.cmbLetraCliente.Size = New System.Drawing.Size(175, 20)
        Me.cmbLetraCliente.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 14)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Cor da Letra - Cliente"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 14)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Nome do Padrão de Cor"
        '
        'txtCor
        '
        Me.txtCor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCor.Location = New System.Drawing.Point(15, 26)
        Me.txtCor.MaxLength = 15
        Me.txtCor.Name = "txtCor"
        Me.txtCor.Size = New System.Drawing.Size(178, 20)
        Me.txtCor.TabIndex = 1
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(79, 331)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 110
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(357, 303)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 8
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(18, 303)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 7
        Me.cmdConfirma.Text = "Confirma"
        '
        'frmCartaCoresManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(431, 377)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbBorda)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbFundoCarta)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbFundoCliente)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbLetraCarta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbLetraCliente)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCor)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCartaCoresManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Manutenção de Cores"
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlTit.ResumeLayout(False)
        Me.pnlTit.PerformLayout()
        Me.pnlDes.ResumeLayout(False)
        Me.pnlDes.PerformLayout()
        CType(Me.cmbBorda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundoCarta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundoCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLetraCarta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLetraCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlColuna2 As System.Windows.Forms.Panel
    Friend WithEvents pnlColuna1 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha3 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLinha1 As System.Windows.Forms.Panel
    Friend WithEvents pnlTit As System.Windows.Forms.Panel
    Friend WithEvents lblTit As System.Windows.Forms.Label
    Friend WithEvents pnlDes As System.Windows.Forms.Panel
    Friend WithEvents lblDes As System.Windows.Forms.Label
    Friend WithEvents cmbBorda As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbFundoCarta As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbFundoCliente As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbLetraCarta As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbLetraCliente As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCor As System.Windows.Forms.TextBox
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
