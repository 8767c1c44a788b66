<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComissaoExtraBradesco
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
        Me.components = New System.ComponentModel.Container()
        Me.dteDataPrevista = New DevExpress.XtraEditors.DateEdit()
        Me.calAD = New DevExpress.XtraEditors.CalcEdit()
        Me.calPL = New DevExpress.XtraEditors.CalcEdit()
        Me.cmbProdutores = New DevExpress.XtraEditors.LookUpEdit()
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro()
        Me.optOutro = New System.Windows.Forms.RadioButton()
        Me.optMesmo = New System.Windows.Forms.RadioButton()
        Me.calComissao = New DevExpress.XtraEditors.CalcEdit()
        Me.cmbParcelasCliente = New DevExpress.XtraEditors.SpinEdit()
        Me.calImposto = New DevExpress.XtraEditors.CalcEdit()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter()
        CType(Me.dteDataPrevista.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteDataPrevista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calAD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calPL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProdutores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calComissao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbParcelasCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.SuspendLayout()
        '
        'dteDataPrevista
        '
        Me.dteDataPrevista.EditValue = Nothing
        Me.dteDataPrevista.EnterMoveNextControl = True
        Me.dteDataPrevista.Location = New System.Drawing.Point(183, 3)
        Me.dteDataPrevista.Name = "dteDataPrevista"
        Me.dteDataPrevista.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteDataPrevista.Properties.Appearance.Options.UseFont = True
        Me.dteDataPrevista.Properties.Appearance.Options.UseTextOptions = True
        Me.dteDataPrevista.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteDataPrevista.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.dteDataPrevista.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.dteDataPrevista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteDataPrevista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteDataPrevista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteDataPrevista.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteDataPrevista.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteDataPrevista.Size = New System.Drawing.Size(104, 22)
        Me.dteDataPrevista.TabIndex = 1
        '
        'calAD
        '
        Me.calAD.EnterMoveNextControl = True
        Me.calAD.Location = New System.Drawing.Point(183, 3)
        Me.calAD.Name = "calAD"
        Me.calAD.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calAD.Properties.Appearance.Options.UseFont = True
        Me.calAD.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calAD.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calAD.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calAD.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calAD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calAD.Properties.Mask.EditMask = "n2"
        Me.calAD.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calAD.Properties.Precision = 2
        Me.calAD.Size = New System.Drawing.Size(104, 22)
        Me.calAD.TabIndex = 3
        '
        'calPL
        '
        Me.calPL.EnterMoveNextControl = True
        Me.calPL.Location = New System.Drawing.Point(183, 3)
        Me.calPL.Name = "calPL"
        Me.calPL.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calPL.Properties.Appearance.Options.UseFont = True
        Me.calPL.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calPL.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calPL.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calPL.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calPL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calPL.Properties.Mask.EditMask = "n2"
        Me.calPL.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calPL.Properties.Precision = 2
        Me.calPL.Size = New System.Drawing.Size(104, 22)
        Me.calPL.TabIndex = 2
        '
        'cmbProdutores
        '
        Me.cmbProdutores.Location = New System.Drawing.Point(5, 54)
        Me.cmbProdutores.Name = "cmbProdutores"
        Me.cmbProdutores.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProdutores.Properties.Appearance.Options.UseFont = True
        Me.cmbProdutores.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbProdutores.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbProdutores.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProdutores.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nome", "Produtor", 260, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbProdutores.Properties.DataSource = Me.ProdutoresBindingSource
        Me.cmbProdutores.Properties.DisplayMember = "nome"
        Me.cmbProdutores.Properties.NullText = ""
        Me.cmbProdutores.Properties.ValueMember = "codprod"
        Me.cmbProdutores.Size = New System.Drawing.Size(282, 22)
        Me.cmbProdutores.TabIndex = 11
        '
        'ProdutoresBindingSource
        '
        Me.ProdutoresBindingSource.DataMember = "produtores"
        Me.ProdutoresBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'optOutro
        '
        Me.optOutro.AutoSize = True
        Me.optOutro.Location = New System.Drawing.Point(176, 30)
        Me.optOutro.Name = "optOutro"
        Me.optOutro.Size = New System.Drawing.Size(111, 18)
        Me.optOutro.TabIndex = 10
        Me.optOutro.TabStop = True
        Me.optOutro.Text = "Escolher Produtor"
        Me.optOutro.UseVisualStyleBackColor = True
        '
        'optMesmo
        '
        Me.optMesmo.AutoSize = True
        Me.optMesmo.Location = New System.Drawing.Point(5, 30)
        Me.optMesmo.Name = "optMesmo"
        Me.optMesmo.Size = New System.Drawing.Size(120, 18)
        Me.optMesmo.TabIndex = 9
        Me.optMesmo.TabStop = True
        Me.optMesmo.Text = "Mesmo da Proposta"
        Me.optMesmo.UseVisualStyleBackColor = True
        '
        'calComissao
        '
        Me.calComissao.EnterMoveNextControl = True
        Me.calComissao.Location = New System.Drawing.Point(183, 3)
        Me.calComissao.Name = "calComissao"
        Me.calComissao.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calComissao.Properties.Appearance.Options.UseFont = True
        Me.calComissao.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calComissao.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calComissao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calComissao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calComissao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calComissao.Properties.Mask.EditMask = "P2"
        Me.calComissao.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calComissao.Properties.Precision = 2
        Me.calComissao.Size = New System.Drawing.Size(104, 22)
        Me.calComissao.TabIndex = 4
        '
        'cmbParcelasCliente
        '
        Me.cmbParcelasCliente.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelasCliente.EnterMoveNextControl = True
        Me.cmbParcelasCliente.Location = New System.Drawing.Point(183, 3)
        Me.cmbParcelasCliente.Name = "cmbParcelasCliente"
        Me.cmbParcelasCliente.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParcelasCliente.Properties.Appearance.Options.UseFont = True
        Me.cmbParcelasCliente.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbParcelasCliente.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbParcelasCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbParcelasCliente.Properties.DisplayFormat.FormatString = "n0"
        Me.cmbParcelasCliente.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbParcelasCliente.Properties.EditFormat.FormatString = "n0"
        Me.cmbParcelasCliente.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbParcelasCliente.Properties.Mask.EditMask = "n0"
        Me.cmbParcelasCliente.Properties.MaxLength = 2
        Me.cmbParcelasCliente.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.cmbParcelasCliente.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcelasCliente.Size = New System.Drawing.Size(104, 22)
        Me.cmbParcelasCliente.TabIndex = 5
        '
        'calImposto
        '
        Me.calImposto.EnterMoveNextControl = True
        Me.calImposto.Location = New System.Drawing.Point(183, 3)
        Me.calImposto.Name = "calImposto"
        Me.calImposto.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calImposto.Properties.Appearance.Options.UseFont = True
        Me.calImposto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calImposto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calImposto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calImposto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calImposto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calImposto.Properties.Mask.EditMask = "P2"
        Me.calImposto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calImposto.Properties.Precision = 2
        Me.calImposto.Size = New System.Drawing.Size(104, 22)
        Me.calImposto.TabIndex = 6
        '
        'cmdCancela
        '
        Me.cmdCancela.Image = Global.CydeVel.My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(251, 315)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 12
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = Global.CydeVel.My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 315)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 194
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(73, 343)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 180
        Me.pctHelp.TabStop = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmbProdutores)
        Me.GroupControl1.Controls.Add(Me.optMesmo)
        Me.GroupControl1.Controls.Add(Me.optOutro)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 222)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(294, 87)
        Me.GroupControl1.TabIndex = 200
        Me.GroupControl1.Text = "Rateio"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.LabelControl68)
        Me.PanelControl6.Controls.Add(Me.dteDataPrevista)
        Me.PanelControl6.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl6.TabIndex = 188
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl68.TabIndex = 100
        Me.LabelControl68.Text = "Data Prevista"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.calPL)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 47)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl1.TabIndex = 189
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(122, 13)
        Me.LabelControl1.TabIndex = 100
        Me.LabelControl1.Text = "Prêmio Líquido Residência"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.calAD)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 82)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl2.TabIndex = 190
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(145, 13)
        Me.LabelControl2.TabIndex = 100
        Me.LabelControl2.Text = "Ad. Fracionamento Residência"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.calComissao)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 117)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl3.TabIndex = 191
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(113, 13)
        Me.LabelControl3.TabIndex = 100
        Me.LabelControl3.Text = "% Comissão Residência"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.cmbParcelasCliente)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 152)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl4.TabIndex = 192
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl4.TabIndex = 100
        Me.LabelControl4.Text = "Qtd. Parcelas de Comissão"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.LabelControl5)
        Me.PanelControl5.Controls.Add(Me.calImposto)
        Me.PanelControl5.Location = New System.Drawing.Point(12, 187)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl5.TabIndex = 193
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl5.TabIndex = 100
        Me.LabelControl5.Text = "% Imposto Retido"
        '
        'ProdutoresTableAdapter
        '
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        '
        'frmComissaoExtraBradesco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(319, 387)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmComissaoExtraBradesco"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bradesco Residencial"
        CType(Me.dteDataPrevista.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteDataPrevista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calAD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calPL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbProdutores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calComissao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbParcelasCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calImposto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dteDataPrevista As DevExpress.XtraEditors.DateEdit
    Friend WithEvents calAD As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calPL As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents optOutro As System.Windows.Forms.RadioButton
    Friend WithEvents optMesmo As System.Windows.Forms.RadioButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbProdutores As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
    Friend WithEvents calComissao As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmbParcelasCliente As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents calImposto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
End Class
