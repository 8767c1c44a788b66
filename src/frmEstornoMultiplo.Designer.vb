<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEstornoMultiplo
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEstornoMultiplo))
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.conta2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fornecedor2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.parcela2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.vencimento2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.valor2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALORPAGO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCheque = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtValor = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtContaDebitada = New DevExpress.XtraEditors.TextEdit
        Me.txtForma = New DevExpress.XtraEditors.TextEdit
        Me.txtPagto = New DevExpress.XtraEditors.TextEdit
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEditar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContaDebitada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtForma.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPagto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AllowUserToResizeColumns = False
        Me.dbg.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dbg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbg.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbg.ColumnHeadersHeight = 35
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.conta2, Me.fornecedor2, Me.parcela2, Me.vencimento2, Me.valor2, Me.VALORPAGO})
        Me.dbg.Location = New System.Drawing.Point(9, 187)
        Me.dbg.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(613, 250)
        Me.dbg.TabIndex = 66
        '
        'conta2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.conta2.DefaultCellStyle = DataGridViewCellStyle2
        Me.conta2.HeaderText = "Conta"
        Me.conta2.MaxInputLength = 12
        Me.conta2.Name = "conta2"
        Me.conta2.ReadOnly = True
        Me.conta2.Width = 140
        '
        'fornecedor2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.fornecedor2.DefaultCellStyle = DataGridViewCellStyle3
        Me.fornecedor2.HeaderText = "Fornecedor"
        Me.fornecedor2.Name = "fornecedor2"
        Me.fornecedor2.ReadOnly = True
        Me.fornecedor2.Width = 140
        '
        'parcela2
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.parcela2.DefaultCellStyle = DataGridViewCellStyle4
        Me.parcela2.HeaderText = "Parcela"
        Me.parcela2.Name = "parcela2"
        Me.parcela2.ReadOnly = True
        Me.parcela2.Width = 50
        '
        'vencimento2
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.vencimento2.DefaultCellStyle = DataGridViewCellStyle5
        Me.vencimento2.HeaderText = "Vencimento"
        Me.vencimento2.Name = "vencimento2"
        Me.vencimento2.ReadOnly = True
        Me.vencimento2.Width = 75
        '
        'valor2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.valor2.DefaultCellStyle = DataGridViewCellStyle6
        Me.valor2.HeaderText = "Valor a Pagar"
        Me.valor2.Name = "valor2"
        Me.valor2.ReadOnly = True
        Me.valor2.Width = 90
        '
        'VALORPAGO
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALORPAGO.DefaultCellStyle = DataGridViewCellStyle7
        Me.VALORPAGO.HeaderText = "Valor Pago"
        Me.VALORPAGO.Name = "VALORPAGO"
        Me.VALORPAGO.ReadOnly = True
        Me.VALORPAGO.Width = 90
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 19)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "ATENÇÃO !"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(617, 53)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(8, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(613, 3)
        Me.Panel1.TabIndex = 71
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 14)
        Me.Label7.TabIndex = 81
        Me.Label7.Text = "Data Pagamento"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(290, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 14)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Conta Debitada"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(213, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 14)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "Nº do Cheque"
        '
        'txtCheque
        '
        Me.txtCheque.Location = New System.Drawing.Point(216, 40)
        Me.txtCheque.Name = "txtCheque"
        Me.txtCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheque.Properties.Appearance.Options.UseFont = True
        Me.txtCheque.Properties.MaxLength = 6
        Me.txtCheque.Properties.ReadOnly = True
        Me.txtCheque.Size = New System.Drawing.Size(71, 20)
        Me.txtCheque.TabIndex = 74
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(93, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 14)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Forma de Pagamento"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtValor)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.txtContaDebitada)
        Me.GroupControl1.Controls.Add(Me.txtForma)
        Me.GroupControl1.Controls.Add(Me.txtPagto)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.txtCheque)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 110)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(614, 70)
        Me.GroupControl1.TabIndex = 82
        Me.GroupControl1.Text = "Informações sobre o pagamento"
        '
        'txtValor
        '
        Me.txtValor.Location = New System.Drawing.Point(417, 40)
        Me.txtValor.Name = "txtValor"
        Me.txtValor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValor.Properties.Appearance.Options.UseFont = True
        Me.txtValor.Properties.MaxLength = 6
        Me.txtValor.Properties.ReadOnly = True
        Me.txtValor.Size = New System.Drawing.Size(71, 20)
        Me.txtValor.TabIndex = 85
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(414, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 14)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Total Pago"
        '
        'txtContaDebitada
        '
        Me.txtContaDebitada.Location = New System.Drawing.Point(293, 40)
        Me.txtContaDebitada.Name = "txtContaDebitada"
        Me.txtContaDebitada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContaDebitada.Properties.Appearance.Options.UseFont = True
        Me.txtContaDebitada.Properties.MaxLength = 6
        Me.txtContaDebitada.Properties.ReadOnly = True
        Me.txtContaDebitada.Size = New System.Drawing.Size(118, 20)
        Me.txtContaDebitada.TabIndex = 84
        '
        'txtForma
        '
        Me.txtForma.Location = New System.Drawing.Point(96, 40)
        Me.txtForma.Name = "txtForma"
        Me.txtForma.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtForma.Properties.Appearance.Options.UseFont = True
        Me.txtForma.Properties.MaxLength = 6
        Me.txtForma.Properties.ReadOnly = True
        Me.txtForma.Size = New System.Drawing.Size(114, 20)
        Me.txtForma.TabIndex = 83
        '
        'txtPagto
        '
        Me.txtPagto.Location = New System.Drawing.Point(8, 40)
        Me.txtPagto.Name = "txtPagto"
        Me.txtPagto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPagto.Properties.Appearance.Options.UseFont = True
        Me.txtPagto.Properties.MaxLength = 6
        Me.txtPagto.Properties.ReadOnly = True
        Me.txtPagto.Size = New System.Drawing.Size(82, 20)
        Me.txtPagto.TabIndex = 82
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(69, 473)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 152
        Me.pctHelp.TabStop = False
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(567, 445)
        Me.cmdVoltar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 2
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdEditar
        '
        Me.cmdEditar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEditar.Image = My.Resources.Resources.Cancela32
        Me.cmdEditar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdEditar.Location = New System.Drawing.Point(8, 445)
        Me.cmdEditar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdEditar.Name = "cmdEditar"
        Me.cmdEditar.Size = New System.Drawing.Size(55, 60)
        Me.cmdEditar.TabIndex = 1
        Me.cmdEditar.Text = "Estorno"
        '
        'frmEstornoMultiplo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(633, 514)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdEditar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dbg)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(649, 1200)
        Me.MinimumSize = New System.Drawing.Size(649, 500)
        Me.Name = "frmEstornoMultiplo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Estorno de Pagamento Múltiplo"
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContaDebitada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForma.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPagto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents conta2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fornecedor2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parcela2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vencimento2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valor2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALORPAGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdEditar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCheque As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtValor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtContaDebitada As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtForma As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPagto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
