<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRamosManutencao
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
        Me.optREDescricao = New System.Windows.Forms.RadioButton()
        Me.optRELocal = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.optRamoPessoas = New System.Windows.Forms.RadioButton()
        Me.optRamoAuto = New System.Windows.Forms.RadioButton()
        Me.optRamoRE = New System.Windows.Forms.RadioButton()
        Me.calIOF = New DevExpress.XtraEditors.CalcEdit()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.cmdSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton()
        Me.fraRamos = New DevExpress.XtraEditors.GroupControl()
        Me.fraDetalheRE = New DevExpress.XtraEditors.GroupControl()
        Me.txtRamo = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.calIOF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraRamos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraRamos.SuspendLayout()
        CType(Me.fraDetalheRE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraDetalheRE.SuspendLayout()
        CType(Me.txtRamo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'optREDescricao
        '
        Me.optREDescricao.AutoSize = True
        Me.optREDescricao.Checked = True
        Me.optREDescricao.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optREDescricao.Location = New System.Drawing.Point(10, 28)
        Me.optREDescricao.Name = "optREDescricao"
        Me.optREDescricao.Size = New System.Drawing.Size(270, 17)
        Me.optREDescricao.TabIndex = 8
        Me.optREDescricao.TabStop = True
        Me.optREDescricao.Text = "Os itens irão armazenar descrições de bens"
        Me.optREDescricao.UseVisualStyleBackColor = True
        '
        'optRELocal
        '
        Me.optRELocal.AutoSize = True
        Me.optRELocal.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRELocal.Location = New System.Drawing.Point(10, 51)
        Me.optRELocal.Name = "optRELocal"
        Me.optRELocal.Size = New System.Drawing.Size(242, 17)
        Me.optRELocal.TabIndex = 9
        Me.optRELocal.Text = "Os itens irão armazenar locais de risco"
        Me.optRELocal.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(28, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(387, 28)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Seguros de veículos, onde os itens irão armazenar descrições de veículos, placas, " & _
            "chassi, etc..."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(28, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(387, 28)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Seguros pessoais, onde os itens serão pessoas com suas datas de nascimento, idade" & _
            "s, sexo, etc..."
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(28, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(387, 28)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Bens segurados como imóveis, empresas, equipamentos, etc..., onde os itens serão " & _
            "locais de risco ou descrições de bens."
        '
        'optRamoPessoas
        '
        Me.optRamoPessoas.AutoSize = True
        Me.optRamoPessoas.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRamoPessoas.Location = New System.Drawing.Point(12, 174)
        Me.optRamoPessoas.Name = "optRamoPessoas"
        Me.optRamoPessoas.Size = New System.Drawing.Size(208, 18)
        Me.optRamoPessoas.TabIndex = 10
        Me.optRamoPessoas.Text = "Ramo para seguro de pessoas"
        Me.optRamoPessoas.UseVisualStyleBackColor = True
        '
        'optRamoAuto
        '
        Me.optRamoAuto.AutoSize = True
        Me.optRamoAuto.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRamoAuto.Location = New System.Drawing.Point(12, 241)
        Me.optRamoAuto.Name = "optRamoAuto"
        Me.optRamoAuto.Size = New System.Drawing.Size(208, 18)
        Me.optRamoAuto.TabIndex = 11
        Me.optRamoAuto.Text = "Ramo para seguro de veículos"
        Me.optRamoAuto.UseVisualStyleBackColor = True
        '
        'optRamoRE
        '
        Me.optRamoRE.AutoSize = True
        Me.optRamoRE.Checked = True
        Me.optRamoRE.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRamoRE.Location = New System.Drawing.Point(12, 26)
        Me.optRamoRE.Name = "optRamoRE"
        Me.optRamoRE.Size = New System.Drawing.Size(129, 18)
        Me.optRamoRE.TabIndex = 6
        Me.optRamoRE.TabStop = True
        Me.optRamoRE.Text = "Ramo do tipo RE"
        Me.optRamoRE.UseVisualStyleBackColor = True
        '
        'calIOF
        '
        Me.calIOF.EnterMoveNextControl = True
        Me.calIOF.Location = New System.Drawing.Point(5, 23)
        Me.calIOF.Name = "calIOF"
        Me.calIOF.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calIOF.Properties.Appearance.Options.UseFont = True
        Me.calIOF.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.calIOF.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.calIOF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calIOF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.calIOF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.calIOF.Properties.Mask.EditMask = "P2"
        Me.calIOF.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.calIOF.Properties.Precision = 2
        Me.calIOF.Size = New System.Drawing.Size(90, 20)
        Me.calIOF.TabIndex = 5
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(67, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 83
        Me.pctHelp.TabStop = False
        '
        'cmdSalvar
        '
        Me.cmdSalvar.Image = My.Resources.Resources.Floppy
        Me.cmdSalvar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdSalvar.Location = New System.Drawing.Point(6, 5)
        Me.cmdSalvar.Name = "cmdSalvar"
        Me.cmdSalvar.Size = New System.Drawing.Size(55, 60)
        Me.cmdSalvar.TabIndex = 8
        Me.cmdSalvar.Text = "Salvar"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(371, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 9
        Me.cmdVoltar.Text = "Voltar"
        '
        'fraRamos
        '
        Me.fraRamos.Controls.Add(Me.Label3)
        Me.fraRamos.Controls.Add(Me.fraDetalheRE)
        Me.fraRamos.Controls.Add(Me.optRamoAuto)
        Me.fraRamos.Controls.Add(Me.Label2)
        Me.fraRamos.Controls.Add(Me.optRamoRE)
        Me.fraRamos.Controls.Add(Me.optRamoPessoas)
        Me.fraRamos.Controls.Add(Me.Label1)
        Me.fraRamos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraRamos.Location = New System.Drawing.Point(0, 52)
        Me.fraRamos.Name = "fraRamos"
        Me.fraRamos.Size = New System.Drawing.Size(431, 312)
        Me.fraRamos.TabIndex = 6
        Me.fraRamos.Text = "Tipo de Ramo"
        '
        'fraDetalheRE
        '
        Me.fraDetalheRE.Controls.Add(Me.optREDescricao)
        Me.fraDetalheRE.Controls.Add(Me.optRELocal)
        Me.fraDetalheRE.Location = New System.Drawing.Point(31, 79)
        Me.fraDetalheRE.Name = "fraDetalheRE"
        Me.fraDetalheRE.Size = New System.Drawing.Size(377, 76)
        Me.fraDetalheRE.TabIndex = 7
        Me.fraDetalheRE.Text = "Informações sobre o Item"
        '
        'txtRamo
        '
        Me.txtRamo.EnterMoveNextControl = True
        Me.txtRamo.Location = New System.Drawing.Point(3, 23)
        Me.txtRamo.Name = "txtRamo"
        Me.txtRamo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtRamo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRamo.Properties.MaxLength = 20
        Me.txtRamo.Size = New System.Drawing.Size(318, 20)
        Me.txtRamo.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(431, 52)
        Me.PanelControl1.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtRamo)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(327, 48)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Nome do Ramo"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.calIOF)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(329, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(100, 48)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "% IOF"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdSalvar)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdVoltar)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 364)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(431, 69)
        Me.PanelControl2.TabIndex = 7
        '
        'frmRamosManutencao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(431, 433)
        Me.Controls.Add(Me.fraRamos)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRamosManutencao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ramos"
        CType(Me.calIOF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraRamos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraRamos.ResumeLayout(False)
        Me.fraRamos.PerformLayout()
        CType(Me.fraDetalheRE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraDetalheRE.ResumeLayout(False)
        Me.fraDetalheRE.PerformLayout()
        CType(Me.txtRamo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents optRamoPessoas As System.Windows.Forms.RadioButton
    Friend WithEvents optRamoAuto As System.Windows.Forms.RadioButton
    Friend WithEvents optRamoRE As System.Windows.Forms.RadioButton
    Friend WithEvents optREDescricao As System.Windows.Forms.RadioButton
    Friend WithEvents optRELocal As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents calIOF As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraRamos As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraDetalheRE As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRamo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
