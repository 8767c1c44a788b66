<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAtenderCliente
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
Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
Me.dteData = New DevExpress.XtraEditors.DateEdit
Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
Me.lblCliente = New DevExpress.XtraEditors.LabelControl
Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
Me.timeAtendimento = New DevExpress.XtraEditors.TimeEdit
Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
Me.LookStatus = New DevExpress.XtraEditors.LookUpEdit
Me.ApoiostatusatendimentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.DsCadAux = New CydeVel.dsCadAux
Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
Me.LookTipo = New DevExpress.XtraEditors.LookUpEdit
Me.ApoioatendimentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.ApoiostatusatendimentoTableAdapter = New CydeVel.dsCadAuxTableAdapters.apoiostatusatendimentoTableAdapter
Me.ApoioatendimentoTableAdapter = New CydeVel.dsCadAuxTableAdapters.apoioatendimentoTableAdapter
Me.txtHistorico = New DevExpress.XtraEditors.MemoEdit
Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
Me.pctHelp = New System.Windows.Forms.PictureBox
Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
Me.DsDevClientes = New CydeVel.dsDevClientes
Me.AtendimentoclienteTableAdapter = New CydeVel.dsDevClientesTableAdapters.atendimentoclienteTableAdapter
CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupControl1.SuspendLayout()
CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupControl2.SuspendLayout()
CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupControl3.SuspendLayout()
CType(Me.timeAtendimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupControl4.SuspendLayout()
CType(Me.LookStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.ApoiostatusatendimentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DsCadAux, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupControl5.SuspendLayout()
CType(Me.LookTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.ApoioatendimentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.txtHistorico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
Me.GroupControl6.SuspendLayout()
CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'GroupControl1
'
Me.GroupControl1.Controls.Add(Me.dteData)
Me.GroupControl1.Location = New System.Drawing.Point(3, 53)
Me.GroupControl1.Name = "GroupControl1"
Me.GroupControl1.Size = New System.Drawing.Size(99, 47)
Me.GroupControl1.TabIndex = 0
Me.GroupControl1.Text = "Data"
'
'dteData
'
Me.dteData.EditValue = Nothing
Me.dteData.Location = New System.Drawing.Point(5, 23)
Me.dteData.Name = "dteData"
Me.dteData.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
Me.dteData.Properties.Appearance.Options.UseBackColor = True
Me.dteData.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
Me.dteData.Properties.AppearanceDisabled.Options.UseBackColor = True
Me.dteData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
Me.dteData.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
Me.dteData.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
Me.dteData.Size = New System.Drawing.Size(89, 20)
Me.dteData.TabIndex = 9
'
'GroupControl2
'
Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.GroupControl2.Controls.Add(Me.lblCliente)
Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
Me.GroupControl2.Name = "GroupControl2"
Me.GroupControl2.Size = New System.Drawing.Size(678, 47)
Me.GroupControl2.TabIndex = 1
Me.GroupControl2.Text = "Cliente"
'
'lblCliente
'
Me.lblCliente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
Me.lblCliente.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
Me.lblCliente.Appearance.Options.UseFont = True
Me.lblCliente.Appearance.Options.UseForeColor = True
Me.lblCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
Me.lblCliente.Location = New System.Drawing.Point(5, 23)
Me.lblCliente.Name = "lblCliente"
Me.lblCliente.Size = New System.Drawing.Size(668, 18)
Me.lblCliente.TabIndex = 1
Me.lblCliente.Text = "CLIENTE"
'
'GroupControl3
'
Me.GroupControl3.Controls.Add(Me.timeAtendimento)
Me.GroupControl3.Location = New System.Drawing.Point(105, 53)
Me.GroupControl3.Name = "GroupControl3"
Me.GroupControl3.Size = New System.Drawing.Size(75, 47)
Me.GroupControl3.TabIndex = 1
Me.GroupControl3.Text = "Hora"
'
'timeAtendimento
'
Me.timeAtendimento.EditValue = New Date(2009, 5, 4, 0, 0, 0, 0)
Me.timeAtendimento.Location = New System.Drawing.Point(5, 23)
Me.timeAtendimento.Name = "timeAtendimento"
Me.timeAtendimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
Me.timeAtendimento.Properties.Mask.EditMask = "t"
Me.timeAtendimento.Size = New System.Drawing.Size(65, 20)
Me.timeAtendimento.TabIndex = 8
'
'GroupControl4
'
Me.GroupControl4.Controls.Add(Me.LookStatus)
Me.GroupControl4.Location = New System.Drawing.Point(183, 53)
Me.GroupControl4.Name = "GroupControl4"
Me.GroupControl4.Size = New System.Drawing.Size(126, 47)
Me.GroupControl4.TabIndex = 2
Me.GroupControl4.Text = "Status"
'
'LookStatus
'
Me.LookStatus.Location = New System.Drawing.Point(5, 23)
Me.LookStatus.Name = "LookStatus"
Me.LookStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
Me.LookStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
Me.LookStatus.Properties.DataSource = Me.ApoiostatusatendimentoBindingSource
Me.LookStatus.Properties.DisplayMember = "descricao"
Me.LookStatus.Properties.ValueMember = "codigo"
Me.LookStatus.Size = New System.Drawing.Size(117, 20)
Me.LookStatus.TabIndex = 0
'
'ApoiostatusatendimentoBindingSource
'
Me.ApoiostatusatendimentoBindingSource.DataMember = "apoiostatusatendimento"
Me.ApoiostatusatendimentoBindingSource.DataSource = Me.DsCadAux
'
'DsCadAux
'
Me.DsCadAux.DataSetName = "dsCadAux"
Me.DsCadAux.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
'
'GroupControl5
'
Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.GroupControl5.Controls.Add(Me.LookTipo)
Me.GroupControl5.Location = New System.Drawing.Point(312, 53)
Me.GroupControl5.Name = "GroupControl5"
Me.GroupControl5.Size = New System.Drawing.Size(369, 47)
Me.GroupControl5.TabIndex = 3
Me.GroupControl5.Text = "Tipo de Atendimento"
'
'LookTipo
'
Me.LookTipo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.LookTipo.Location = New System.Drawing.Point(5, 23)
Me.LookTipo.Name = "LookTipo"
Me.LookTipo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
Me.LookTipo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Descrição", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
Me.LookTipo.Properties.DataSource = Me.ApoioatendimentoBindingSource
Me.LookTipo.Properties.DisplayMember = "descricao"
Me.LookTipo.Properties.ValueMember = "codigo"
Me.LookTipo.Size = New System.Drawing.Size(359, 20)
Me.LookTipo.TabIndex = 0
'
'ApoioatendimentoBindingSource
'
Me.ApoioatendimentoBindingSource.DataMember = "apoioatendimento"
Me.ApoioatendimentoBindingSource.DataSource = Me.DsCadAux
'
'ApoiostatusatendimentoTableAdapter
'
Me.ApoiostatusatendimentoTableAdapter.ClearBeforeFill = True
'
'ApoioatendimentoTableAdapter
'
Me.ApoioatendimentoTableAdapter.ClearBeforeFill = True
'
'txtHistorico
'
Me.txtHistorico.Dock = System.Windows.Forms.DockStyle.Fill
Me.txtHistorico.Location = New System.Drawing.Point(2, 20)
Me.txtHistorico.Name = "txtHistorico"
Me.txtHistorico.Size = New System.Drawing.Size(674, 269)
Me.txtHistorico.TabIndex = 4
'
'GroupControl6
'
Me.GroupControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.GroupControl6.Controls.Add(Me.txtHistorico)
Me.GroupControl6.Location = New System.Drawing.Point(3, 103)
Me.GroupControl6.Name = "GroupControl6"
Me.GroupControl6.Size = New System.Drawing.Size(678, 291)
Me.GroupControl6.TabIndex = 6
Me.GroupControl6.Text = "Histórico"
'
'cmdCancela
'
Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.cmdCancela.Image = My.Resources.Resources.Cancela32
Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
Me.cmdCancela.Location = New System.Drawing.Point(626, 398)
Me.cmdCancela.Name = "cmdCancela"
Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
Me.cmdCancela.TabIndex = 40
Me.cmdCancela.Text = "Cancela"
'
'cmdConfirma
'
Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.cmdConfirma.Image = My.Resources.Resources.OK32
Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
Me.cmdConfirma.Location = New System.Drawing.Point(3, 398)
Me.cmdConfirma.Name = "cmdConfirma"
Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
Me.cmdConfirma.TabIndex = 39
Me.cmdConfirma.Text = "Confirma"
'
'pctHelp
'
Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.pctHelp.Image = My.Resources.Resources.Interrogacao
Me.pctHelp.Location = New System.Drawing.Point(64, 426)
Me.pctHelp.Name = "pctHelp"
Me.pctHelp.Size = New System.Drawing.Size(32, 32)
Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
Me.pctHelp.TabIndex = 41
Me.pctHelp.TabStop = False
'
'BindingSource1
'
Me.BindingSource1.DataMember = "atendimentocliente"
Me.BindingSource1.DataSource = Me.DsDevClientes
'
'DsDevClientes
'
Me.DsDevClientes.DataSetName = "dsDevClientes"
Me.DsDevClientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
'
'AtendimentoclienteTableAdapter
'
Me.AtendimentoclienteTableAdapter.ClearBeforeFill = True
'
'frmAtenderCliente
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(684, 462)
Me.Controls.Add(Me.cmdCancela)
Me.Controls.Add(Me.cmdConfirma)
Me.Controls.Add(Me.pctHelp)
Me.Controls.Add(Me.GroupControl6)
Me.Controls.Add(Me.GroupControl5)
Me.Controls.Add(Me.GroupControl4)
Me.Controls.Add(Me.GroupControl3)
Me.Controls.Add(Me.GroupControl2)
Me.Controls.Add(Me.GroupControl1)
Me.MinimumSize = New System.Drawing.Size(600, 400)
Me.Name = "frmAtenderCliente"
Me.ShowInTaskbar = False
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
Me.Text = "Atender Cliente"
CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl1.ResumeLayout(False)
CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl2.ResumeLayout(False)
CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl3.ResumeLayout(False)
CType(Me.timeAtendimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl4.ResumeLayout(False)
CType(Me.LookStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.ApoiostatusatendimentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DsCadAux, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl5.ResumeLayout(False)
CType(Me.LookTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.ApoioatendimentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.txtHistorico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
Me.GroupControl6.ResumeLayout(False)
CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DsDevClientes, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookTipo As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsCadAux As CydeVel.dsCadAux
    Friend WithEvents ApoiostatusatendimentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiostatusatendimentoTableAdapter As CydeVel.dsCadAuxTableAdapters.apoiostatusatendimentoTableAdapter
    Friend WithEvents ApoioatendimentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoioatendimentoTableAdapter As CydeVel.dsCadAuxTableAdapters.apoioatendimentoTableAdapter
    Friend WithEvents txtHistorico As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents dteData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents timeAtendimento As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsDevClientes As CydeVel.dsDevClientes
    Friend WithEvents AtendimentoclienteTableAdapter As CydeVel.dsDevClientesTableAdapters.atendimentoclienteTableAdapter

End Class
