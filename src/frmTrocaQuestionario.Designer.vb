<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrocaQuestionario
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
        Me.cmbQuestionario = New DevExpress.XtraEditors.LookUpEdit
        Me.PerfilseguradoraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.Perfil_seguradoraTableAdapter = New CydeVel.dsetCadastroTableAdapters.perfil_seguradoraTableAdapter
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.lblSeguradora = New DevExpress.XtraEditors.LabelControl
        Me.pnlAviso = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.cmdTrocar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancelar = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.cmbQuestionario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerfilseguradoraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.pnlAviso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAviso.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbQuestionario
        '
        Me.cmbQuestionario.Location = New System.Drawing.Point(12, 85)
        Me.cmbQuestionario.Name = "cmbQuestionario"
        Me.cmbQuestionario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbQuestionario.Properties.Appearance.Options.UseFont = True
        Me.cmbQuestionario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbQuestionario.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomequest", "Nome do Questionário", 59, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbQuestionario.Properties.DataSource = Me.PerfilseguradoraBindingSource
        Me.cmbQuestionario.Properties.DisplayMember = "nomequest"
        Me.cmbQuestionario.Properties.NullText = ""
        Me.cmbQuestionario.Properties.ValueMember = "chavequest"
        Me.cmbQuestionario.Size = New System.Drawing.Size(383, 22)
        Me.cmbQuestionario.TabIndex = 0
        '
        'PerfilseguradoraBindingSource
        '
        Me.PerfilseguradoraBindingSource.DataMember = "perfil_seguradora"
        Me.PerfilseguradoraBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Perfil_seguradoraTableAdapter
        '
        Me.Perfil_seguradoraTableAdapter.ClearBeforeFill = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 65)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Questionário"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblSeguradora)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(409, 54)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Seguradora Selecionada"
        '
        'lblSeguradora
        '
        Me.lblSeguradora.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguradora.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblSeguradora.Appearance.Options.UseFont = True
        Me.lblSeguradora.Appearance.Options.UseForeColor = True
        Me.lblSeguradora.Location = New System.Drawing.Point(12, 27)
        Me.lblSeguradora.Name = "lblSeguradora"
        Me.lblSeguradora.Size = New System.Drawing.Size(78, 16)
        Me.lblSeguradora.TabIndex = 0
        Me.lblSeguradora.Text = "LabelControl2"
        '
        'pnlAviso
        '
        Me.pnlAviso.Controls.Add(Me.LabelControl2)
        Me.pnlAviso.Location = New System.Drawing.Point(12, 113)
        Me.pnlAviso.Name = "pnlAviso"
        Me.pnlAviso.Size = New System.Drawing.Size(383, 37)
        Me.pnlAviso.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(5, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(373, 37)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Não existe questionário cadastrado ou diferente do atual para a seguradora selec" & _
            "ionada."
        '
        'cmdTrocar
        '
        Me.cmdTrocar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTrocar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTrocar.Appearance.Options.UseFont = True
        Me.cmdTrocar.Appearance.Options.UseTextOptions = True
        Me.cmdTrocar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdTrocar.Image = My.Resources.Resources.Alterar25
        Me.cmdTrocar.Location = New System.Drawing.Point(12, 164)
        Me.cmdTrocar.Name = "cmdTrocar"
        Me.cmdTrocar.Size = New System.Drawing.Size(84, 37)
        Me.cmdTrocar.TabIndex = 5
        Me.cmdTrocar.Text = "Trocar"
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Appearance.Options.UseFont = True
        Me.cmdCancelar.Appearance.Options.UseTextOptions = True
        Me.cmdCancelar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdCancelar.Image = My.Resources.Resources.Cancela24
        Me.cmdCancelar.Location = New System.Drawing.Point(311, 164)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(84, 37)
        Me.cmdCancelar.TabIndex = 6
        Me.cmdCancelar.Text = "Cancelar"
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(102, 169)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 175
        Me.pctHelp.TabStop = False
        '
        'frmTrocaQuestionario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(409, 213)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdTrocar)
        Me.Controls.Add(Me.pnlAviso)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cmbQuestionario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmTrocaQuestionario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selecionar Questionário"
        CType(Me.cmbQuestionario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerfilseguradoraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.pnlAviso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAviso.ResumeLayout(False)
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbQuestionario As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PerfilseguradoraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents Perfil_seguradoraTableAdapter As CydeVel.dsetCadastroTableAdapters.perfil_seguradoraTableAdapter
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSeguradora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlAviso As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmdTrocar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
