<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDependentes
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl
        Me.cmbEcivil = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoioecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl
        Me.dteNascimento = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.txtNOme = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiorelacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl
        Me.optMasculino = New System.Windows.Forms.RadioButton
        Me.optFeminino = New System.Windows.Forms.RadioButton
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl
        Me.txtNomeMae = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl
        Me.calValor = New DevExpress.XtraEditors.CalcEdit
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl
        Me.optInativo = New System.Windows.Forms.RadioButton
        Me.optAtivo = New System.Windows.Forms.RadioButton
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl
        Me.dtInicio = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.dtInclusao = New DevExpress.XtraEditors.DateEdit
        Me.fraExclusao = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl
        Me.dtFinal = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl
        Me.dtExclusao = New DevExpress.XtraEditors.DateEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.RelacaoclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCliente = New CydeVel.dsetCliente
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldescricao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colrelacaocliente_nome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.cmdRelacionamento = New DevExpress.XtraEditors.SimpleButton
        Me.Relacao_clienteTableAdapter = New CydeVel.dsetClienteTableAdapters.relacao_clienteTableAdapter
        Me.ApoioecivilTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioecivilTableAdapter
        Me.ApoiorelacaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiorelacaoTableAdapter
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoioecivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.dteNascimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteNascimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtNOme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiorelacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.txtNomeMae.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.dtInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.dtInclusao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInclusao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraExclusao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraExclusao.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.dtFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.dtExclusao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtExclusao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelacaoclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.GroupControl12)
        Me.PanelControl7.Controls.Add(Me.GroupControl11)
        Me.PanelControl7.Controls.Add(Me.GroupControl8)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(707, 54)
        Me.PanelControl7.TabIndex = 0
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.cmbEcivil)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl12.Location = New System.Drawing.Point(555, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(150, 50)
        Me.GroupControl12.TabIndex = 5
        Me.GroupControl12.Text = "Estado Civil"
        '
        'cmbEcivil
        '
        Me.cmbEcivil.EnterMoveNextControl = True
        Me.cmbEcivil.Location = New System.Drawing.Point(6, 23)
        Me.cmbEcivil.Name = "cmbEcivil"
        Me.cmbEcivil.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbEcivil.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbEcivil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEcivil.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estado Civil", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbEcivil.Properties.DataSource = Me.ApoioecivilBindingSource
        Me.cmbEcivil.Properties.DisplayMember = "descricao"
        Me.cmbEcivil.Properties.NullText = ""
        Me.cmbEcivil.Properties.ValueMember = "codigo"
        Me.cmbEcivil.Size = New System.Drawing.Size(135, 20)
        Me.cmbEcivil.TabIndex = 6
        '
        'ApoioecivilBindingSource
        '
        Me.ApoioecivilBindingSource.DataMember = "apoioecivil"
        Me.ApoioecivilBindingSource.DataSource = Me.DsetApoio
        '
        'DsetApoio
        '
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.dteNascimento)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl11.Location = New System.Drawing.Point(433, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(122, 50)
        Me.GroupControl11.TabIndex = 3
        Me.GroupControl11.Text = "Nascimento"
        '
        'dteNascimento
        '
        Me.dteNascimento.EditValue = Nothing
        Me.dteNascimento.EnterMoveNextControl = True
        Me.dteNascimento.Location = New System.Drawing.Point(5, 23)
        Me.dteNascimento.Name = "dteNascimento"
        Me.dteNascimento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteNascimento.Properties.Appearance.Options.UseFont = True
        Me.dteNascimento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteNascimento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteNascimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteNascimento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteNascimento.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.dteNascimento.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dteNascimento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteNascimento.Size = New System.Drawing.Size(111, 20)
        Me.dteNascimento.TabIndex = 4
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.txtNOme)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(431, 50)
        Me.GroupControl8.TabIndex = 1
        Me.GroupControl8.Text = "Nome"
        '
        'txtNOme
        '
        Me.txtNOme.EditValue = ""
        Me.txtNOme.EnterMoveNextControl = True
        Me.txtNOme.Location = New System.Drawing.Point(5, 23)
        Me.txtNOme.Name = "txtNOme"
        Me.txtNOme.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNOme.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNOme.Properties.MaxLength = 60
        Me.txtNOme.Size = New System.Drawing.Size(420, 20)
        Me.txtNOme.TabIndex = 2
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl15)
        Me.PanelControl8.Controls.Add(Me.GroupControl13)
        Me.PanelControl8.Controls.Add(Me.GroupControl14)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 54)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(707, 56)
        Me.PanelControl8.TabIndex = 7
        '
        'GroupControl15
        '
        Me.GroupControl15.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl15.Location = New System.Drawing.Point(555, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(150, 52)
        Me.GroupControl15.TabIndex = 11
        Me.GroupControl15.Text = "Relação com Titular"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.EnterMoveNextControl = True
        Me.LookUpEdit1.Location = New System.Drawing.Point(6, 23)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Relação", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.ApoiorelacaoBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(135, 20)
        Me.LookUpEdit1.TabIndex = 12
        '
        'ApoiorelacaoBindingSource
        '
        Me.ApoiorelacaoBindingSource.DataMember = "apoiorelacao"
        Me.ApoiorelacaoBindingSource.DataSource = Me.DsetApoio
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.optMasculino)
        Me.GroupControl13.Controls.Add(Me.optFeminino)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(433, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(122, 52)
        Me.GroupControl13.TabIndex = 10
        Me.GroupControl13.Text = "Sexo"
        '
        'optMasculino
        '
        Me.optMasculino.AutoSize = True
        Me.optMasculino.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMasculino.Location = New System.Drawing.Point(6, 19)
        Me.optMasculino.Name = "optMasculino"
        Me.optMasculino.Size = New System.Drawing.Size(63, 15)
        Me.optMasculino.TabIndex = 9
        Me.optMasculino.Text = "Masculino"
        Me.optMasculino.UseVisualStyleBackColor = True
        '
        'optFeminino
        '
        Me.optFeminino.AutoSize = True
        Me.optFeminino.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFeminino.Location = New System.Drawing.Point(6, 34)
        Me.optFeminino.Name = "optFeminino"
        Me.optFeminino.Size = New System.Drawing.Size(61, 15)
        Me.optFeminino.TabIndex = 10
        Me.optFeminino.Text = "Feminino"
        Me.optFeminino.UseVisualStyleBackColor = True
        '
        'GroupControl14
        '
        Me.GroupControl14.Controls.Add(Me.txtNomeMae)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(431, 52)
        Me.GroupControl14.TabIndex = 8
        Me.GroupControl14.Text = "Nome da Mãe"
        '
        'txtNomeMae
        '
        Me.txtNomeMae.EditValue = ""
        Me.txtNomeMae.EnterMoveNextControl = True
        Me.txtNomeMae.Location = New System.Drawing.Point(5, 23)
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNomeMae.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNomeMae.Properties.MaxLength = 60
        Me.txtNomeMae.Size = New System.Drawing.Size(420, 20)
        Me.txtNomeMae.TabIndex = 9
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl18)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Controls.Add(Me.GroupControl16)
        Me.PanelControl6.Controls.Add(Me.GroupControl10)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 110)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(707, 54)
        Me.PanelControl6.TabIndex = 13
        '
        'GroupControl18
        '
        Me.GroupControl18.Controls.Add(Me.calValor)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(433, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(122, 50)
        Me.GroupControl18.TabIndex = 9
        Me.GroupControl18.Text = "Valor da Contribuição"
        '
        'calValor
        '
        Me.calValor.EnterMoveNextControl = True
        Me.calValor.Location = New System.Drawing.Point(5, 22)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calValor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calValor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calValor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calValor.Properties.Precision = 2
        Me.calValor.Size = New System.Drawing.Size(112, 20)
        Me.calValor.TabIndex = 11
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.optInativo)
        Me.GroupControl17.Controls.Add(Me.optAtivo)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(222, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(211, 50)
        Me.GroupControl17.TabIndex = 18
        Me.GroupControl17.Text = "Status do Dependente"
        '
        'optInativo
        '
        Me.optInativo.AutoSize = True
        Me.optInativo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optInativo.Location = New System.Drawing.Point(72, 25)
        Me.optInativo.Name = "optInativo"
        Me.optInativo.Size = New System.Drawing.Size(64, 17)
        Me.optInativo.TabIndex = 16
        Me.optInativo.Text = "Excluído"
        Me.optInativo.UseVisualStyleBackColor = True
        '
        'optAtivo
        '
        Me.optAtivo.AutoSize = True
        Me.optAtivo.Checked = True
        Me.optAtivo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAtivo.Location = New System.Drawing.Point(8, 25)
        Me.optAtivo.Name = "optAtivo"
        Me.optAtivo.Size = New System.Drawing.Size(50, 17)
        Me.optAtivo.TabIndex = 15
        Me.optAtivo.TabStop = True
        Me.optAtivo.Text = "Ativo"
        Me.optAtivo.UseVisualStyleBackColor = True
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.dtInicio)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(112, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl16.TabIndex = 16
        Me.GroupControl16.Text = "Início de Vigência"
        '
        'dtInicio
        '
        Me.dtInicio.EditValue = Nothing
        Me.dtInicio.EnterMoveNextControl = True
        Me.dtInicio.Location = New System.Drawing.Point(6, 23)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInicio.Properties.Appearance.Options.UseFont = True
        Me.dtInicio.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtInicio.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInicio.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.dtInicio.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtInicio.Size = New System.Drawing.Size(97, 20)
        Me.dtInicio.TabIndex = 17
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.dtInclusao)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl10.TabIndex = 14
        Me.GroupControl10.Text = "Data da Inclusão"
        '
        'dtInclusao
        '
        Me.dtInclusao.EditValue = Nothing
        Me.dtInclusao.EnterMoveNextControl = True
        Me.dtInclusao.Location = New System.Drawing.Point(5, 23)
        Me.dtInclusao.Name = "dtInclusao"
        Me.dtInclusao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInclusao.Properties.Appearance.Options.UseFont = True
        Me.dtInclusao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtInclusao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtInclusao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInclusao.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtInclusao.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.dtInclusao.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtInclusao.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtInclusao.Size = New System.Drawing.Size(97, 20)
        Me.dtInclusao.TabIndex = 15
        '
        'fraExclusao
        '
        Me.fraExclusao.Controls.Add(Me.GroupControl21)
        Me.fraExclusao.Controls.Add(Me.GroupControl22)
        Me.fraExclusao.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraExclusao.Location = New System.Drawing.Point(0, 164)
        Me.fraExclusao.Name = "fraExclusao"
        Me.fraExclusao.Size = New System.Drawing.Size(707, 54)
        Me.fraExclusao.TabIndex = 20
        '
        'GroupControl21
        '
        Me.GroupControl21.Controls.Add(Me.dtFinal)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(112, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl21.TabIndex = 23
        Me.GroupControl21.Text = "Final de Vigência"
        '
        'dtFinal
        '
        Me.dtFinal.EditValue = Nothing
        Me.dtFinal.EnterMoveNextControl = True
        Me.dtFinal.Location = New System.Drawing.Point(6, 23)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFinal.Properties.Appearance.Options.UseFont = True
        Me.dtFinal.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtFinal.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtFinal.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.dtFinal.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtFinal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtFinal.Size = New System.Drawing.Size(97, 20)
        Me.dtFinal.TabIndex = 24
        '
        'GroupControl22
        '
        Me.GroupControl22.Controls.Add(Me.dtExclusao)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(110, 50)
        Me.GroupControl22.TabIndex = 21
        Me.GroupControl22.Text = "Data da Exclusão"
        '
        'dtExclusao
        '
        Me.dtExclusao.EditValue = Nothing
        Me.dtExclusao.EnterMoveNextControl = True
        Me.dtExclusao.Location = New System.Drawing.Point(5, 23)
        Me.dtExclusao.Name = "dtExclusao"
        Me.dtExclusao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtExclusao.Properties.Appearance.Options.UseFont = True
        Me.dtExclusao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtExclusao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtExclusao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtExclusao.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dtExclusao.Properties.MaxValue = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.dtExclusao.Properties.MinValue = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtExclusao.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtExclusao.Size = New System.Drawing.Size(97, 20)
        Me.dtExclusao.TabIndex = 22
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.PanelControl1.Controls.Add(Me.cmdConfirma)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 475)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(707, 67)
        Me.PanelControl1.TabIndex = 158
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(100, 29)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 175
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.Location = New System.Drawing.Point(615, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(87, 56)
        Me.cmdCancela.TabIndex = 26
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.Location = New System.Drawing.Point(7, 6)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(87, 55)
        Me.cmdConfirma.TabIndex = 25
        Me.cmdConfirma.Text = "Confirma"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.RelacaoclienteBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 20)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(703, 187)
        Me.GridControl2.TabIndex = 4
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'RelacaoclienteBindingSource
        '
        Me.RelacaoclienteBindingSource.DataMember = "relacao_cliente"
        Me.RelacaoclienteBindingSource.DataSource = Me.DsetCliente
        '
        'DsetCliente
        '
        Me.DsetCliente.DataSetName = "dsetCliente"
        Me.DsetCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView2.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView2.Appearance.Empty.Options.UseBackColor = True
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView2.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView2.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView2.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView2.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView2.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView2.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView2.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView2.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView2.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView2.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView2.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView2.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.Preview.Options.UseBackColor = True
        Me.GridView2.Appearance.Preview.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.Row.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView2.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldescricao, Me.colrelacaocliente_nome})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsDetail.EnableMasterViewMode = False
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'coldescricao
        '
        Me.coldescricao.Caption = "Relação"
        Me.coldescricao.FieldName = "descricao"
        Me.coldescricao.Name = "coldescricao"
        Me.coldescricao.OptionsColumn.AllowEdit = False
        Me.coldescricao.OptionsColumn.AllowFocus = False
        Me.coldescricao.Visible = True
        Me.coldescricao.VisibleIndex = 0
        Me.coldescricao.Width = 90
        '
        'colrelacaocliente_nome
        '
        Me.colrelacaocliente_nome.Caption = "Nome do Relacionamento"
        Me.colrelacaocliente_nome.FieldName = "relacaocliente_nome"
        Me.colrelacaocliente_nome.Name = "colrelacaocliente_nome"
        Me.colrelacaocliente_nome.OptionsColumn.AllowEdit = False
        Me.colrelacaocliente_nome.OptionsColumn.AllowFocus = False
        Me.colrelacaocliente_nome.Visible = True
        Me.colrelacaocliente_nome.VisibleIndex = 1
        Me.colrelacaocliente_nome.Width = 592
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdRelacionamento)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 207)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(703, 48)
        Me.PanelControl4.TabIndex = 3
        '
        'cmdRelacionamento
        '
        Me.cmdRelacionamento.Image = My.Resources.Resources.i082
        Me.cmdRelacionamento.Location = New System.Drawing.Point(5, 5)
        Me.cmdRelacionamento.Name = "cmdRelacionamento"
        Me.cmdRelacionamento.Size = New System.Drawing.Size(87, 37)
        Me.cmdRelacionamento.TabIndex = 0
        Me.cmdRelacionamento.Text = "Usar este"
        '
        'Relacao_clienteTableAdapter
        '
        Me.Relacao_clienteTableAdapter.ClearBeforeFill = True
        '
        'ApoioecivilTableAdapter
        '
        Me.ApoioecivilTableAdapter.ClearBeforeFill = True
        '
        'ApoiorelacaoTableAdapter
        '
        Me.ApoiorelacaoTableAdapter.ClearBeforeFill = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GridControl2)
        Me.GroupControl1.Controls.Add(Me.PanelControl4)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 218)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(707, 257)
        Me.GroupControl1.TabIndex = 160
        Me.GroupControl1.Text = "Possíveis Dependentes"
        '
        'frmDependentes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(707, 542)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.fraExclusao)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.PanelControl8)
        Me.Controls.Add(Me.PanelControl7)
        Me.Name = "frmDependentes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dependentes"
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoioecivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.dteNascimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteNascimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.txtNOme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiorelacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        Me.GroupControl13.PerformLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.txtNomeMae.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        Me.GroupControl17.PerformLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.dtInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.dtInclusao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInclusao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraExclusao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraExclusao.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.dtFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        CType(Me.dtExclusao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtExclusao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelacaoclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbEcivil As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dteNascimento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNOme As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optMasculino As System.Windows.Forms.RadioButton
    Friend WithEvents optFeminino As System.Windows.Forms.RadioButton
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNomeMae As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optInativo As System.Windows.Forms.RadioButton
    Friend WithEvents optAtivo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtInclusao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents fraExclusao As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtExclusao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colrelacaocliente_nome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdRelacionamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DsetCliente As dsetCliente
    Friend WithEvents RelacaoclienteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Relacao_clienteTableAdapter As dsetClienteTableAdapters.relacao_clienteTableAdapter
    Friend WithEvents DsetApoio As dsetApoio
    Friend WithEvents ApoioecivilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoioecivilTableAdapter As dsetApoioTableAdapters.apoioecivilTableAdapter
    Friend WithEvents ApoiorelacaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiorelacaoTableAdapter As dsetApoioTableAdapters.apoiorelacaoTableAdapter
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
