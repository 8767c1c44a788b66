<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTipoConta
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dbgApoio = New System.Windows.Forms.DataGridView
        Me.CONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fraGrupo = New System.Windows.Forms.GroupBox
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton
        Me.cmbGrupos = New System.Windows.Forms.ComboBox
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton
        Me.fraConta = New System.Windows.Forms.GroupBox
        Me.cmdTrocarGrupo = New DevExpress.XtraEditors.SimpleButton
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.dbgApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraGrupo.SuspendLayout()
        Me.fraConta.SuspendLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dbgApoio
        '
        Me.dbgApoio.AllowUserToAddRows = False
        Me.dbgApoio.AllowUserToDeleteRows = False
        Me.dbgApoio.AllowUserToResizeColumns = False
        Me.dbgApoio.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dbgApoio.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dbgApoio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbgApoio.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbgApoio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbgApoio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CONTA})
        Me.dbgApoio.Location = New System.Drawing.Point(11, 19)
        Me.dbgApoio.Name = "dbgApoio"
        Me.dbgApoio.ReadOnly = True
        Me.dbgApoio.RowHeadersVisible = False
        Me.dbgApoio.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbgApoio.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbgApoio.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbgApoio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbgApoio.Size = New System.Drawing.Size(365, 369)
        Me.dbgApoio.TabIndex = 0
        '
        'CONTA
        '
        Me.CONTA.HeaderText = "Nome da Conta"
        Me.CONTA.Name = "CONTA"
        Me.CONTA.ReadOnly = True
        Me.CONTA.Width = 335
        '
        'fraGrupo
        '
        Me.fraGrupo.Controls.Add(Me.cmdFechar)
        Me.fraGrupo.Controls.Add(Me.cmbGrupos)
        Me.fraGrupo.Controls.Add(Me.cmdOk)
        Me.fraGrupo.Location = New System.Drawing.Point(4, 4)
        Me.fraGrupo.Name = "fraGrupo"
        Me.fraGrupo.Size = New System.Drawing.Size(386, 53)
        Me.fraGrupo.TabIndex = 18
        Me.fraGrupo.TabStop = False
        Me.fraGrupo.Text = "Grupo"
        '
        'cmdFechar
        '
        Me.cmdFechar.Image = My.Resources.Resources.Cancela24
        Me.cmdFechar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFechar.Location = New System.Drawing.Point(302, 12)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(74, 35)
        Me.cmdFechar.TabIndex = 3
        Me.cmdFechar.Text = "Fechar"
        '
        'cmbGrupos
        '
        Me.cmbGrupos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGrupos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGrupos.FormattingEnabled = True
        Me.cmbGrupos.Location = New System.Drawing.Point(11, 19)
        Me.cmbGrupos.Name = "cmbGrupos"
        Me.cmbGrupos.Size = New System.Drawing.Size(247, 23)
        Me.cmbGrupos.TabIndex = 1
        '
        'cmdOk
        '
        Me.cmdOk.Image = My.Resources.Resources.OK24
        Me.cmdOk.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(264, 12)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(35, 35)
        Me.cmdOk.TabIndex = 2
        '
        'fraConta
        '
        Me.fraConta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fraConta.Controls.Add(Me.cmdTrocarGrupo)
        Me.fraConta.Controls.Add(Me.cmdVoltar)
        Me.fraConta.Controls.Add(Me.cmdExcluir)
        Me.fraConta.Controls.Add(Me.cmdAlterar)
        Me.fraConta.Controls.Add(Me.cmdIncluir)
        Me.fraConta.Controls.Add(Me.pctHelp)
        Me.fraConta.Controls.Add(Me.dbgApoio)
        Me.fraConta.Location = New System.Drawing.Point(4, 58)
        Me.fraConta.Name = "fraConta"
        Me.fraConta.Size = New System.Drawing.Size(386, 471)
        Me.fraConta.TabIndex = 19
        Me.fraConta.TabStop = False
        Me.fraConta.Visible = False
        '
        'cmdTrocarGrupo
        '
        Me.cmdTrocarGrupo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTrocarGrupo.Appearance.Options.UseTextOptions = True
        Me.cmdTrocarGrupo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdTrocarGrupo.Image = My.Resources.Resources.Direita32Azul
        Me.cmdTrocarGrupo.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdTrocarGrupo.Location = New System.Drawing.Point(194, 394)
        Me.cmdTrocarGrupo.Name = "cmdTrocarGrupo"
        Me.cmdTrocarGrupo.Size = New System.Drawing.Size(55, 69)
        Me.cmdTrocarGrupo.TabIndex = 7
        Me.cmdTrocarGrupo.Text = "Troca Grupo"
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(321, 394)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 69)
        Me.cmdVoltar.TabIndex = 8
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(133, 394)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 69)
        Me.cmdExcluir.TabIndex = 6
        Me.cmdExcluir.Text = "Excluir"
        '
        'cmdAlterar
        '
        Me.cmdAlterar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAlterar.Image = My.Resources.Resources.Alterar
        Me.cmdAlterar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAlterar.Location = New System.Drawing.Point(72, 394)
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Size = New System.Drawing.Size(55, 69)
        Me.cmdAlterar.TabIndex = 5
        Me.cmdAlterar.Text = "Alterar"
        '
        'cmdIncluir
        '
        Me.cmdIncluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdIncluir.Image = My.Resources.Resources.Incluir
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdIncluir.Location = New System.Drawing.Point(11, 394)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(55, 69)
        Me.cmdIncluir.TabIndex = 4
        Me.cmdIncluir.Text = "Incluir"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(252, 431)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 151
        Me.pctHelp.TabStop = False
        '
        'frmTipoConta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(397, 540)
        Me.Controls.Add(Me.fraConta)
        Me.Controls.Add(Me.fraGrupo)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(413, 1200)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(413, 380)
        Me.Name = "frmTipoConta"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Contas"
        CType(Me.dbgApoio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraGrupo.ResumeLayout(False)
        Me.fraConta.ResumeLayout(False)
        Me.fraConta.PerformLayout()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dbgApoio As System.Windows.Forms.DataGridView
    Friend WithEvents fraGrupo As System.Windows.Forms.GroupBox
    Friend WithEvents cmbGrupos As System.Windows.Forms.ComboBox
    Friend WithEvents fraConta As System.Windows.Forms.GroupBox
    Friend WithEvents CONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdTrocarGrupo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
End Class
