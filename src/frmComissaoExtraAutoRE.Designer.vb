<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComissaoExtraAutoRE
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
        Me.components = New System.ComponentModel.Container
        Me.cmbParcela = New DevExpress.XtraEditors.SpinEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.calLiquido = New DevExpress.XtraEditors.CalcEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.calBruto = New DevExpress.XtraEditors.CalcEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl
        Me.dteDataPrevista = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.cmbProdutores = New DevExpress.XtraEditors.LookUpEdit
        Me.ProdutoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.optMesmo = New System.Windows.Forms.RadioButton
        Me.optOutro = New System.Windows.Forms.RadioButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.txtLivre = New DevExpress.XtraEditors.TextEdit
        Me.cmbExtra = New DevExpress.XtraEditors.LookUpEdit
        Me.SeguradorasextraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.optLivre = New System.Windows.Forms.RadioButton
        Me.optConfigurado = New System.Windows.Forms.RadioButton
        Me.ProdutoresTableAdapter = New CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
        Me.SeguradorasextraTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasextraTableAdapter
        CType(Me.cmbParcela.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.dteDataPrevista.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteDataPrevista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbProdutores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtLivre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasextraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbParcela
        '
        Me.cmbParcela.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcela.EnterMoveNextControl = True
        Me.cmbParcela.Location = New System.Drawing.Point(183, 3)
        Me.cmbParcela.Name = "cmbParcela"
        Me.cmbParcela.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParcela.Properties.Appearance.Options.UseFont = True
        Me.cmbParcela.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbParcela.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbParcela.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.cmbParcela.Properties.DisplayFormat.FormatString = "n0"
        Me.cmbParcela.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbParcela.Properties.EditFormat.FormatString = "n0"
        Me.cmbParcela.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbParcela.Properties.Mask.EditMask = "n0"
        Me.cmbParcela.Properties.MaxLength = 2
        Me.cmbParcela.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.cmbParcela.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cmbParcela.Size = New System.Drawing.Size(104, 22)
        Me.cmbParcela.TabIndex = 7
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.calLiquido)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 210)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl3.TabIndex = 10
        '
        'calLiquido
        '
        Me.calLiquido.EnterMoveNextControl = True
        Me.calLiquido.Location = New System.Drawing.Point(183, 3)
        Me.calLiquido.Name = "calLiquido"
        Me.calLiquido.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calLiquido.Properties.Appearance.Options.UseFont = True
        Me.calLiquido.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calLiquido.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calLiquido.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calLiquido.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calLiquido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calLiquido.Properties.Mask.EditMask = "n2"
        Me.calLiquido.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calLiquido.Properties.Precision = 2
        Me.calLiquido.Size = New System.Drawing.Size(104, 22)
        Me.calLiquido.TabIndex = 11
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl3.TabIndex = 105
        Me.LabelControl3.Text = "Comissão Líquida"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.calBruto)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 175)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl2.TabIndex = 8
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl2.TabIndex = 104
        Me.LabelControl2.Text = "Comissão Bruta"
        '
        'calBruto
        '
        Me.calBruto.EnterMoveNextControl = True
        Me.calBruto.Location = New System.Drawing.Point(183, 3)
        Me.calBruto.Name = "calBruto"
        Me.calBruto.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calBruto.Properties.Appearance.Options.UseFont = True
        Me.calBruto.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calBruto.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calBruto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calBruto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calBruto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calBruto.Properties.Mask.EditMask = "n2"
        Me.calBruto.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calBruto.Properties.Precision = 2
        Me.calBruto.Size = New System.Drawing.Size(104, 22)
        Me.calBruto.TabIndex = 9
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.cmbParcela)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 140)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl1.TabIndex = 6
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl1.TabIndex = 103
        Me.LabelControl1.Text = "Número da Parcela"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.LabelControl68)
        Me.PanelControl6.Controls.Add(Me.dteDataPrevista)
        Me.PanelControl6.Location = New System.Drawing.Point(12, 105)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(294, 29)
        Me.PanelControl6.TabIndex = 4
        '
        'LabelControl68
        '
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl68.TabIndex = 102
        Me.LabelControl68.Text = "Data Prevista"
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
        Me.dteDataPrevista.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteDataPrevista.Size = New System.Drawing.Size(104, 22)
        Me.dteDataPrevista.TabIndex = 5
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmbProdutores)
        Me.GroupControl1.Controls.Add(Me.optMesmo)
        Me.GroupControl1.Controls.Add(Me.optOutro)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 245)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(294, 87)
        Me.GroupControl1.TabIndex = 150
        Me.GroupControl1.Text = "Rateio"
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
        Me.cmbProdutores.TabIndex = 153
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
        'optMesmo
        '
        Me.optMesmo.AutoSize = True
        Me.optMesmo.Location = New System.Drawing.Point(5, 30)
        Me.optMesmo.Name = "optMesmo"
        Me.optMesmo.Size = New System.Drawing.Size(119, 17)
        Me.optMesmo.TabIndex = 151
        Me.optMesmo.TabStop = True
        Me.optMesmo.Text = "Mesmo da Proposta"
        Me.optMesmo.UseVisualStyleBackColor = True
        '
        'optOutro
        '
        Me.optOutro.AutoSize = True
        Me.optOutro.Location = New System.Drawing.Point(176, 30)
        Me.optOutro.Name = "optOutro"
        Me.optOutro.Size = New System.Drawing.Size(109, 17)
        Me.optOutro.TabIndex = 152
        Me.optOutro.TabStop = True
        Me.optOutro.Text = "Escolher Produtor"
        Me.optOutro.UseVisualStyleBackColor = True
        '
        'cmdCancela
        '
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(251, 338)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 201
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 338)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 14
        Me.cmdConfirma.Text = "Confirma"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(73, 366)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 202
        Me.pctHelp.TabStop = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtLivre)
        Me.GroupControl2.Controls.Add(Me.cmbExtra)
        Me.GroupControl2.Controls.Add(Me.optLivre)
        Me.GroupControl2.Controls.Add(Me.optConfigurado)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(294, 87)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Tipo de Lançamento"
        '
        'txtLivre
        '
        Me.txtLivre.EnterMoveNextControl = True
        Me.txtLivre.Location = New System.Drawing.Point(5, 54)
        Me.txtLivre.Name = "txtLivre"
        Me.txtLivre.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLivre.Properties.Appearance.Options.UseFont = True
        Me.txtLivre.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLivre.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLivre.Properties.MaxLength = 20
        Me.txtLivre.Size = New System.Drawing.Size(282, 22)
        Me.txtLivre.TabIndex = 2
        '
        'cmbExtra
        '
        Me.cmbExtra.Location = New System.Drawing.Point(5, 54)
        Me.cmbExtra.Name = "cmbExtra"
        Me.cmbExtra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbExtra.Properties.Appearance.Options.UseFont = True
        Me.cmbExtra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbExtra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbExtra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbExtra.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descrextra", "Descrição", 260, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbExtra.Properties.DataSource = Me.SeguradorasextraBindingSource
        Me.cmbExtra.Properties.DisplayMember = "descrextra"
        Me.cmbExtra.Properties.NullText = ""
        Me.cmbExtra.Properties.ValueMember = "chave"
        Me.cmbExtra.Size = New System.Drawing.Size(282, 22)
        Me.cmbExtra.TabIndex = 3
        '
        'SeguradorasextraBindingSource
        '
        Me.SeguradorasextraBindingSource.DataMember = "seguradorasextra"
        Me.SeguradorasextraBindingSource.DataSource = Me.DsetCadastro
        '
        'optLivre
        '
        Me.optLivre.AutoSize = True
        Me.optLivre.Location = New System.Drawing.Point(5, 30)
        Me.optLivre.Name = "optLivre"
        Me.optLivre.Size = New System.Drawing.Size(48, 17)
        Me.optLivre.TabIndex = 100
        Me.optLivre.TabStop = True
        Me.optLivre.Text = "Livre"
        Me.optLivre.UseVisualStyleBackColor = True
        '
        'optConfigurado
        '
        Me.optConfigurado.AutoSize = True
        Me.optConfigurado.Location = New System.Drawing.Point(176, 30)
        Me.optConfigurado.Name = "optConfigurado"
        Me.optConfigurado.Size = New System.Drawing.Size(100, 17)
        Me.optConfigurado.TabIndex = 101
        Me.optConfigurado.TabStop = True
        Me.optConfigurado.Text = "Pré-configurado"
        Me.optConfigurado.UseVisualStyleBackColor = True
        '
        'ProdutoresTableAdapter
        '
        Me.ProdutoresTableAdapter.ClearBeforeFill = True
        '
        'SeguradorasextraTableAdapter
        '
        Me.SeguradorasextraTableAdapter.ClearBeforeFill = True
        '
        'frmComissaoExtraAutoRE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(320, 412)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl6)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.pctHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmComissaoExtraAutoRE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Comissão Extra"
        CType(Me.cmbParcela.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.calLiquido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.calBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.dteDataPrevista.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteDataPrevista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cmbProdutores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdutoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtLivre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasextraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbParcela As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calBruto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteDataPrevista As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbProdutores As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents optMesmo As System.Windows.Forms.RadioButton
    Friend WithEvents optOutro As System.Windows.Forms.RadioButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents calLiquido As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbExtra As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents optLivre As System.Windows.Forms.RadioButton
    Friend WithEvents optConfigurado As System.Windows.Forms.RadioButton
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents ProdutoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdutoresTableAdapter As CydeVel.dsetCadastroTableAdapters.produtoresTableAdapter
    Friend WithEvents SeguradorasextraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SeguradorasextraTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasextraTableAdapter
    Friend WithEvents txtLivre As DevExpress.XtraEditors.TextEdit
End Class
