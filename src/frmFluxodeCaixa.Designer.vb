<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFluxodeCaixa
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.dteFinal = New DevExpress.XtraEditors.DateEdit
        Me.chkAte = New DevExpress.XtraEditors.CheckEdit
        Me.dteInicio = New DevExpress.XtraEditors.DateEdit
        Me.chkDe = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.cmbLoja = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.chkLoja = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.cmbProdutor = New DevExpress.XtraEditors.CheckedComboBoxEdit
        Me.chkProdutor = New DevExpress.XtraEditors.CheckEdit
        Me.dbg = New System.Windows.Forms.DataGridView
        Me.DATA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RECEBER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PAGAR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SALDODIA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SALDOACUMULADO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DTOS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdImprimir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFiltro = New DevExpress.XtraEditors.SimpleButton
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProdutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dteFinal)
        Me.GroupControl1.Controls.Add(Me.chkAte)
        Me.GroupControl1.Controls.Add(Me.dteInicio)
        Me.GroupControl1.Controls.Add(Me.chkDe)
        Me.GroupControl1.Location = New System.Drawing.Point(6, 6)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(137, 69)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Período"
        '
        'dteFinal
        '
        Me.dteFinal.EditValue = Nothing
        Me.dteFinal.Location = New System.Drawing.Point(50, 43)
        Me.dteFinal.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dteFinal.Name = "dteFinal"
        Me.dteFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFinal.Properties.Appearance.Options.UseFont = True
        Me.dteFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFinal.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFinal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteFinal.Size = New System.Drawing.Size(82, 20)
        Me.dteFinal.TabIndex = 3
        '
        'chkAte
        '
        Me.chkAte.Location = New System.Drawing.Point(5, 45)
        Me.chkAte.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkAte.Name = "chkAte"
        Me.chkAte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAte.Properties.Appearance.Options.UseFont = True
        Me.chkAte.Properties.Caption = "Até:"
        Me.chkAte.Size = New System.Drawing.Size(48, 19)
        Me.chkAte.TabIndex = 2
        '
        'dteInicio
        '
        Me.dteInicio.EditValue = Nothing
        Me.dteInicio.Location = New System.Drawing.Point(50, 21)
        Me.dteInicio.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.dteInicio.Name = "dteInicio"
        Me.dteInicio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteInicio.Properties.Appearance.Options.UseFont = True
        Me.dteInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteInicio.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dteInicio.Size = New System.Drawing.Size(82, 20)
        Me.dteInicio.TabIndex = 1
        '
        'chkDe
        '
        Me.chkDe.Location = New System.Drawing.Point(5, 22)
        Me.chkDe.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.chkDe.Name = "chkDe"
        Me.chkDe.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDe.Properties.Appearance.Options.UseFont = True
        Me.chkDe.Properties.Caption = "De:"
        Me.chkDe.Size = New System.Drawing.Size(38, 19)
        Me.chkDe.TabIndex = 0
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cmbLoja)
        Me.GroupControl3.Controls.Add(Me.chkLoja)
        Me.GroupControl3.Location = New System.Drawing.Point(313, 6)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(163, 69)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Pagar | Centro de Custo"
        '
        'cmbLoja
        '
        Me.cmbLoja.EditValue = ""
        Me.cmbLoja.Location = New System.Drawing.Point(6, 43)
        Me.cmbLoja.Name = "cmbLoja"
        Me.cmbLoja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLoja.Size = New System.Drawing.Size(152, 20)
        Me.cmbLoja.TabIndex = 6
        '
        'chkLoja
        '
        Me.chkLoja.Location = New System.Drawing.Point(2, 22)
        Me.chkLoja.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkLoja.Name = "chkLoja"
        Me.chkLoja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLoja.Properties.Appearance.Options.UseFont = True
        Me.chkLoja.Properties.Caption = ""
        Me.chkLoja.Size = New System.Drawing.Size(38, 19)
        Me.chkLoja.TabIndex = 4
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.cmbProdutor)
        Me.GroupControl5.Controls.Add(Me.chkProdutor)
        Me.GroupControl5.Location = New System.Drawing.Point(147, 6)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(162, 69)
        Me.GroupControl5.TabIndex = 5
        Me.GroupControl5.Text = "Receber | Produtor"
        '
        'cmbProdutor
        '
        Me.cmbProdutor.EditValue = ""
        Me.cmbProdutor.Location = New System.Drawing.Point(5, 43)
        Me.cmbProdutor.Name = "cmbProdutor"
        Me.cmbProdutor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbProdutor.Size = New System.Drawing.Size(152, 20)
        Me.cmbProdutor.TabIndex = 5
        '
        'chkProdutor
        '
        Me.chkProdutor.Location = New System.Drawing.Point(2, 22)
        Me.chkProdutor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.chkProdutor.Name = "chkProdutor"
        Me.chkProdutor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProdutor.Properties.Appearance.Options.UseFont = True
        Me.chkProdutor.Properties.Caption = ""
        Me.chkProdutor.Size = New System.Drawing.Size(38, 19)
        Me.chkProdutor.TabIndex = 4
        '
        'dbg
        '
        Me.dbg.AllowUserToAddRows = False
        Me.dbg.AllowUserToDeleteRows = False
        Me.dbg.AllowUserToResizeColumns = False
        Me.dbg.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dbg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbg.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dbg.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dbg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dbg.ColumnHeadersHeight = 35
        Me.dbg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dbg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DATA, Me.RECEBER, Me.PAGAR, Me.SALDODIA, Me.SALDOACUMULADO, Me.DTOS})
        Me.dbg.GridColor = System.Drawing.Color.Silver
        Me.dbg.Location = New System.Drawing.Point(6, 77)
        Me.dbg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dbg.MultiSelect = False
        Me.dbg.Name = "dbg"
        Me.dbg.ReadOnly = True
        Me.dbg.RowHeadersVisible = False
        Me.dbg.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightBlue
        Me.dbg.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dbg.RowTemplate.Height = 23
        Me.dbg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dbg.Size = New System.Drawing.Size(523, 419)
        Me.dbg.TabIndex = 64
        '
        'DATA
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DATA.DefaultCellStyle = DataGridViewCellStyle3
        Me.DATA.HeaderText = "Data"
        Me.DATA.Name = "DATA"
        Me.DATA.ReadOnly = True
        '
        'RECEBER
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.RECEBER.DefaultCellStyle = DataGridViewCellStyle4
        Me.RECEBER.HeaderText = "Receber"
        Me.RECEBER.Name = "RECEBER"
        Me.RECEBER.ReadOnly = True
        '
        'PAGAR
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PAGAR.DefaultCellStyle = DataGridViewCellStyle5
        Me.PAGAR.HeaderText = "Pagar"
        Me.PAGAR.Name = "PAGAR"
        Me.PAGAR.ReadOnly = True
        '
        'SALDODIA
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SALDODIA.DefaultCellStyle = DataGridViewCellStyle6
        Me.SALDODIA.HeaderText = "Saldo do Dia"
        Me.SALDODIA.Name = "SALDODIA"
        Me.SALDODIA.ReadOnly = True
        '
        'SALDOACUMULADO
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.SALDOACUMULADO.DefaultCellStyle = DataGridViewCellStyle7
        Me.SALDOACUMULADO.HeaderText = "Saldo Acumulado"
        Me.SALDOACUMULADO.Name = "SALDOACUMULADO"
        Me.SALDOACUMULADO.ReadOnly = True
        '
        'DTOS
        '
        Me.DTOS.HeaderText = "DTOS"
        Me.DTOS.Name = "DTOS"
        Me.DTOS.ReadOnly = True
        Me.DTOS.Visible = False
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 530)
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
        Me.cmdVoltar.Location = New System.Drawing.Point(474, 502)
        Me.cmdVoltar.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.TabIndex = 2
        Me.cmdVoltar.Text = "Voltar"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir32
        Me.cmdImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(6, 502)
        Me.cmdImprimir.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(55, 60)
        Me.cmdImprimir.TabIndex = 1
        Me.cmdImprimir.Text = "Imprimir"
        '
        'cmdFiltro
        '
        Me.cmdFiltro.Image = My.Resources.Resources.Lupa
        Me.cmdFiltro.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.cmdFiltro.Location = New System.Drawing.Point(480, 6)
        Me.cmdFiltro.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdFiltro.Name = "cmdFiltro"
        Me.cmdFiltro.Size = New System.Drawing.Size(49, 69)
        Me.cmdFiltro.TabIndex = 63
        Me.cmdFiltro.Text = "Filtrar"
        '
        'frmFluxodeCaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(537, 564)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.dbg)
        Me.Controls.Add(Me.cmdFiltro)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximumSize = New System.Drawing.Size(553, 1200)
        Me.MinimumSize = New System.Drawing.Size(553, 400)
        Me.Name = "frmFluxodeCaixa"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Previsão Crédito/Débito"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.dteFinal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.cmbLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLoja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.cmbProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProdutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dteFinal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkAte As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dteInicio As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkDe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkLoja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkProdutor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdFiltro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dbg As System.Windows.Forms.DataGridView
    Friend WithEvents cmdImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbLoja As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cmbProdutor As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents DATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RECEBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAGAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SALDODIA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SALDOACUMULADO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTOS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
