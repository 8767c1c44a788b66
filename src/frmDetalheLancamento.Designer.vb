<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetalheLancamento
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
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.PARCELA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOCUMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CONTA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHEQUE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VENCIMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUS = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PAGAMENTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VALORPAGO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AllowUserToResizeColumns = False
        Me.dbg.AllowUserToResizeRows = False
        Me.dbg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbg.ColumnHeadersHeight = 35
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PARCELA, Me.DOCUMENTO, Me.CONTA, Me.CHEQUE, Me.VENCIMENTO, Me.VALOR, Me.STATUS, Me.PAGAMENTO, Me.VALORPAGO})
        Me.dbg.Location = New System.Drawing.Point(12, 12)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(617, 222)
        Me.dbg.TabIndex = 57
        '
        'PARCELA
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PARCELA.DefaultCellStyle = DataGridViewCellStyle1
        Me.PARCELA.HeaderText = "Nº"
        Me.PARCELA.MaxInputLength = 3
        Me.PARCELA.Name = "PARCELA"
        Me.PARCELA.ReadOnly = True
        Me.PARCELA.Width = 35
        '
        'DOCUMENTO
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DOCUMENTO.DefaultCellStyle = DataGridViewCellStyle2
        Me.DOCUMENTO.HeaderText = "Documento"
        Me.DOCUMENTO.MaxInputLength = 13
        Me.DOCUMENTO.Name = "DOCUMENTO"
        Me.DOCUMENTO.ReadOnly = True
        '
        'CONTA
        '
        Me.CONTA.HeaderText = "Conta Debitada"
        Me.CONTA.Name = "CONTA"
        Me.CONTA.ReadOnly = True
        Me.CONTA.Width = 130
        '
        'CHEQUE
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CHEQUE.DefaultCellStyle = DataGridViewCellStyle3
        Me.CHEQUE.HeaderText = "Nº do Cheque"
        Me.CHEQUE.Name = "CHEQUE"
        Me.CHEQUE.ReadOnly = True
        Me.CHEQUE.Width = 70
        '
        'VENCIMENTO
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.VENCIMENTO.DefaultCellStyle = DataGridViewCellStyle4
        Me.VENCIMENTO.HeaderText = "Vencimento"
        Me.VENCIMENTO.Name = "VENCIMENTO"
        Me.VENCIMENTO.ReadOnly = True
        Me.VENCIMENTO.Width = 90
        '
        'VALOR
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALOR.DefaultCellStyle = DataGridViewCellStyle5
        Me.VALOR.HeaderText = "Valor"
        Me.VALOR.MaxInputLength = 12
        Me.VALOR.Name = "VALOR"
        Me.VALOR.ReadOnly = True
        Me.VALOR.Width = 80
        '
        'STATUS
        '
        Me.STATUS.HeaderText = "Recebido"
        Me.STATUS.Name = "STATUS"
        Me.STATUS.ReadOnly = True
        Me.STATUS.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.STATUS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.STATUS.Width = 65
        '
        'PAGAMENTO
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PAGAMENTO.DefaultCellStyle = DataGridViewCellStyle6
        Me.PAGAMENTO.HeaderText = "Pagamento"
        Me.PAGAMENTO.Name = "PAGAMENTO"
        Me.PAGAMENTO.ReadOnly = True
        Me.PAGAMENTO.Width = 90
        '
        'VALORPAGO
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VALORPAGO.DefaultCellStyle = DataGridViewCellStyle7
        Me.VALORPAGO.HeaderText = "Valor Pago"
        Me.VALORPAGO.Name = "VALORPAGO"
        Me.VALORPAGO.ReadOnly = True
        Me.VALORPAGO.Width = 85
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(12, 273)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 151
        Me.pctHelp.TabStop = False
        '
        'cmdVoltar
        '
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(574, 241)
        Me.cmdVoltar.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 100
        Me.cmdVoltar.Text = "Voltar"
        '
        'frmDetalheLancamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(641, 311)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.dbg)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(657, 1200)
        Me.MinimumSize = New System.Drawing.Size(657, 347)
        Me.Name = "frmDetalheLancamento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Detalhes do Lançamento"
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PARCELA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCUMENTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CONTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHEQUE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VENCIMENTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUS As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PAGAMENTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VALORPAGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
