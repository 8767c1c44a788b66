<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMalaEmissao
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblInicio = New System.Windows.Forms.Label
        Me.dteInicio = New System.Windows.Forms.DateTimePicker
        Me.lblFinal = New System.Windows.Forms.Label
        Me.dteFinal = New System.Windows.Forms.DateTimePicker
        Me.chkProdutor = New System.Windows.Forms.CheckBox
        Me.cmbProdutor = New System.Windows.Forms.ComboBox
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.lblCarta = New System.Windows.Forms.Label
        Me.cmbCarta = New System.Windows.Forms.ComboBox
        Me.dbgEmissao = New System.Windows.Forms.DataGridView
        Me.colCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colDestinatario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colApolice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colRamo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSeguradora = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colVencimento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEmail = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colStatus = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.chkLogo = New System.Windows.Forms.CheckBox
        Me.chkLeitura = New System.Windows.Forms.CheckBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdMarcar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdDesmarcar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCopiarEmail = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEnviar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.dbgEmissao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DsCarta = New CydeVel.dsCarta
        Me.SuspendLayout()
        Me.DsCarta.DataSetName = "dsCarta"
        Me.lblInicio.AutoSize = True
        Me.lblInicio.Location = New System.Drawing.Point(12, 12)
        Me.lblInicio.Text = "Emitidas de"
        Me.dteInicio.Location = New System.Drawing.Point(12, 28)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Size = New System.Drawing.Size(100, 20)
        Me.dteInicio.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.lblFinal.AutoSize = True
        Me.lblFinal.Location = New System.Drawing.Point(120, 12)
        Me.lblFinal.Text = "até"
        Me.dteFinal.Location = New System.Drawing.Point(120, 28)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Size = New System.Drawing.Size(100, 20)
        Me.dteFinal.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.chkProdutor.Location = New System.Drawing.Point(232, 10)
        Me.chkProdutor.Name = "chkProdutor"
        Me.chkProdutor.Size = New System.Drawing.Size(100, 18)
        Me.chkProdutor.Text = "Produtor"
        Me.cmbProdutor.Location = New System.Drawing.Point(232, 28)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Size = New System.Drawing.Size(180, 22)
        Me.cmbProdutor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmdFiltrar.Location = New System.Drawing.Point(424, 8)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(70, 44)
        Me.cmdFiltrar.Text = "Filtrar"
        Me.lblCarta.AutoSize = True
        Me.lblCarta.Location = New System.Drawing.Point(510, 12)
        Me.lblCarta.Text = "Carta"
        Me.cmbCarta.Location = New System.Drawing.Point(510, 28)
        Me.cmbCarta.Name = "cmbCarta"
        Me.cmbCarta.Size = New System.Drawing.Size(258, 22)
        Me.cmbCarta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dbgEmissao.Location = New System.Drawing.Point(12, 60)
        Me.dbgEmissao.Name = "dbgEmissao"
        Me.dbgEmissao.Size = New System.Drawing.Size(756, 380)
        Me.dbgEmissao.AllowUserToAddRows = False
        Me.dbgEmissao.AutoGenerateColumns = False
        Me.dbgEmissao.DataMember = "emissaoapolice"
        Me.dbgEmissao.DataSource = Me.DsCarta
        Me.dbgEmissao.AllowUserToDeleteRows = False
        Me.dbgEmissao.AllowUserToResizeRows = False
        Me.dbgEmissao.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgEmissao.RowHeadersVisible = False
        Me.dbgEmissao.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.colCheck.HeaderText = "Enviar"
        Me.colCheck.Name = "colCheck"
        Me.colCheck.Width = 45
        Me.colCheck.DataPropertyName = "check"
        Me.colDestinatario.HeaderText = "Cliente"
        Me.colDestinatario.Name = "colDestinatario"
        Me.colDestinatario.Width = 170
        Me.colDestinatario.ReadOnly = True
        Me.colDestinatario.DataPropertyName = "destinatario"
        Me.colApolice.HeaderText = "Apólice"
        Me.colApolice.Name = "colApolice"
        Me.colApolice.Width = 90
        Me.colApolice.ReadOnly = True
        Me.colApolice.DataPropertyName = "napolice"
        Me.colRamo.HeaderText = "Ramo"
        Me.colRamo.Name = "colRamo"
        Me.colRamo.Width = 90
        Me.colRamo.ReadOnly = True
        Me.colRamo.DataPropertyName = "nomeramo"
        Me.colSeguradora.HeaderText = "Seguradora"
        Me.colSeguradora.Name = "colSeguradora"
        Me.colSeguradora.Width = 100
        Me.colSeguradora.ReadOnly = True
        Me.colSeguradora.DataPropertyName = "descricao"
        Me.colVencimento.HeaderText = "Vigência até"
        Me.colVencimento.Name = "colVencimento"
        Me.colVencimento.Width = 75
        Me.colVencimento.ReadOnly = True
        Me.colVencimento.DataPropertyName = "vencimento"
        Me.colEmail.HeaderText = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Width = 130
        Me.colEmail.ReadOnly = True
        Me.colEmail.DataPropertyName = "email"
        Me.colStatus.HeaderText = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Width = 60
        Me.colStatus.ReadOnly = True
        Me.colStatus.DataPropertyName = "status"
        Me.dbgEmissao.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCheck, Me.colDestinatario, Me.colApolice, Me.colRamo, Me.colSeguradora, Me.colVencimento, Me.colEmail, Me.colStatus})
        Me.chkLogo.Location = New System.Drawing.Point(12, 448)
        Me.chkLogo.Name = "chkLogo"
        Me.chkLogo.Size = New System.Drawing.Size(150, 20)
        Me.chkLogo.Text = "Enviar logotipo"
        Me.chkLeitura.Location = New System.Drawing.Point(12, 470)
        Me.chkLeitura.Name = "chkLeitura"
        Me.chkLeitura.Size = New System.Drawing.Size(180, 20)
        Me.chkLeitura.Text = "Solicitar confirmação de leitura"
        Me.ProgressBar1.Location = New System.Drawing.Point(200, 450)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(300, 18)
        Me.cmdMarcar.Location = New System.Drawing.Point(200, 490)
        Me.cmdMarcar.Name = "cmdMarcar"
        Me.cmdMarcar.Size = New System.Drawing.Size(70, 60)
        Me.cmdMarcar.Text = "Marcar"
        Me.cmdMarcar.Image = My.Resources.Resources.OK32
        Me.cmdMarcar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdDesmarcar.Location = New System.Drawing.Point(276, 490)
        Me.cmdDesmarcar.Name = "cmdDesmarcar"
        Me.cmdDesmarcar.Size = New System.Drawing.Size(70, 60)
        Me.cmdDesmarcar.Text = "Desmarcar"
        Me.cmdDesmarcar.Image = My.Resources.Resources.Cancela32
        Me.cmdDesmarcar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCopiarEmail.Location = New System.Drawing.Point(352, 490)
        Me.cmdCopiarEmail.Name = "cmdCopiarEmail"
        Me.cmdCopiarEmail.Size = New System.Drawing.Size(70, 60)
        Me.cmdCopiarEmail.Text = "Copiar Emails"
        Me.cmdCopiarEmail.Image = My.Resources.Resources.Arroba32
        Me.cmdCopiarEmail.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdEnviar.Location = New System.Drawing.Point(428, 490)
        Me.cmdEnviar.Name = "cmdEnviar"
        Me.cmdEnviar.Size = New System.Drawing.Size(70, 60)
        Me.cmdEnviar.Text = "Enviar"
        Me.cmdEnviar.Image = My.Resources.Resources.Envelope32Azul
        Me.cmdEnviar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(713, 490)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(520, 518)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(780, 560)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblInicio, Me.dteInicio, Me.lblFinal, Me.dteFinal, Me.chkProdutor, Me.cmbProdutor, Me.cmdFiltrar, Me.lblCarta, Me.cmbCarta, Me.dbgEmissao, Me.chkLogo, Me.chkLeitura, Me.ProgressBar1, Me.cmdMarcar, Me.cmdDesmarcar, Me.cmdCopiarEmail, Me.cmdEnviar, Me.cmdVoltar, Me.pctHelp})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMalaEmissao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Aviso de emissão de apólice"
        CType(Me.dbgEmissao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lblInicio As System.Windows.Forms.Label
    Friend WithEvents dteInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblFinal As System.Windows.Forms.Label
    Friend WithEvents dteFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkProdutor As System.Windows.Forms.CheckBox
    Friend WithEvents cmbProdutor As System.Windows.Forms.ComboBox
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCarta As System.Windows.Forms.Label
    Friend WithEvents cmbCarta As System.Windows.Forms.ComboBox
    Friend WithEvents dbgEmissao As System.Windows.Forms.DataGridView
    Friend WithEvents colCheck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colDestinatario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colApolice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRamo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSeguradora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colVencimento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkLogo As System.Windows.Forms.CheckBox
    Friend WithEvents chkLeitura As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdMarcar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDesmarcar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCopiarEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents DsCarta As CydeVel.dsCarta
End Class
