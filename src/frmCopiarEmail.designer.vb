<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCopiarEmail
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtLista = New System.Windows.Forms.TextBox()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.txtListaSemPonto = New System.Windows.Forms.TextBox()
        Me.chkPonto = New System.Windows.Forms.CheckBox()
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdCopiar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtLista
        '
        Me.txtLista.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtLista.Location = New System.Drawing.Point(5, 7)
        Me.txtLista.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtLista.Multiline = True
        Me.txtLista.Name = "txtLista"
        Me.txtLista.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLista.Size = New System.Drawing.Size(360, 393)
        Me.txtLista.TabIndex = 0
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(83, 428)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 65
        Me.pctHelp.TabStop = False
        '
        'txtListaSemPonto
        '
        Me.txtListaSemPonto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtListaSemPonto.Location = New System.Drawing.Point(5, 7)
        Me.txtListaSemPonto.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtListaSemPonto.Multiline = True
        Me.txtListaSemPonto.Name = "txtListaSemPonto"
        Me.txtListaSemPonto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtListaSemPonto.Size = New System.Drawing.Size(360, 393)
        Me.txtListaSemPonto.TabIndex = 66
        '
        'chkPonto
        '
        Me.chkPonto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPonto.AutoSize = True
        Me.chkPonto.Location = New System.Drawing.Point(5, 406)
        Me.chkPonto.Name = "chkPonto"
        Me.chkPonto.Size = New System.Drawing.Size(110, 16)
        Me.chkPonto.TabIndex = 67
        Me.chkPonto.Text = "Sem Ponto e Vírgula"
        Me.chkPonto.UseVisualStyleBackColor = True
        '
        'cmdFechar
        '
        Me.cmdFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdFechar.Image = Global.CydeVel.My.Resources.Resources.Cancela24
        Me.cmdFechar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFechar.Location = New System.Drawing.Point(291, 426)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(74, 34)
        Me.cmdFechar.TabIndex = 2
        Me.cmdFechar.Text = "Fechar"
        '
        'cmdCopiar
        '
        Me.cmdCopiar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCopiar.Image = Global.CydeVel.My.Resources.Resources.OK24
        Me.cmdCopiar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdCopiar.Location = New System.Drawing.Point(5, 426)
        Me.cmdCopiar.Name = "cmdCopiar"
        Me.cmdCopiar.Size = New System.Drawing.Size(74, 34)
        Me.cmdCopiar.TabIndex = 1
        Me.cmdCopiar.Text = "Copiar"
        '
        'frmCopiarEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(373, 464)
        Me.Controls.Add(Me.cmdFechar)
        Me.Controls.Add(Me.cmdCopiar)
        Me.Controls.Add(Me.chkPonto)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.txtLista)
        Me.Controls.Add(Me.txtListaSemPonto)
        Me.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximumSize = New System.Drawing.Size(389, 1200)
        Me.MinimumSize = New System.Drawing.Size(389, 500)
        Me.Name = "frmCopiarEmail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lista de Email"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLista As System.Windows.Forms.TextBox
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents txtListaSemPonto As System.Windows.Forms.TextBox
    Friend WithEvents chkPonto As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCopiar As DevExpress.XtraEditors.SimpleButton
End Class
