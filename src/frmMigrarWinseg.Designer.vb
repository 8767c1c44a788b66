Partial Class frmMigrarWinseg
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMigrarWinseg))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblPasta = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlAviso = New System.Windows.Forms.Panel()
        Me.lblAviso = New System.Windows.Forms.Label()
        Me.lblClientes = New System.Windows.Forms.Label()
        Me.barra = New System.Windows.Forms.ProgressBar()
        Me.dbgProdutores = New System.Windows.Forms.DataGridView()
        Me.PRODS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRODW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dbg = New System.Windows.Forms.DataGridView()
        Me.WINSEG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RENSARA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NOVA = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CODSEGW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODSEGS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dbgSeguradoras = New System.Windows.Forms.DataGridView()
        Me.CODSEGSS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODSEGWW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkVerificado = New System.Windows.Forms.CheckBox()
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMigrar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdWinSeg = New DevExpress.XtraEditors.SimpleButton()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.pnlAviso.SuspendLayout()
        CType(Me.dbgProdutores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dbgSeguradoras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPasta
        '
        Me.lblPasta.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPasta.Location = New System.Drawing.Point(12, 286)
        Me.lblPasta.Name = "lblPasta"
        Me.lblPasta.Size = New System.Drawing.Size(364, 40)
        Me.lblPasta.TabIndex = 31
        Me.lblPasta.Text = "Nome da Pasta:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(14, 257)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(362, 3)
        Me.Panel1.TabIndex = 30
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 266)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 14)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Nome da Pasta:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(369, 32)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Para evitar que os clientes sejam duplicados, só será possível executar esta rot" & _
            "ina uma única vez."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(369, 65)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(372, 43)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Utilize esta rotina para migrar o seu cadastro de CLIENTES E SEGUROS do programa " & _
            "WinSeg para o programa RensaRa."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(350, 52)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Caso queira saber exatamente como será o processo de migração e os dados que serão" & _
            " migrados, clique no botão de dúvidas abaixo (símbolo de ?)."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(12, 236)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(320, 16)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Selecione abaixo a pasta WINSEG do seu Servidor"
        '
        'pnlAviso
        '
        Me.pnlAviso.BackColor = System.Drawing.Color.Yellow
        Me.pnlAviso.Controls.Add(Me.lblAviso)
        Me.pnlAviso.Location = New System.Drawing.Point(13, 189)
        Me.pnlAviso.Name = "pnlAviso"
        Me.pnlAviso.Size = New System.Drawing.Size(363, 39)
        Me.pnlAviso.TabIndex = 38
        '
        'lblAviso
        '
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.Black
        Me.lblAviso.Location = New System.Drawing.Point(3, 0)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(357, 39)
        Me.lblAviso.TabIndex = 38
        Me.lblAviso.Text = "ATENÇÃO! VOCÊ JÁ FEZ A MIGRAÇÃO."
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClientes
        '
        Me.lblClientes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientes.Location = New System.Drawing.Point(13, 329)
        Me.lblClientes.Name = "lblClientes"
        Me.lblClientes.Size = New System.Drawing.Size(364, 38)
        Me.lblClientes.TabIndex = 39
        Me.lblClientes.Text = "lblClientes"
        '
        'barra
        '
        Me.barra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.barra.Location = New System.Drawing.Point(13, 416)
        Me.barra.Name = "barra"
        Me.barra.Size = New System.Drawing.Size(363, 35)
        Me.barra.Step = 1
        Me.barra.TabIndex = 40
        '
        'dbgProdutores
        '
        Me.dbgProdutores.AllowUserToAddRows = False
        Me.dbgProdutores.AllowUserToDeleteRows = False
        Me.dbgProdutores.AllowUserToResizeColumns = False
        Me.dbgProdutores.AllowUserToResizeRows = False
        Me.dbgProdutores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgProdutores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRODS, Me.PRODW})
        Me.dbgProdutores.Location = New System.Drawing.Point(202, 320)
        Me.dbgProdutores.Name = "dbgProdutores"
        Me.dbgProdutores.RowHeadersVisible = False
        Me.dbgProdutores.Size = New System.Drawing.Size(175, 48)
        Me.dbgProdutores.TabIndex = 42
        Me.dbgProdutores.Visible = False
        '
        'PRODS
        '
        Me.PRODS.HeaderText = "PRODS"
        Me.PRODS.Name = "PRODS"
        Me.PRODS.Width = 75
        '
        'PRODW
        '
        Me.PRODW.HeaderText = "PRODW"
        Me.PRODW.Name = "PRODW"
        Me.PRODW.Width = 75
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AllowUserToResizeColumns = False
        Me.dbg.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dbg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dbg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WINSEG, Me.RENSARA, Me.NOVA, Me.CODSEGW, Me.CODSEGS})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dbg.DefaultCellStyle = DataGridViewCellStyle3
        Me.dbg.Location = New System.Drawing.Point(383, 59)
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 27
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(398, 473)
        Me.dbg.TabIndex = 157
        '
        'WINSEG
        '
        Me.WINSEG.HeaderText = "Seguradora Cadastrada no WinSeg"
        Me.WINSEG.Name = "WINSEG"
        Me.WINSEG.ReadOnly = True
        Me.WINSEG.Width = 130
        '
        'RENSARA
        '
        Me.RENSARA.HeaderText = "Seguradora Que Será Usada no RensaRa"
        Me.RENSARA.Name = "RENSARA"
        Me.RENSARA.ReadOnly = True
        Me.RENSARA.Width = 130
        '
        'NOVA
        '
        Me.NOVA.HeaderText = "Não Encontrada no RensaRa - Será Cadastrada"
        Me.NOVA.Name = "NOVA"
        Me.NOVA.ReadOnly = True
        Me.NOVA.Width = 110
        '
        'CODSEGW
        '
        Me.CODSEGW.HeaderText = "CODSEGW"
        Me.CODSEGW.Name = "CODSEGW"
        Me.CODSEGW.ReadOnly = True
        Me.CODSEGW.Visible = False
        Me.CODSEGW.Width = 50
        '
        'CODSEGS
        '
        Me.CODSEGS.HeaderText = "CODSEGS"
        Me.CODSEGS.Name = "CODSEGS"
        Me.CODSEGS.ReadOnly = True
        Me.CODSEGS.Visible = False
        Me.CODSEGS.Width = 50
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Location = New System.Drawing.Point(15, 372)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(362, 3)
        Me.Panel3.TabIndex = 158
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(16, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(373, 48)
        Me.Label7.TabIndex = 159
        Me.Label7.Text = "ATENÇÃO! VERIFIQUE SE AS SEGURADORAS ABAIXO SÃO COMPATÍVEIS. CLIQUE NA LINHA QUE " & _
            "ESTIVER ERRADA OU EM BRANCO PARA CORRIGIR."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(383, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(398, 58)
        Me.Panel2.TabIndex = 160
        '
        'dbgSeguradoras
        '
        Me.dbgSeguradoras.AllowUserToAddRows = False
        Me.dbgSeguradoras.AllowUserToDeleteRows = False
        Me.dbgSeguradoras.AllowUserToResizeColumns = False
        Me.dbgSeguradoras.AllowUserToResizeRows = False
        Me.dbgSeguradoras.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgSeguradoras.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODSEGSS, Me.CODSEGWW})
        Me.dbgSeguradoras.Location = New System.Drawing.Point(202, 266)
        Me.dbgSeguradoras.Name = "dbgSeguradoras"
        Me.dbgSeguradoras.RowHeadersVisible = False
        Me.dbgSeguradoras.Size = New System.Drawing.Size(175, 48)
        Me.dbgSeguradoras.TabIndex = 161
        Me.dbgSeguradoras.Visible = False
        '
        'CODSEGSS
        '
        Me.CODSEGSS.HeaderText = "CODSEGSS"
        Me.CODSEGSS.Name = "CODSEGSS"
        Me.CODSEGSS.Width = 75
        '
        'CODSEGWW
        '
        Me.CODSEGWW.HeaderText = "CODSEGWW"
        Me.CODSEGWW.Name = "CODSEGWW"
        Me.CODSEGWW.Width = 75
        '
        'chkVerificado
        '
        Me.chkVerificado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkVerificado.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVerificado.Location = New System.Drawing.Point(15, 378)
        Me.chkVerificado.Name = "chkVerificado"
        Me.chkVerificado.Size = New System.Drawing.Size(362, 38)
        Me.chkVerificado.TabIndex = 162
        Me.chkVerificado.Text = "Verifiquei a compatibilidade entre as seguradoras do WinSeg e RensaRa, e está tud" & _
            "o OK."
        Me.chkVerificado.UseVisualStyleBackColor = True
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Appearance.Options.UseTextOptions = True
        Me.cmdVoltar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(314, 460)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(62, 72)
        Me.cmdVoltar.TabIndex = 3
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdMigrar
        '
        Me.cmdMigrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdMigrar.Appearance.Options.UseTextOptions = True
        Me.cmdMigrar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdMigrar.Image = My.Resources.Resources.Direita32Verde
        Me.cmdMigrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdMigrar.Location = New System.Drawing.Point(81, 460)
        Me.cmdMigrar.Name = "cmdMigrar"
        Me.cmdMigrar.Size = New System.Drawing.Size(62, 72)
        Me.cmdMigrar.TabIndex = 2
        Me.cmdMigrar.Text = "Migrar Agora"
        '
        'cmdWinSeg
        '
        Me.cmdWinSeg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdWinSeg.Appearance.Options.UseTextOptions = True
        Me.cmdWinSeg.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdWinSeg.Image = My.Resources.Resources.Lupa
        Me.cmdWinSeg.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdWinSeg.Location = New System.Drawing.Point(13, 460)
        Me.cmdWinSeg.Name = "cmdWinSeg"
        Me.cmdWinSeg.Size = New System.Drawing.Size(62, 72)
        Me.cmdWinSeg.TabIndex = 1
        Me.cmdWinSeg.Text = "Selecionar Pasta"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(149, 500)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 156
        Me.pctHelp.TabStop = False
        '
        'frmMigrarWinseg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 544)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdMigrar)
        Me.Controls.Add(Me.cmdWinSeg)
        Me.Controls.Add(Me.chkVerificado)
        Me.Controls.Add(Me.dbgSeguradoras)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.dbg)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.dbgProdutores)
        Me.Controls.Add(Me.barra)
        Me.Controls.Add(Me.lblClientes)
        Me.Controls.Add(Me.pnlAviso)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblPasta)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(800, 580)
        Me.Name = "frmMigrarWinseg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Migração de Clientes e Seguros do Programa WinSeg"
        Me.pnlAviso.ResumeLayout(False)
        CType(Me.dbgProdutores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dbgSeguradoras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPasta As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlAviso As System.Windows.Forms.Panel
    Friend WithEvents lblClientes As System.Windows.Forms.Label
    Friend WithEvents barra As System.Windows.Forms.ProgressBar
End Class
