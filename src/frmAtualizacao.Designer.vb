<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAtualizacao
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAtualizacao))
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblVersao = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.fraBibliotecas = New System.Windows.Forms.GroupBox
        Me.cmdBibliotecas = New DevExpress.XtraEditors.SimpleButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.fraBibliotecas.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(61, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(469, 35)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Atualização do Sistema"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersao
        '
        Me.lblVersao.BackColor = System.Drawing.Color.Transparent
        Me.lblVersao.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersao.ForeColor = System.Drawing.Color.White
        Me.lblVersao.Location = New System.Drawing.Point(57, 58)
        Me.lblVersao.Name = "lblVersao"
        Me.lblVersao.Size = New System.Drawing.Size(478, 41)
        Me.lblVersao.TabIndex = 5
        Me.lblVersao.Text = "O Banco de Dados do RensaRa será atualizado para a Versão XXX."
        Me.lblVersao.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(57, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(478, 56)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Este procedimento irá demorar apenas alguns instantes. Clique no botão abaixo para" & _
            " continuar. Após o término da operação, esta tela será fechada automaticamente."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(57, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(478, 40)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Mantenha sempre seu email atualizado em nosso cadastro, é através dele que comuni" & _
            "caremos as atualizações."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(52, 221)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(478, 40)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Para atualizar seu email, envie uma mensagem com seu email e nome da corretora pa" & _
            "ra contato@fornecedor.example"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraBibliotecas
        '
        Me.fraBibliotecas.BackColor = System.Drawing.Color.Black
        Me.fraBibliotecas.BackgroundImage = My.Resources.Resources.FundoLogin
        Me.fraBibliotecas.Controls.Add(Me.cmdBibliotecas)
        Me.fraBibliotecas.Controls.Add(Me.Label10)
        Me.fraBibliotecas.Controls.Add(Me.Panel1)
        Me.fraBibliotecas.Controls.Add(Me.Label9)
        Me.fraBibliotecas.Controls.Add(Me.Label8)
        Me.fraBibliotecas.Controls.Add(Me.Label7)
        Me.fraBibliotecas.Controls.Add(Me.Label6)
        Me.fraBibliotecas.Controls.Add(Me.Label5)
        Me.fraBibliotecas.Location = New System.Drawing.Point(12, 7)
        Me.fraBibliotecas.Name = "fraBibliotecas"
        Me.fraBibliotecas.Size = New System.Drawing.Size(568, 329)
        Me.fraBibliotecas.TabIndex = 11
        Me.fraBibliotecas.TabStop = False
        '
        'cmdBibliotecas
        '
        Me.cmdBibliotecas.Image = My.Resources.Resources.OK32
        Me.cmdBibliotecas.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdBibliotecas.Location = New System.Drawing.Point(503, 265)
        Me.cmdBibliotecas.Name = "cmdBibliotecas"
        Me.cmdBibliotecas.Size = New System.Drawing.Size(56, 57)
        Me.cmdBibliotecas.TabIndex = 25
        Me.cmdBibliotecas.Text = "OK"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(7, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(552, 41)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "A Atualização de Bibliotecas deve ser feita tanto no Sevidor quanto nas Estações." & _
            ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(12, 258)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(547, 3)
        Me.Panel1.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(6, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(556, 56)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(6, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(556, 35)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Será necessário atualizar as bibliotecas do RensaRa"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(10, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(552, 31)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "www.fornecedor.example"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(556, 39)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "As bibliotecas do RensaRa foram modificadas na atualização da Versão 3.16 e como " & _
            "você não fez esta atualização, será necessário atualizar as bibliotecas agora. "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(556, 35)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Versão Incompatível"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.Direita32Verde
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(259, 269)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(65, 60)
        Me.cmdConfirma.TabIndex = 24
        Me.cmdConfirma.Text = "Continuar"
        '
        'frmAtualizacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.FundoLogin
        Me.ClientSize = New System.Drawing.Size(592, 348)
        Me.Controls.Add(Me.fraBibliotecas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblVersao)
        Me.Controls.Add(Me.cmdConfirma)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmAtualizacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Atualização"
        Me.fraBibliotecas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblVersao As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents fraBibliotecas As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdBibliotecas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
End Class
