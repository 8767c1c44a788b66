<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMalaNomeI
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtCliente = New System.Windows.Forms.TextBox
        Me.optParte = New System.Windows.Forms.RadioButton
        Me.optInicio = New System.Windows.Forms.RadioButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkAtivos = New System.Windows.Forms.CheckBox
        Me.chkEndCadastrado = New System.Windows.Forms.CheckBox
        Me.dbgFiltro = New System.Windows.Forms.DataGridView
        Me.CLIENTEF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENDERECOF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRODUTORF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUSF = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.CODCLIENTEF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUPLICIDADEF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUPLICIDADEF2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BAIRROF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CIDADEF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ESTADOF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CEPF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.pctHelp2 = New System.Windows.Forms.PictureBox
        Me.dbgEnvio = New System.Windows.Forms.DataGridView
        Me.CLIENTE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ENDERECO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CODCLIENTE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUPLICIDADE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUPLICIDADE2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BAIRRO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CIDADE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ESTADO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CEP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CARNE = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.cmdFiltrar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar1 = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirTodos = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.cmdEtiqueta = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEnvelope = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dbgFiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbgEnvio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCliente)
        Me.GroupBox1.Controls.Add(Me.optParte)
        Me.GroupBox1.Controls.Add(Me.optInicio)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(286, 57)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Busca Cliente"
        '
        'txtCliente
        '
        Me.txtCliente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCliente.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCliente.Location = New System.Drawing.Point(5, 16)
        Me.txtCliente.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtCliente.MaxLength = 30
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.Size = New System.Drawing.Size(276, 18)
        Me.txtCliente.TabIndex = 1
        '
        'optParte
        '
        Me.optParte.AutoSize = True
        Me.optParte.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optParte.Location = New System.Drawing.Point(99, 36)
        Me.optParte.Name = "optParte"
        Me.optParte.Size = New System.Drawing.Size(126, 16)
        Me.optParte.TabIndex = 3
        Me.optParte.Text = "Qualquer Parte do Nome"
        Me.optParte.UseVisualStyleBackColor = True
        '
        'optInicio
        '
        Me.optInicio.AutoSize = True
        Me.optInicio.Checked = True
        Me.optInicio.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInicio.Location = New System.Drawing.Point(6, 36)
        Me.optInicio.Name = "optInicio"
        Me.optInicio.Size = New System.Drawing.Size(87, 16)
        Me.optInicio.TabIndex = 2
        Me.optInicio.TabStop = True
        Me.optInicio.Text = "Início do Nome"
        Me.optInicio.UseVisualStyleBackColor = True
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(139, 467)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 112
        Me.pctHelp.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkAtivos)
        Me.GroupBox4.Controls.Add(Me.chkEndCadastrado)
        Me.GroupBox4.Location = New System.Drawing.Point(295, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(393, 57)
        Me.GroupBox4.TabIndex = 83
        Me.GroupBox4.TabStop = False
        '
        'chkAtivos
        '
        Me.chkAtivos.AutoSize = True
        Me.chkAtivos.Checked = True
        Me.chkAtivos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAtivos.Location = New System.Drawing.Point(246, 24)
        Me.chkAtivos.Name = "chkAtivos"
        Me.chkAtivos.Size = New System.Drawing.Size(136, 18)
        Me.chkAtivos.TabIndex = 1
        Me.chkAtivos.Text = "Apenas clientes ativos"
        Me.chkAtivos.UseVisualStyleBackColor = True
        '
        'chkEndCadastrado
        '
        Me.chkEndCadastrado.AutoSize = True
        Me.chkEndCadastrado.Checked = True
        Me.chkEndCadastrado.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEndCadastrado.Location = New System.Drawing.Point(6, 24)
        Me.chkEndCadastrado.Name = "chkEndCadastrado"
        Me.chkEndCadastrado.Size = New System.Drawing.Size(234, 18)
        Me.chkEndCadastrado.TabIndex = 0
        Me.chkEndCadastrado.Text = "Apenas clientes com endereço cadastrado"
        Me.chkEndCadastrado.UseVisualStyleBackColor = True
        '
        'dbgFiltro
        '
        Me.dbgFiltro.AllowUserToAddRows = False
        Me.dbgFiltro.AllowUserToDeleteRows = False
        Me.dbgFiltro.AllowUserToOrderColumns = True
        Me.dbgFiltro.AllowUserToResizeColumns = False
        Me.dbgFiltro.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dbgFiltro.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dbgFiltro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbgFiltro.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgFiltro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgFiltro.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLIENTEF, Me.ENDERECOF, Me.PRODUTORF, Me.STATUSF, Me.CODCLIENTEF, Me.DUPLICIDADEF, Me.DUPLICIDADEF2, Me.BAIRROF, Me.CIDADEF, Me.ESTADOF, Me.CEPF})
        Me.dbgFiltro.Location = New System.Drawing.Point(3, 75)
        Me.dbgFiltro.Name = "dbgFiltro"
        Me.dbgFiltro.ReadOnly = True
        Me.dbgFiltro.RowHeadersVisible = False
        Me.dbgFiltro.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbgFiltro.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbgFiltro.Size = New System.Drawing.Size(766, 358)
        Me.dbgFiltro.TabIndex = 81
        '
        'CLIENTEF
        '
        Me.CLIENTEF.HeaderText = "Cliente"
        Me.CLIENTEF.Name = "CLIENTEF"
        Me.CLIENTEF.ReadOnly = True
        Me.CLIENTEF.Width = 240
        '
        'ENDERECOF
        '
        Me.ENDERECOF.HeaderText = "Endereco"
        Me.ENDERECOF.Name = "ENDERECOF"
        Me.ENDERECOF.ReadOnly = True
        Me.ENDERECOF.Width = 240
        '
        'PRODUTORF
        '
        Me.PRODUTORF.HeaderText = "Produtor"
        Me.PRODUTORF.Name = "PRODUTORF"
        Me.PRODUTORF.ReadOnly = True
        Me.PRODUTORF.Width = 210
        '
        'STATUSF
        '
        Me.STATUSF.HeaderText = "Status"
        Me.STATUSF.Name = "STATUSF"
        Me.STATUSF.ReadOnly = True
        Me.STATUSF.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.STATUSF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.STATUSF.Width = 50
        '
        'CODCLIENTEF
        '
        Me.CODCLIENTEF.HeaderText = "codclientef"
        Me.CODCLIENTEF.Name = "CODCLIENTEF"
        Me.CODCLIENTEF.ReadOnly = True
        Me.CODCLIENTEF.Visible = False
        '
        'DUPLICIDADEF
        '
        Me.DUPLICIDADEF.HeaderText = "DUPLICIDADEF"
        Me.DUPLICIDADEF.Name = "DUPLICIDADEF"
        Me.DUPLICIDADEF.ReadOnly = True
        Me.DUPLICIDADEF.Visible = False
        '
        'DUPLICIDADEF2
        '
        Me.DUPLICIDADEF2.HeaderText = "DUPLICIDADEF2"
        Me.DUPLICIDADEF2.Name = "DUPLICIDADEF2"
        Me.DUPLICIDADEF2.ReadOnly = True
        Me.DUPLICIDADEF2.Visible = False
        '
        'BAIRROF
        '
        Me.BAIRROF.HeaderText = "BAIRROF"
        Me.BAIRROF.Name = "BAIRROF"
        Me.BAIRROF.ReadOnly = True
        Me.BAIRROF.Visible = False
        '
        'CIDADEF
        '
        Me.CIDADEF.HeaderText = "CIDADEF"
        Me.CIDADEF.Name = "CIDADEF"
        Me.CIDADEF.ReadOnly = True
        Me.CIDADEF.Visible = False
        '
        'ESTADOF
        '
        Me.ESTADOF.HeaderText = "ESTADOF"
        Me.ESTADOF.Name = "ESTADOF"
        Me.ESTADOF.ReadOnly = True
        Me.ESTADOF.Visible = False
        '
        'CEPF
        '
        Me.CEPF.HeaderText = "CEPF"
        Me.CEPF.Name = "CEPF"
        Me.CEPF.ReadOnly = True
        Me.CEPF.Visible = False
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Location = New System.Drawing.Point(3, 66)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(766, 3)
        Me.Panel9.TabIndex = 71
        '
        'pctHelp2
        '
        Me.pctHelp2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp2.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp2.Location = New System.Drawing.Point(187, 468)
        Me.pctHelp2.Name = "pctHelp2"
        Me.pctHelp2.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp2.TabIndex = 128
        Me.pctHelp2.TabStop = False
        '
        'dbgEnvio
        '
        Me.dbgEnvio.AllowUserToAddRows = False
        Me.dbgEnvio.AllowUserToDeleteRows = False
        Me.dbgEnvio.AllowUserToOrderColumns = True
        Me.dbgEnvio.AllowUserToResizeColumns = False
        Me.dbgEnvio.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dbgEnvio.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dbgEnvio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbgEnvio.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgEnvio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgEnvio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLIENTE, Me.ENDERECO, Me.CODCLIENTE, Me.DUPLICIDADE, Me.DUPLICIDADE2, Me.BAIRRO, Me.CIDADE, Me.ESTADO, Me.CEP, Me.CARNE})
        Me.dbgEnvio.Location = New System.Drawing.Point(4, 3)
        Me.dbgEnvio.Name = "dbgEnvio"
        Me.dbgEnvio.RowHeadersVisible = False
        Me.dbgEnvio.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbgEnvio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbgEnvio.Size = New System.Drawing.Size(764, 431)
        Me.dbgEnvio.TabIndex = 125
        '
        'CLIENTE
        '
        Me.CLIENTE.HeaderText = "Cliente"
        Me.CLIENTE.Name = "CLIENTE"
        Me.CLIENTE.Width = 300
        '
        'ENDERECO
        '
        Me.ENDERECO.HeaderText = "Endereço"
        Me.ENDERECO.Name = "ENDERECO"
        Me.ENDERECO.Width = 300
        '
        'CODCLIENTE
        '
        Me.CODCLIENTE.HeaderText = "codcliente"
        Me.CODCLIENTE.Name = "CODCLIENTE"
        Me.CODCLIENTE.Visible = False
        '
        'DUPLICIDADE
        '
        Me.DUPLICIDADE.HeaderText = "DUPLICIDADEF"
        Me.DUPLICIDADE.Name = "DUPLICIDADE"
        Me.DUPLICIDADE.Visible = False
        '
        'DUPLICIDADE2
        '
        Me.DUPLICIDADE2.HeaderText = "DUPLICIDADE2"
        Me.DUPLICIDADE2.Name = "DUPLICIDADE2"
        Me.DUPLICIDADE2.Visible = False
        '
        'BAIRRO
        '
        Me.BAIRRO.HeaderText = "BAIRRO"
        Me.BAIRRO.Name = "BAIRRO"
        Me.BAIRRO.Visible = False
        '
        'CIDADE
        '
        Me.CIDADE.HeaderText = "CIDADE"
        Me.CIDADE.Name = "CIDADE"
        Me.CIDADE.Visible = False
        '
        'ESTADO
        '
        Me.ESTADO.HeaderText = "ESTADO"
        Me.ESTADO.Name = "ESTADO"
        Me.ESTADO.Visible = False
        '
        'CEP
        '
        Me.CEP.HeaderText = "CEP"
        Me.CEP.Name = "CEP"
        Me.CEP.Visible = False
        '
        'CARNE
        '
        Me.CARNE.HeaderText = "Contém Carnê"
        Me.CARNE.Name = "CARNE"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(780, 531)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.cmdFiltrar)
        Me.XtraTabPage1.Controls.Add(Me.cmdVoltar1)
        Me.XtraTabPage1.Controls.Add(Me.cmdIncluirTodos)
        Me.XtraTabPage1.Controls.Add(Me.cmdIncluir)
        Me.XtraTabPage1.Controls.Add(Me.pctHelp)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage1.Controls.Add(Me.Panel9)
        Me.XtraTabPage1.Controls.Add(Me.dbgFiltro)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(771, 500)
        Me.XtraTabPage1.Text = "Filtrar"
        '
        'cmdFiltrar
        '
        Me.cmdFiltrar.Image = Global.CydeVel.My.Resources.Resources.Lupa
        Me.cmdFiltrar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFiltrar.Location = New System.Drawing.Point(693, 9)
        Me.cmdFiltrar.Name = "cmdFiltrar"
        Me.cmdFiltrar.Size = New System.Drawing.Size(76, 51)
        Me.cmdFiltrar.TabIndex = 6
        Me.cmdFiltrar.Text = "Filtrar"
        '
        'cmdVoltar1
        '
        Me.cmdVoltar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar1.Image = Global.CydeVel.My.Resources.Resources.Voltar
        Me.cmdVoltar1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdVoltar1.Location = New System.Drawing.Point(714, 439)
        Me.cmdVoltar1.Name = "cmdVoltar1"
        Me.cmdVoltar1.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar1.TabIndex = 118
        Me.cmdVoltar1.Text = "Voltar"
        '
        'cmdIncluirTodos
        '
        Me.cmdIncluirTodos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluirTodos.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluirTodos.Appearance.Options.UseFont = True
        Me.cmdIncluirTodos.Appearance.Options.UseTextOptions = True
        Me.cmdIncluirTodos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluirTodos.Image = Global.CydeVel.My.Resources.Resources.MaisAzul24
        Me.cmdIncluirTodos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdIncluirTodos.Location = New System.Drawing.Point(71, 439)
        Me.cmdIncluirTodos.Name = "cmdIncluirTodos"
        Me.cmdIncluirTodos.Size = New System.Drawing.Size(62, 60)
        Me.cmdIncluirTodos.TabIndex = 5
        Me.cmdIncluirTodos.Text = "Incluir Todos"
        '
        'cmdIncluir
        '
        Me.cmdIncluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluir.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncluir.Appearance.Options.UseFont = True
        Me.cmdIncluir.Appearance.Options.UseTextOptions = True
        Me.cmdIncluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdIncluir.Image = Global.CydeVel.My.Resources.Resources.OK24
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdIncluir.Location = New System.Drawing.Point(3, 439)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(62, 60)
        Me.cmdIncluir.TabIndex = 4
        Me.cmdIncluir.Text = "Incluir Selecionado"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.cmdEtiqueta)
        Me.XtraTabPage2.Controls.Add(Me.cmdEnvelope)
        Me.XtraTabPage2.Controls.Add(Me.cmdExcluir)
        Me.XtraTabPage2.Controls.Add(Me.cmdVoltar)
        Me.XtraTabPage2.Controls.Add(Me.pctHelp2)
        Me.XtraTabPage2.Controls.Add(Me.dbgEnvio)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(771, 500)
        Me.XtraTabPage2.Text = "Imprimir"
        '
        'cmdEtiqueta
        '
        Me.cmdEtiqueta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEtiqueta.Image = Global.CydeVel.My.Resources.Resources.etiqueta
        Me.cmdEtiqueta.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdEtiqueta.Location = New System.Drawing.Point(126, 440)
        Me.cmdEtiqueta.Name = "cmdEtiqueta"
        Me.cmdEtiqueta.Size = New System.Drawing.Size(55, 60)
        Me.cmdEtiqueta.TabIndex = 9
        Me.cmdEtiqueta.Text = "Etiqueta"
        '
        'cmdEnvelope
        '
        Me.cmdEnvelope.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEnvelope.Image = Global.CydeVel.My.Resources.Resources.Envelope32Azul
        Me.cmdEnvelope.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdEnvelope.Location = New System.Drawing.Point(65, 440)
        Me.cmdEnvelope.Name = "cmdEnvelope"
        Me.cmdEnvelope.Size = New System.Drawing.Size(55, 60)
        Me.cmdEnvelope.TabIndex = 8
        Me.cmdEnvelope.Text = "Envelope"
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluir.Image = Global.CydeVel.My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdExcluir.Location = New System.Drawing.Point(4, 440)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.TabIndex = 7
        Me.cmdExcluir.Text = "Excluir"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = Global.CydeVel.My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdVoltar.Location = New System.Drawing.Point(713, 440)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 10
        Me.cmdVoltar.Text = "Voltar"
        '
        'frmMalaNomeI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 537)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.MaximumSize = New System.Drawing.Size(800, 1200)
        Me.MinimumSize = New System.Drawing.Size(800, 573)
        Me.Name = "frmMalaNomeI"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Envelopes e Etiquetas para Clientes"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.dbgFiltro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbgEnvio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents dbgFiltro As System.Windows.Forms.DataGridView
    Friend WithEvents dbgEnvio As System.Windows.Forms.DataGridView
    Friend WithEvents txtCliente As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAtivos As System.Windows.Forms.CheckBox
    Friend WithEvents chkEndCadastrado As System.Windows.Forms.CheckBox
    Friend WithEvents CLIENTEF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENDERECOF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRODUTORF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUSF As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CODCLIENTEF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADEF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADEF2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BAIRROF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CIDADEF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESTADOF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CEPF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLIENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENDERECO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODCLIENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DUPLICIDADE2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BAIRRO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CIDADE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESTADO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CEP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CARNE As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents pctHelp2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optParte As System.Windows.Forms.RadioButton
    Friend WithEvents optInicio As System.Windows.Forms.RadioButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdIncluirTodos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFiltrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEtiqueta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEnvelope As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton

End Class
