<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCEPIncompleto
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DsetCEP = New CydeVel.dsetCEP
        Me.CepIncompletoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCEP = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colExpr1000 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTIPORUA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNOMERUA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNOMEBAIRRO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNOMECIDADE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCODIGOUF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.DsetCEP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CepIncompletoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsetCEP.DataSetName = "dsetCEP"
        Me.DsetCEP.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.CepIncompletoBindingSource.DataMember = "cepIncompleto"
        Me.CepIncompletoBindingSource.DataSource = Me.DsetCEP
        Me.lblCEP.Location = New System.Drawing.Point(12, 12)
        Me.lblCEP.Name = "lblCEP"
        Me.lblCEP.Text = "CEP"
        Me.GridControl1.Location = New System.Drawing.Point(12, 34)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(616, 300)
        Me.GridControl1.DataSource = Me.CepIncompletoBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.colExpr1000.Caption = "CEP"
        Me.colExpr1000.FieldName = "Expr1000"
        Me.colExpr1000.Name = "colExpr1000"
        Me.colExpr1000.Visible = True
        Me.colExpr1000.VisibleIndex = 0
        Me.colExpr1000.Width = 70
        Me.colTIPORUA.Caption = "Tipo"
        Me.colTIPORUA.FieldName = "TIPORUA"
        Me.colTIPORUA.Name = "colTIPORUA"
        Me.colTIPORUA.Visible = True
        Me.colTIPORUA.VisibleIndex = 1
        Me.colTIPORUA.Width = 60
        Me.colNOMERUA.Caption = "Logradouro"
        Me.colNOMERUA.FieldName = "NOMERUA"
        Me.colNOMERUA.Name = "colNOMERUA"
        Me.colNOMERUA.Visible = True
        Me.colNOMERUA.VisibleIndex = 2
        Me.colNOMERUA.Width = 200
        Me.colNOMEBAIRRO.Caption = "Bairro"
        Me.colNOMEBAIRRO.FieldName = "NOMEBAIRRO"
        Me.colNOMEBAIRRO.Name = "colNOMEBAIRRO"
        Me.colNOMEBAIRRO.Visible = True
        Me.colNOMEBAIRRO.VisibleIndex = 3
        Me.colNOMEBAIRRO.Width = 120
        Me.colNOMECIDADE.Caption = "Cidade"
        Me.colNOMECIDADE.FieldName = "NOMECIDADE"
        Me.colNOMECIDADE.Name = "colNOMECIDADE"
        Me.colNOMECIDADE.Visible = True
        Me.colNOMECIDADE.VisibleIndex = 4
        Me.colNOMECIDADE.Width = 120
        Me.colCODIGOUF.Caption = "UF"
        Me.colCODIGOUF.FieldName = "CODIGOUF"
        Me.colCODIGOUF.Name = "colCODIGOUF"
        Me.colCODIGOUF.Visible = True
        Me.colCODIGOUF.VisibleIndex = 5
        Me.colCODIGOUF.Width = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colExpr1000, Me.colTIPORUA, Me.colNOMERUA, Me.colNOMEBAIRRO, Me.colNOMECIDADE, Me.colCODIGOUF})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 345)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Text = "Confirma"
        Me.cmdConfirma.Image = My.Resources.Resources.OK24
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(73, 345)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Text = "Cancela"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela24
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(140, 370)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.lblCEP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCEPIncompleto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Selecionar CEP"
        CType(Me.DsetCEP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CepIncompletoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsetCEP As CydeVel.dsetCEP
    Friend WithEvents CepIncompletoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblCEP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colExpr1000 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTIPORUA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOMERUA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOMEBAIRRO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOMECIDADE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCODIGOUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
