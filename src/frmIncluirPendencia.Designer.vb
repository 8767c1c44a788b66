<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIncluirPendencia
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
        Me.components = New System.ComponentModel.Container()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.optDestinatario = New System.Windows.Forms.RadioButton()
        Me.optRemetente = New System.Windows.Forms.RadioButton()
        Me.lblRemetente = New System.Windows.Forms.Label()
        Me.dteResolucao = New DevExpress.XtraEditors.DateEdit()
        Me.cmbCheck = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbTipo = New DevExpress.XtraEditors.LookUpEdit()
        Me.PentipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetPendencia = New CydeVel.dsetPendencia()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricao = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Pen_tipoTableAdapter = New CydeVel.dsetPendenciaTableAdapters.pen_tipoTableAdapter()
        CType(Me.dteResolucao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteResolucao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cmbTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PentipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetPendencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'optDestinatario
        '
        Me.optDestinatario.AutoSize = True
        Me.optDestinatario.Location = New System.Drawing.Point(178, 30)
        Me.optDestinatario.Name = "optDestinatario"
        Me.optDestinatario.Size = New System.Drawing.Size(192, 18)
        Me.optDestinatario.TabIndex = 7
        Me.optDestinatario.Text = "Pessoa que Recebeu a Solicitação"
        Me.optDestinatario.UseVisualStyleBackColor = True
        '
        'optRemetente
        '
        Me.optRemetente.AutoSize = True
        Me.optRemetente.Checked = True
        Me.optRemetente.Location = New System.Drawing.Point(9, 30)
        Me.optRemetente.Name = "optRemetente"
        Me.optRemetente.Size = New System.Drawing.Size(125, 18)
        Me.optRemetente.TabIndex = 6
        Me.optRemetente.TabStop = True
        Me.optRemetente.Text = "Pessoa que Solicitou"
        Me.optRemetente.UseVisualStyleBackColor = True
        '
        'lblRemetente
        '
        Me.lblRemetente.AutoSize = True
        Me.lblRemetente.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemetente.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblRemetente.Location = New System.Drawing.Point(5, 27)
        Me.lblRemetente.Name = "lblRemetente"
        Me.lblRemetente.Size = New System.Drawing.Size(84, 19)
        Me.lblRemetente.TabIndex = 32
        Me.lblRemetente.Text = "Remetente"
        '
        'dteResolucao
        '
        Me.dteResolucao.EditValue = Nothing
        Me.dteResolucao.EnterMoveNextControl = True
        Me.dteResolucao.Location = New System.Drawing.Point(5, 23)
        Me.dteResolucao.Name = "dteResolucao"
        Me.dteResolucao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteResolucao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteResolucao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteResolucao.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteResolucao.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteResolucao.Size = New System.Drawing.Size(110, 20)
        Me.dteResolucao.TabIndex = 4
        '
        'cmbCheck
        '
        Me.cmbCheck.EnterMoveNextControl = True
        Me.cmbCheck.Location = New System.Drawing.Point(7, 23)
        Me.cmbCheck.Name = "cmbCheck"
        Me.cmbCheck.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCheck.Properties.Appearance.Options.UseFont = True
        Me.cmbCheck.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCheck.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cmbCheck.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCheck.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cmbCheck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCheck.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cmbCheck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbCheck.Properties.AppearanceFocused.Options.UseFont = True
        Me.cmbCheck.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cmbCheck.Properties.AppearanceReadOnly.Options.UseFont = True
        SerializableAppearanceObject1.Font = New System.Drawing.Font("Arial", 8.25!)
        SerializableAppearanceObject1.Options.UseFont = True
        Me.cmbCheck.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.TopLeft, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1)})
        Me.cmbCheck.Properties.ShowAllItemCaption = "(Selecionar Todos)"
        Me.cmbCheck.Size = New System.Drawing.Size(260, 20)
        Me.cmbCheck.TabIndex = 2
        '
        'pctHelp
        '
        Me.pctHelp.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(65, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 162
        Me.pctHelp.TabStop = False
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = Global.CydeVel.My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCancela.Location = New System.Drawing.Point(337, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 11
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = Global.CydeVel.My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 10
        Me.cmdConfirma.Text = "Confirma"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblRemetente)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(397, 56)
        Me.GroupControl1.TabIndex = 163
        Me.GroupControl1.Text = "Remetente"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 56)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(397, 54)
        Me.PanelControl1.TabIndex = 164
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbCheck)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(273, 50)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Solicitado Para"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.dteResolucao)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl3.Location = New System.Drawing.Point(275, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(120, 50)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Data para Resolução"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cmbTipo)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(0, 110)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(397, 51)
        Me.GroupControl4.TabIndex = 5
        Me.GroupControl4.Text = "Tipo de Pendência"
        '
        'cmbTipo
        '
        Me.cmbTipo.EnterMoveNextControl = True
        Me.cmbTipo.Location = New System.Drawing.Point(9, 23)
        Me.cmbTipo.Name = "cmbTipo"
        Me.cmbTipo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbTipo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbTipo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descrtipopendencia", "Tipo de Pendência", 99, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbTipo.Properties.DataSource = Me.PentipoBindingSource
        Me.cmbTipo.Properties.DisplayMember = "descrtipopendencia"
        Me.cmbTipo.Properties.ValueMember = "codtipopendencia"
        Me.cmbTipo.Size = New System.Drawing.Size(381, 20)
        Me.cmbTipo.TabIndex = 6
        '
        'PentipoBindingSource
        '
        Me.PentipoBindingSource.DataMember = "pen_tipo"
        Me.PentipoBindingSource.DataSource = Me.DsetPendencia
        '
        'DsetPendencia
        '
        Me.DsetPendencia.DataSetName = "dsetPendencia"
        Me.DsetPendencia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.txtDescricao)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 161)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(397, 92)
        Me.GroupControl5.TabIndex = 7
        Me.GroupControl5.Text = "Descrição"
        '
        'txtDescricao
        '
        Me.txtDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricao.Location = New System.Drawing.Point(2, 20)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescricao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescricao.Properties.MaxLength = 200
        Me.txtDescricao.Size = New System.Drawing.Size(393, 70)
        Me.txtDescricao.TabIndex = 8
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.optDestinatario)
        Me.GroupControl6.Controls.Add(Me.optRemetente)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl6.Location = New System.Drawing.Point(0, 253)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(397, 64)
        Me.GroupControl6.TabIndex = 167
        Me.GroupControl6.Text = "Quem vai finalizar a pendência"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 317)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(397, 70)
        Me.PanelControl2.TabIndex = 9
        '
        'Pen_tipoTableAdapter
        '
        Me.Pen_tipoTableAdapter.ClearBeforeFill = True
        '
        'frmIncluirPendencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(397, 387)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmIncluirPendencia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Incluir Pendência"
        CType(Me.dteResolucao.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteResolucao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.cmbTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PentipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetPendencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtDescricao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents optDestinatario As System.Windows.Forms.RadioButton
    Friend WithEvents optRemetente As System.Windows.Forms.RadioButton
    Friend WithEvents lblRemetente As System.Windows.Forms.Label
    Friend WithEvents dteResolucao As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmbCheck As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbTipo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricao As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DsetPendencia As CydeVel.dsetPendencia
    Friend WithEvents PentipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Pen_tipoTableAdapter As CydeVel.dsetPendenciaTableAdapters.pen_tipoTableAdapter
End Class
