<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTerceiros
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
        Me.components = New System.ComponentModel.Container
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtNome = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.txtFones = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.txtVeiculo = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.cmbSeguradora = New DevExpress.XtraEditors.LookUpEdit
        Me.SeguradorasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.txtAviso = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.mskPlaca = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmbCor = New DevExpress.XtraEditors.LookUpEdit
        Me.CoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetAuto = New CydeVel.dsetAuto
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.txtDescrTerceiros = New DevExpress.XtraEditors.MemoEdit
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.txtDanosTerceiros = New DevExpress.XtraEditors.MemoEdit
        Me.GroupControl42 = New DevExpress.XtraEditors.GroupControl
        Me.txtContato = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl41 = New DevExpress.XtraEditors.GroupControl
        Me.cmbOficinas = New DevExpress.XtraEditors.LookUpEdit
        Me.OficinassinistroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSinistro = New CydeVel.dsSinistro
        Me.cmdOficina = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.CoresTableAdapter = New CydeVel.dsetAutoTableAdapters.coresTableAdapter
        Me.SeguradorasTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
        Me.Oficinas_sinistroTableAdapter = New CydeVel.dsSinistroTableAdapters.oficinas_sinistroTableAdapter
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl
        Me.cmbStatus = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiostatussinistroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.ApoiostatussinistroTableAdapter = New CydeVel.dsSinistroTableAdapters.apoiostatussinistroTableAdapter
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtFones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtVeiculo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtAviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.mskPlaca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbCor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtDescrTerceiros.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.txtDanosTerceiros.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.txtContato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        CType(Me.cmbOficinas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OficinassinistroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiostatussinistroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.SuspendLayout()
        '
        'pctHelp
        '
        Me.pctHelp.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 104
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = Global.CydeVel.My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(582, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 29
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = Global.CydeVel.My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 28
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtNome)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(421, 51)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Nome"
        '
        'txtNome
        '
        Me.txtNome.EditValue = ""
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(5, 23)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNome.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNome.Properties.MaxLength = 50
        Me.txtNome.Size = New System.Drawing.Size(410, 20)
        Me.txtNome.TabIndex = 2
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtFones)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 55)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(642, 50)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Telefones"
        '
        'txtFones
        '
        Me.txtFones.EnterMoveNextControl = True
        Me.txtFones.Location = New System.Drawing.Point(5, 23)
        Me.txtFones.Name = "txtFones"
        Me.txtFones.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtFones.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFones.Properties.MaxLength = 50
        Me.txtFones.Size = New System.Drawing.Size(632, 20)
        Me.txtFones.TabIndex = 6
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.txtVeiculo)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(0, 105)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(642, 50)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Descrição do Veículo"
        '
        'txtVeiculo
        '
        Me.txtVeiculo.EnterMoveNextControl = True
        Me.txtVeiculo.Location = New System.Drawing.Point(5, 23)
        Me.txtVeiculo.Name = "txtVeiculo"
        Me.txtVeiculo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtVeiculo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVeiculo.Properties.MaxLength = 50
        Me.txtVeiculo.Size = New System.Drawing.Size(632, 20)
        Me.txtVeiculo.TabIndex = 8
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 155)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(642, 54)
        Me.PanelControl1.TabIndex = 9
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.cmbSeguradora)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl6.Location = New System.Drawing.Point(247, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(232, 50)
        Me.GroupControl6.TabIndex = 14
        Me.GroupControl6.Text = "Seguradora"
        '
        'cmbSeguradora
        '
        Me.cmbSeguradora.EnterMoveNextControl = True
        Me.cmbSeguradora.Location = New System.Drawing.Point(6, 23)
        Me.cmbSeguradora.Name = "cmbSeguradora"
        Me.cmbSeguradora.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbSeguradora.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbSeguradora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSeguradora.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Seguradora", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbSeguradora.Properties.DataSource = Me.SeguradorasBindingSource
        Me.cmbSeguradora.Properties.DisplayMember = "descricao"
        Me.cmbSeguradora.Properties.ValueMember = "codseg"
        Me.cmbSeguradora.Size = New System.Drawing.Size(220, 20)
        Me.cmbSeguradora.TabIndex = 15
        '
        'SeguradorasBindingSource
        '
        Me.SeguradorasBindingSource.DataMember = "seguradoras"
        Me.SeguradorasBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.txtAviso)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl7.Location = New System.Drawing.Point(479, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(161, 50)
        Me.GroupControl7.TabIndex = 16
        Me.GroupControl7.Text = "Número do Aviso"
        '
        'txtAviso
        '
        Me.txtAviso.EnterMoveNextControl = True
        Me.txtAviso.Location = New System.Drawing.Point(6, 23)
        Me.txtAviso.Name = "txtAviso"
        Me.txtAviso.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAviso.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAviso.Properties.MaxLength = 20
        Me.txtAviso.Size = New System.Drawing.Size(150, 20)
        Me.txtAviso.TabIndex = 17
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.mskPlaca)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(153, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(94, 50)
        Me.GroupControl5.TabIndex = 12
        Me.GroupControl5.Text = "Placa"
        '
        'mskPlaca
        '
        Me.mskPlaca.EditValue = ""
        Me.mskPlaca.EnterMoveNextControl = True
        Me.mskPlaca.Location = New System.Drawing.Point(6, 23)
        Me.mskPlaca.Name = "mskPlaca"
        Me.mskPlaca.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.mskPlaca.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.mskPlaca.Properties.Mask.EditMask = "\p{Lu}\p{Lu}\p{Lu}-\d[A-Z0-9]\d\d"
        Me.mskPlaca.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.mskPlaca.Properties.MaxLength = 9
        Me.mskPlaca.Size = New System.Drawing.Size(82, 20)
        Me.mskPlaca.TabIndex = 13
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cmbCor)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(151, 50)
        Me.GroupControl4.TabIndex = 10
        Me.GroupControl4.Text = "Cor"
        '
        'cmbCor
        '
        Me.cmbCor.EnterMoveNextControl = True
        Me.cmbCor.Location = New System.Drawing.Point(3, 23)
        Me.cmbCor.Name = "cmbCor"
        Me.cmbCor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbCor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCor.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomecor", "Cor", 47, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbCor.Properties.DataSource = Me.CoresBindingSource
        Me.cmbCor.Properties.DisplayMember = "nomecor"
        Me.cmbCor.Properties.ValueMember = "codcor"
        Me.cmbCor.Size = New System.Drawing.Size(142, 20)
        Me.cmbCor.TabIndex = 11
        '
        'CoresBindingSource
        '
        Me.CoresBindingSource.DataMember = "cores"
        Me.CoresBindingSource.DataSource = Me.DsetAuto
        '
        'DsetAuto
        '
        Me.DsetAuto.DataSetName = "dsetAuto"
        Me.DsetAuto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.txtDescrTerceiros)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl8.Location = New System.Drawing.Point(0, 209)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(642, 86)
        Me.GroupControl8.TabIndex = 18
        Me.GroupControl8.Text = "Descrição do Terceiro"
        '
        'txtDescrTerceiros
        '
        Me.txtDescrTerceiros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescrTerceiros.EnterMoveNextControl = True
        Me.txtDescrTerceiros.Location = New System.Drawing.Point(2, 20)
        Me.txtDescrTerceiros.Name = "txtDescrTerceiros"
        Me.txtDescrTerceiros.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescrTerceiros.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescrTerceiros.Size = New System.Drawing.Size(638, 64)
        Me.txtDescrTerceiros.TabIndex = 19
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.txtDanosTerceiros)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl9.Location = New System.Drawing.Point(0, 295)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(642, 87)
        Me.GroupControl9.TabIndex = 20
        Me.GroupControl9.Text = "Danos Causados ao Terceiro"
        '
        'txtDanosTerceiros
        '
        Me.txtDanosTerceiros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDanosTerceiros.EnterMoveNextControl = True
        Me.txtDanosTerceiros.Location = New System.Drawing.Point(2, 20)
        Me.txtDanosTerceiros.Name = "txtDanosTerceiros"
        Me.txtDanosTerceiros.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDanosTerceiros.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDanosTerceiros.Size = New System.Drawing.Size(638, 65)
        Me.txtDanosTerceiros.TabIndex = 21
        '
        'GroupControl42
        '
        Me.GroupControl42.Controls.Add(Me.txtContato)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl42.Location = New System.Drawing.Point(381, 2)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(259, 61)
        Me.GroupControl42.TabIndex = 25
        Me.GroupControl42.Text = "Contato"
        '
        'txtContato
        '
        Me.txtContato.EnterMoveNextControl = True
        Me.txtContato.Location = New System.Drawing.Point(6, 30)
        Me.txtContato.Name = "txtContato"
        Me.txtContato.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtContato.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtContato.Properties.MaxLength = 40
        Me.txtContato.Size = New System.Drawing.Size(248, 20)
        Me.txtContato.TabIndex = 26
        '
        'GroupControl41
        '
        Me.GroupControl41.Controls.Add(Me.cmbOficinas)
        Me.GroupControl41.Controls.Add(Me.cmdOficina)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl41.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(379, 61)
        Me.GroupControl41.TabIndex = 23
        Me.GroupControl41.Text = "Oficina do Terceiro"
        '
        'cmbOficinas
        '
        Me.cmbOficinas.EnterMoveNextControl = True
        Me.cmbOficinas.Location = New System.Drawing.Point(5, 30)
        Me.cmbOficinas.Name = "cmbOficinas"
        Me.cmbOficinas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbOficinas.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbOficinas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOficinas.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeoficina", "Nome da Oficina", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbOficinas.Properties.DataSource = Me.OficinassinistroBindingSource
        Me.cmbOficinas.Properties.DisplayMember = "nomeoficina"
        Me.cmbOficinas.Properties.ValueMember = "chaveoficina"
        Me.cmbOficinas.Size = New System.Drawing.Size(289, 20)
        Me.cmbOficinas.TabIndex = 24
        '
        'OficinassinistroBindingSource
        '
        Me.OficinassinistroBindingSource.DataMember = "oficinas_sinistro"
        Me.OficinassinistroBindingSource.DataSource = Me.DsSinistro
        '
        'DsSinistro
        '
        Me.DsSinistro.DataSetName = "dsSinistro"
        Me.DsSinistro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdOficina
        '
        Me.cmdOficina.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOficina.Appearance.Options.UseFont = True
        Me.cmdOficina.Appearance.Options.UseTextOptions = True
        Me.cmdOficina.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdOficina.Image = Global.CydeVel.My.Resources.Resources.Incluir25
        Me.cmdOficina.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdOficina.Location = New System.Drawing.Point(299, 23)
        Me.cmdOficina.Name = "cmdOficina"
        Me.cmdOficina.Size = New System.Drawing.Size(74, 34)
        Me.cmdOficina.TabIndex = 206
        Me.cmdOficina.Text = "Nova Oficina"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl42)
        Me.PanelControl2.Controls.Add(Me.GroupControl41)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 382)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(642, 65)
        Me.PanelControl2.TabIndex = 22
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Controls.Add(Me.pctHelp)
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 446)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(642, 70)
        Me.PanelControl3.TabIndex = 27
        '
        'CoresTableAdapter
        '
        Me.CoresTableAdapter.ClearBeforeFill = True
        '
        'SeguradorasTableAdapter
        '
        Me.SeguradorasTableAdapter.ClearBeforeFill = True
        '
        'Oficinas_sinistroTableAdapter
        '
        Me.Oficinas_sinistroTableAdapter.ClearBeforeFill = True
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.cmbStatus)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl16.Location = New System.Drawing.Point(423, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(217, 51)
        Me.GroupControl16.TabIndex = 3
        Me.GroupControl16.Text = "Status do Processo Terceiro"
        '
        'cmbStatus
        '
        Me.cmbStatus.EnterMoveNextControl = True
        Me.cmbStatus.Location = New System.Drawing.Point(6, 22)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status do Sinistro", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbStatus.Properties.DataSource = Me.ApoiostatussinistroBindingSource
        Me.cmbStatus.Properties.DisplayMember = "descricao"
        Me.cmbStatus.Properties.ValueMember = "codigo"
        Me.cmbStatus.Size = New System.Drawing.Size(206, 20)
        Me.cmbStatus.TabIndex = 4
        '
        'ApoiostatussinistroBindingSource
        '
        Me.ApoiostatussinistroBindingSource.DataMember = "apoiostatussinistro"
        Me.ApoiostatussinistroBindingSource.DataSource = Me.DsSinistro
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GroupControl1)
        Me.PanelControl4.Controls.Add(Me.GroupControl16)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(642, 55)
        Me.PanelControl4.TabIndex = 0
        '
        'ApoiostatussinistroTableAdapter
        '
        Me.ApoiostatussinistroTableAdapter.ClearBeforeFill = True
        '
        'frmTerceiros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(642, 516)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl9)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl4)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmTerceiros"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Terceiros"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtNome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtFones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtVeiculo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.cmbSeguradora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.txtAviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.mskPlaca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.cmbCor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtDescrTerceiros.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.txtDanosTerceiros.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl42.ResumeLayout(False)
        CType(Me.txtContato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        CType(Me.cmbOficinas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OficinassinistroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiostatussinistroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtFones As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtVeiculo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbSeguradora As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbCor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtAviso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mskPlaca As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescrTerceiros As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDanosTerceiros As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl42 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtContato As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl41 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbOficinas As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmdOficina As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DsetAuto As CydeVel.dsetAuto
    Friend WithEvents CoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CoresTableAdapter As CydeVel.dsetAutoTableAdapters.coresTableAdapter
    Friend WithEvents SeguradorasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents SeguradorasTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasTableAdapter
    Friend WithEvents DsSinistro As CydeVel.dsSinistro
    Friend WithEvents OficinassinistroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Oficinas_sinistroTableAdapter As CydeVel.dsSinistroTableAdapters.oficinas_sinistroTableAdapter
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ApoiostatussinistroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiostatussinistroTableAdapter As CydeVel.dsSinistroTableAdapters.apoiostatussinistroTableAdapter
End Class
