<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResponderPerfilLivre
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.cmdOK = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdExcluirClausula = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPergunta = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTipo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtResposta = New DevExpress.XtraEditors.TextEdit()
        Me.dteData = New DevExpress.XtraEditors.DateEdit()
        Me.optSemResposta = New System.Windows.Forms.CheckBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtResposta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdOK)
        Me.PanelControl1.Controls.Add(Me.cmdExcluirClausula)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 161)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(633, 50)
        Me.PanelControl1.TabIndex = 3
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(90, 10)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 175
        Me.pctHelp.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Appearance.Options.UseFont = True
        Me.cmdOK.Appearance.Options.UseTextOptions = True
        Me.cmdOK.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdOK.Image = My.Resources.Resources.i086
        Me.cmdOK.Location = New System.Drawing.Point(5, 7)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(79, 35)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        '
        'cmdExcluirClausula
        '
        Me.cmdExcluirClausula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluirClausula.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcluirClausula.Appearance.Options.UseFont = True
        Me.cmdExcluirClausula.Appearance.Options.UseTextOptions = True
        Me.cmdExcluirClausula.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdExcluirClausula.Image = My.Resources.Resources.Cancela24
        Me.cmdExcluirClausula.Location = New System.Drawing.Point(549, 7)
        Me.cmdExcluirClausula.Name = "cmdExcluirClausula"
        Me.cmdExcluirClausula.Size = New System.Drawing.Size(79, 35)
        Me.cmdExcluirClausula.TabIndex = 2
        Me.cmdExcluirClausula.Text = "Cancelar"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(633, 80)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Pergunta"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblPergunta)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(2, 20)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(480, 58)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Descrição"
        '
        'lblPergunta
        '
        Me.lblPergunta.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblPergunta.Appearance.Options.UseForeColor = True
        Me.lblPergunta.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPergunta.Location = New System.Drawing.Point(5, 23)
        Me.lblPergunta.Name = "lblPergunta"
        Me.lblPergunta.Size = New System.Drawing.Size(453, 30)
        Me.lblPergunta.TabIndex = 0
        Me.lblPergunta.Text = "LabelControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblTipo)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(482, 20)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(149, 58)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Tipo"
        '
        'lblTipo
        '
        Me.lblTipo.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTipo.Appearance.Options.UseForeColor = True
        Me.lblTipo.Location = New System.Drawing.Point(6, 31)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(30, 13)
        Me.lblTipo.TabIndex = 0
        Me.lblTipo.Text = "lblTipo"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 96)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Resposta"
        '
        'txtResposta
        '
        Me.txtResposta.EditValue = ""
        Me.txtResposta.Location = New System.Drawing.Point(12, 115)
        Me.txtResposta.Name = "txtResposta"
        Me.txtResposta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResposta.Properties.Appearance.Options.UseFont = True
        Me.txtResposta.Properties.MaxLength = 20
        Me.txtResposta.Size = New System.Drawing.Size(251, 22)
        Me.txtResposta.TabIndex = 5
        '
        'dteData
        '
        Me.dteData.EditValue = Nothing
        Me.dteData.Location = New System.Drawing.Point(12, 115)
        Me.dteData.Name = "dteData"
        Me.dteData.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteData.Properties.Appearance.Options.UseFont = True
        Me.dteData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteData.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteData.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteData.Size = New System.Drawing.Size(121, 22)
        Me.dteData.TabIndex = 6
        '
        'optSemResposta
        '
        Me.optSemResposta.AutoSize = True
        Me.optSemResposta.Location = New System.Drawing.Point(139, 117)
        Me.optSemResposta.Name = "optSemResposta"
        Me.optSemResposta.Size = New System.Drawing.Size(89, 17)
        Me.optSemResposta.TabIndex = 7
        Me.optSemResposta.TabStop = True
        Me.optSemResposta.Text = "Sem resposta"
        Me.optSemResposta.UseVisualStyleBackColor = True
        '
        'frmResponderPerfilLivre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(633, 211)
        Me.Controls.Add(Me.optSemResposta)
        Me.Controls.Add(Me.dteData)
        Me.Controls.Add(Me.txtResposta)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "frmResponderPerfilLivre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Responder Pergunta"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtResposta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluirClausula As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPergunta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblTipo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtResposta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dteData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents optSemResposta As System.Windows.Forms.CheckBox
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
