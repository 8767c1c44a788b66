Partial Class frmImportacaoProposta
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.cmdImportar = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.lblDescricao = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.lblSegurado = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.lblSeguradora = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.lblRamo = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.cmdBucarProposta = New DevExpress.XtraEditors.SimpleButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.cmdCarregar = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancelar = New DevExpress.XtraEditors.SimpleButton
        Me.cepRUABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCEP = New CydeVel.dsetCEP
        Me.CepRUATableAdapter = New CydeVel.dsetCEPTableAdapters.cepRUATableAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cepRUABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCEP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cmdImportar)
        Me.GroupControl1.Controls.Add(Me.GroupControl5)
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Me.PanelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 187)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(600, 248)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Proposta Carregada"
        '
        'cmdImportar
        '
        Me.cmdImportar.Appearance.Options.UseTextOptions = True
        Me.cmdImportar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdImportar.Image = My.Resources.Resources.Direita32Verde
        Me.cmdImportar.Location = New System.Drawing.Point(7, 200)
        Me.cmdImportar.Name = "cmdImportar"
        Me.cmdImportar.Size = New System.Drawing.Size(96, 42)
        Me.cmdImportar.TabIndex = 4
        Me.cmdImportar.Text = "Importar Proposta"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.lblDescricao)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(2, 148)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(596, 48)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Descrição do Seguro"
        '
        'lblDescricao
        '
        Me.lblDescricao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescricao.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblDescricao.Appearance.Options.UseFont = True
        Me.lblDescricao.Appearance.Options.UseForeColor = True
        Me.lblDescricao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDescricao.Location = New System.Drawing.Point(2, 20)
        Me.lblDescricao.Name = "lblDescricao"
        Me.lblDescricao.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblDescricao.Size = New System.Drawing.Size(592, 26)
        Me.lblDescricao.TabIndex = 1
        Me.lblDescricao.Text = "Não carregado"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.lblSegurado)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 77)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(596, 71)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Segurado"
        '
        'lblSegurado
        '
        Me.lblSegurado.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSegurado.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblSegurado.Appearance.Options.UseFont = True
        Me.lblSegurado.Appearance.Options.UseForeColor = True
        Me.lblSegurado.Appearance.Options.UseTextOptions = True
        Me.lblSegurado.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblSegurado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSegurado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSegurado.Location = New System.Drawing.Point(2, 20)
        Me.lblSegurado.Name = "lblSegurado"
        Me.lblSegurado.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSegurado.Size = New System.Drawing.Size(592, 49)
        Me.lblSegurado.TabIndex = 1
        Me.lblSegurado.Text = "Não carregado"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(596, 52)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblSeguradora)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(289, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(305, 48)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Seguradora"
        '
        'lblSeguradora
        '
        Me.lblSeguradora.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguradora.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblSeguradora.Appearance.Options.UseFont = True
        Me.lblSeguradora.Appearance.Options.UseForeColor = True
        Me.lblSeguradora.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSeguradora.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSeguradora.Location = New System.Drawing.Point(2, 20)
        Me.lblSeguradora.Name = "lblSeguradora"
        Me.lblSeguradora.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblSeguradora.Size = New System.Drawing.Size(301, 26)
        Me.lblSeguradora.TabIndex = 1
        Me.lblSeguradora.Text = "Não carregado"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblRamo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(287, 48)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Ramo"
        '
        'lblRamo
        '
        Me.lblRamo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRamo.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblRamo.Appearance.Options.UseFont = True
        Me.lblRamo.Appearance.Options.UseForeColor = True
        Me.lblRamo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRamo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRamo.Location = New System.Drawing.Point(2, 20)
        Me.lblRamo.Name = "lblRamo"
        Me.lblRamo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblRamo.Size = New System.Drawing.Size(283, 26)
        Me.lblRamo.TabIndex = 1
        Me.lblRamo.Text = "Não carregado"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.cmdBucarProposta)
        Me.GroupControl6.Controls.Add(Me.TextBox1)
        Me.GroupControl6.Controls.Add(Me.cmdCarregar)
        Me.GroupControl6.Controls.Add(Me.LabelControl9)
        Me.GroupControl6.Controls.Add(Me.LabelControl8)
        Me.GroupControl6.Controls.Add(Me.LabelControl7)
        Me.GroupControl6.Controls.Add(Me.LabelControl6)
        Me.GroupControl6.Controls.Add(Me.LabelControl5)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl6.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(600, 187)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Carregar Proposta"
        '
        'cmdBucarProposta
        '
        Me.cmdBucarProposta.Appearance.Options.UseTextOptions = True
        Me.cmdBucarProposta.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdBucarProposta.Image = My.Resources.Resources.Lupa
        Me.cmdBucarProposta.Location = New System.Drawing.Point(7, 140)
        Me.cmdBucarProposta.Name = "cmdBucarProposta"
        Me.cmdBucarProposta.Size = New System.Drawing.Size(96, 42)
        Me.cmdBucarProposta.TabIndex = 9
        Me.cmdBucarProposta.Text = "Buscar Proposta"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(348, 25)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(250, 85)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.Visible = False
        '
        'cmdCarregar
        '
        Me.cmdCarregar.Appearance.Options.UseTextOptions = True
        Me.cmdCarregar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdCarregar.Image = My.Resources.Resources.Alterar
        Me.cmdCarregar.Location = New System.Drawing.Point(109, 140)
        Me.cmdCarregar.Name = "cmdCarregar"
        Me.cmdCarregar.Size = New System.Drawing.Size(96, 42)
        Me.cmdCarregar.TabIndex = 7
        Me.cmdCarregar.Text = "Carregar Proposta"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(25, 116)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(230, 13)
        Me.LabelControl9.TabIndex = 6
        Me.LabelControl9.Text = "4 - Clique no botão abaixo ""Carregar Proposta""."
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(25, 97)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(303, 13)
        Me.LabelControl8.TabIndex = 5
        Me.LabelControl8.Text = "3 - Novamente no menu superior, clique em EDITAR e COPIAR;"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(25, 78)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(301, 13)
        Me.LabelControl7.TabIndex = 4
        Me.LabelControl7.Text = "2 - No menu superior, clique em EDITAR e SELECIONAR TUDO;"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(25, 59)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(213, 13)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "1 - Abra a proposta gerada em arquivo PDF;"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(7, 37)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(330, 16)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "Para carregar uma nova proposta, siga os passos abaixo:"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdCancelar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 435)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(600, 54)
        Me.PanelControl2.TabIndex = 2
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(7, 17)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 20
        Me.pctHelp.TabStop = False
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Appearance.Options.UseTextOptions = True
        Me.cmdCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdCancelar.Image = My.Resources.Resources.Cancela32
        Me.cmdCancelar.Location = New System.Drawing.Point(499, 5)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(96, 42)
        Me.cmdCancelar.TabIndex = 5
        Me.cmdCancelar.Text = "Cancelar e Sair"
        '
        'cepRUABindingSource
        '
        Me.cepRUABindingSource.DataMember = "cepRUA"
        Me.cepRUABindingSource.DataSource = Me.DsetCEP
        '
        'DsetCEP
        '
        Me.DsetCEP.DataSetName = "dsetCEP"
        Me.DsetCEP.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CepRUATableAdapter
        '
        Me.CepRUATableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmImportacaoProposta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 489)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmImportacaoProposta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Importação de Proposta"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cepRUABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCEP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
End Class
