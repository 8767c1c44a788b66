Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Localization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlterarStatusProposta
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
        Me.dteData = New DevExpress.XtraEditors.DateEdit
        Me.optNao = New System.Windows.Forms.RadioButton
        Me.optSim = New System.Windows.Forms.RadioButton
        Me.chkCancela = New System.Windows.Forms.CheckBox
        Me.optAtivo = New System.Windows.Forms.RadioButton
        Me.optNaoRenovado = New System.Windows.Forms.RadioButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.fraNaoRenovado = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.lblData = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.fraCancela = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.ApoionaorenovaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.ApoionaorenovaTableAdapter = New CydeVel.dsetApoioTableAdapters.apoionaorenovaTableAdapter
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.fraNaoRenovado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNaoRenovado.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.fraCancela, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraCancela.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoionaorenovaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dteData
        '
        Me.dteData.EditValue = Nothing
        Me.dteData.Location = New System.Drawing.Point(80, 48)
        Me.dteData.Name = "dteData"
        Me.dteData.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteData.Properties.Appearance.Options.UseFont = True
        Me.dteData.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteData.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteData.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteData.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteData.Size = New System.Drawing.Size(100, 20)
        Me.dteData.TabIndex = 4
        '
        'optNao
        '
        Me.optNao.AutoSize = True
        Me.optNao.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNao.Location = New System.Drawing.Point(9, 51)
        Me.optNao.Name = "optNao"
        Me.optNao.Size = New System.Drawing.Size(50, 18)
        Me.optNao.TabIndex = 3
        Me.optNao.Text = "NÃO"
        Me.optNao.UseVisualStyleBackColor = True
        '
        'optSim
        '
        Me.optSim.AutoSize = True
        Me.optSim.Checked = True
        Me.optSim.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSim.Location = New System.Drawing.Point(9, 27)
        Me.optSim.Name = "optSim"
        Me.optSim.Size = New System.Drawing.Size(45, 18)
        Me.optSim.TabIndex = 2
        Me.optSim.TabStop = True
        Me.optSim.Text = "SIM"
        Me.optSim.UseVisualStyleBackColor = True
        '
        'chkCancela
        '
        Me.chkCancela.AutoSize = True
        Me.chkCancela.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCancela.Location = New System.Drawing.Point(4, 23)
        Me.chkCancela.Name = "chkCancela"
        Me.chkCancela.Size = New System.Drawing.Size(404, 17)
        Me.chkCancela.TabIndex = 7
        Me.chkCancela.Text = "Alterar Financeiro da Proposta para SEM MOVIMENTO DE PRÊMIOS"
        Me.chkCancela.UseVisualStyleBackColor = True
        '
        'optAtivo
        '
        Me.optAtivo.AutoSize = True
        Me.optAtivo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAtivo.Location = New System.Drawing.Point(110, 29)
        Me.optAtivo.Name = "optAtivo"
        Me.optAtivo.Size = New System.Drawing.Size(62, 18)
        Me.optAtivo.TabIndex = 63
        Me.optAtivo.Text = "ATIVO"
        Me.optAtivo.UseVisualStyleBackColor = True
        '
        'optNaoRenovado
        '
        Me.optNaoRenovado.AutoSize = True
        Me.optNaoRenovado.Checked = True
        Me.optNaoRenovado.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNaoRenovado.Location = New System.Drawing.Point(14, 29)
        Me.optNaoRenovado.Name = "optNaoRenovado"
        Me.optNaoRenovado.Size = New System.Drawing.Size(74, 18)
        Me.optNaoRenovado.TabIndex = 62
        Me.optNaoRenovado.TabStop = True
        Me.optNaoRenovado.Text = "INATIVO"
        Me.optNaoRenovado.UseVisualStyleBackColor = True
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 34)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 178
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdCancela.Location = New System.Drawing.Point(362, 6)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 7
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 6)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 6
        Me.cmdConfirma.Text = "Confirma"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Location = New System.Drawing.Point(5, 38)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LookUpEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Motivo", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.LookUpEdit1.Properties.DataSource = Me.ApoionaorenovaBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(198, 20)
        Me.LookUpEdit1.TabIndex = 8
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.optAtivo)
        Me.GroupControl1.Controls.Add(Me.optNaoRenovado)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(427, 61)
        Me.GroupControl1.TabIndex = 179
        Me.GroupControl1.Text = "Status"
        '
        'fraNaoRenovado
        '
        Me.fraNaoRenovado.Controls.Add(Me.LabelControl3)
        Me.fraNaoRenovado.Controls.Add(Me.txtObs)
        Me.fraNaoRenovado.Controls.Add(Me.fraCancela)
        Me.fraNaoRenovado.Controls.Add(Me.GroupControl3)
        Me.fraNaoRenovado.Controls.Add(Me.GroupControl2)
        Me.fraNaoRenovado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraNaoRenovado.Location = New System.Drawing.Point(0, 61)
        Me.fraNaoRenovado.Name = "fraNaoRenovado"
        Me.fraNaoRenovado.Size = New System.Drawing.Size(427, 279)
        Me.fraNaoRenovado.TabIndex = 180
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblData)
        Me.GroupControl2.Controls.Add(Me.dteData)
        Me.GroupControl2.Controls.Add(Me.optSim)
        Me.GroupControl2.Controls.Add(Me.optNao)
        Me.GroupControl2.Location = New System.Drawing.Point(223, 23)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 81)
        Me.GroupControl2.TabIndex = 10
        Me.GroupControl2.Text = "Direcionar seguro para prospecção ?"
        '
        'lblData
        '
        Me.lblData.Location = New System.Drawing.Point(80, 32)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(90, 13)
        Me.lblData.TabIndex = 5
        Me.lblData.Text = "Data para Contato"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LookUpEdit1)
        Me.GroupControl3.Location = New System.Drawing.Point(9, 23)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(208, 81)
        Me.GroupControl3.TabIndex = 11
        Me.GroupControl3.Text = "Motivo para não renovar"
        '
        'fraCancela
        '
        Me.fraCancela.Controls.Add(Me.LabelControl1)
        Me.fraCancela.Controls.Add(Me.chkCancela)
        Me.fraCancela.Location = New System.Drawing.Point(9, 178)
        Me.fraCancela.Name = "fraCancela"
        Me.fraCancela.Size = New System.Drawing.Size(407, 92)
        Me.fraCancela.TabIndex = 12
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(5, 46)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(398, 33)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Ao marcar esta opção, as parcelas do cliente e comissões serão excluídas e a prop" & _
            "osta ficará SEM MOVIMENTO DE PRÊMIOS. Como exemplo, você poderá utilizar esta opçã" & _
            "o para Devolução de Propostas."
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdConfirma)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdCancela)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 340)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(427, 73)
        Me.PanelControl1.TabIndex = 181
        '
        'txtObs
        '
        Me.txtObs.Location = New System.Drawing.Point(9, 126)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs.Properties.MaxLength = 100
        Me.txtObs.Size = New System.Drawing.Size(407, 45)
        Me.txtObs.TabIndex = 13
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(9, 110)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl3.TabIndex = 14
        Me.LabelControl3.Text = "Observações"
        '
        'ApoionaorenovaBindingSource
        '
        Me.ApoionaorenovaBindingSource.DataMember = "apoionaorenova"
        Me.ApoionaorenovaBindingSource.DataSource = Me.DsetApoio
        '
        'DsetApoio
        '
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ApoionaorenovaTableAdapter
        '
        Me.ApoionaorenovaTableAdapter.ClearBeforeFill = True
        '
        'frmAlterarStatusProposta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(427, 413)
        Me.Controls.Add(Me.fraNaoRenovado)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAlterarStatusProposta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Seguro Não Renovado"
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.fraNaoRenovado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNaoRenovado.ResumeLayout(False)
        Me.fraNaoRenovado.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.fraCancela, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraCancela.ResumeLayout(False)
        Me.fraCancela.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoionaorenovaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents optNao As System.Windows.Forms.RadioButton
    Friend WithEvents optSim As System.Windows.Forms.RadioButton
    Friend WithEvents optAtivo As System.Windows.Forms.RadioButton
    Friend WithEvents optNaoRenovado As System.Windows.Forms.RadioButton
    Friend WithEvents dteData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkCancela As System.Windows.Forms.CheckBox
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraNaoRenovado As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblData As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraCancela As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoionaorenovaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoionaorenovaTableAdapter As CydeVel.dsetApoioTableAdapters.apoionaorenovaTableAdapter
End Class
