<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstalaRed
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
    'Não o modifique usando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton
        Me.lblAviso = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdSite = New DevExpress.XtraEditors.SimpleButton
        Me.cmdSuporte = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'cmdFechar
        '
        Me.cmdFechar.Appearance.Options.UseTextOptions = True
        Me.cmdFechar.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdFechar.Image = Global.CydeVel.My.Resources.Resources.Cancela24
        Me.cmdFechar.Location = New System.Drawing.Point(556, 366)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(100, 44)
        Me.cmdFechar.TabIndex = 11
        Me.cmdFechar.Text = "Fechar Mensagem"
        '
        'lblAviso
        '
        Me.lblAviso.BackColor = System.Drawing.Color.Transparent
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.White
        Me.lblAviso.Location = New System.Drawing.Point(19, 57)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(637, 293)
        Me.lblAviso.TabIndex = 8
        Me.lblAviso.Text = "wc_mensagem_1"
        Me.lblAviso.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(644, 28)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Atenção!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Yellow
        Me.Panel1.Location = New System.Drawing.Point(16, 357)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(639, 3)
        Me.Panel1.TabIndex = 12
        '
        'cmdSite
        '
        Me.cmdSite.Appearance.Options.UseTextOptions = True
        Me.cmdSite.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSite.Image = Global.CydeVel.My.Resources.Resources.RensaRa
        Me.cmdSite.Location = New System.Drawing.Point(16, 366)
        Me.cmdSite.Name = "cmdSite"
        Me.cmdSite.Size = New System.Drawing.Size(100, 44)
        Me.cmdSite.TabIndex = 13
        Me.cmdSite.Text = "Site RensaRa"
        '
        'cmdSuporte
        '
        Me.cmdSuporte.Appearance.Options.UseTextOptions = True
        Me.cmdSuporte.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdSuporte.Image = Global.CydeVel.My.Resources.Resources.Interrogacao
        Me.cmdSuporte.Location = New System.Drawing.Point(122, 366)
        Me.cmdSuporte.Name = "cmdSuporte"
        Me.cmdSuporte.Size = New System.Drawing.Size(100, 44)
        Me.cmdSuporte.TabIndex = 14
        Me.cmdSuporte.Text = "Suporte deste Erro"
        '
        'frmInstalaRed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = Global.CydeVel.My.Resources.Resources.FundoLogin
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(668, 421)
        Me.Controls.Add(Me.cmdSuporte)
        Me.Controls.Add(Me.cmdSite)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdFechar)
        Me.Controls.Add(Me.lblAviso)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmInstalaRed"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdSite As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSuporte As DevExpress.XtraEditors.SimpleButton
End Class
