<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscaCEP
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
        Me.CepBuscaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtCEP = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.txtEstado = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtCidade = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtLogradouro = New DevExpress.XtraEditors.TextEdit
        Me.cmdBuscar = New DevExpress.XtraEditors.SimpleButton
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
        CType(Me.CepBuscaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsetCEP.DataSetName = "dsetCEP"
        Me.DsetCEP.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.CepBuscaBindingSource.DataMember = "cepBusca"
        Me.CepBuscaBindingSource.DataSource = Me.DsetCEP
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "CEP"
        Me.txtCEP.Location = New System.Drawing.Point(12, 30)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Size = New System.Drawing.Size(80, 20)
        Me.txtCEP.Properties.Mask.EditMask = "99999-999"
        Me.txtCEP.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(100, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "UF"
        Me.txtEstado.Location = New System.Drawing.Point(100, 30)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(35, 20)
        Me.txtEstado.Properties.MaxLength = 2
        Me.LabelControl3.Location = New System.Drawing.Point(143, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Cidade"
        Me.txtCidade.Location = New System.Drawing.Point(143, 30)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(170, 20)
        Me.txtCidade.Properties.MaxLength = 40
        Me.LabelControl4.Location = New System.Drawing.Point(321, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Logradouro"
        Me.txtLogradouro.Location = New System.Drawing.Point(321, 30)
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.Size = New System.Drawing.Size(220, 20)
        Me.txtLogradouro.Properties.MaxLength = 60
        Me.cmdBuscar.Location = New System.Drawing.Point(549, 22)
        Me.cmdBuscar.Name = "cmdBuscar"
        Me.cmdBuscar.Size = New System.Drawing.Size(79, 30)
        Me.cmdBuscar.Text = "Buscar"
        Me.cmdBuscar.Image = My.Resources.Resources.Lupa24
        Me.cmdBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.GridControl1.Location = New System.Drawing.Point(12, 60)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(616, 325)
        Me.GridControl1.DataSource = Me.CepBuscaBindingSource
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
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 395)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Text = "Confirma"
        Me.cmdConfirma.Image = My.Resources.Resources.OK24
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(73, 395)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Text = "Cancela"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela24
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(140, 420)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 470)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.cmdBuscar)
        Me.Controls.Add(Me.txtLogradouro)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtCidade)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtCEP)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuscaCEP"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Busca CEP"
        CType(Me.DsetCEP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CepBuscaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsetCEP As CydeVel.dsetCEP
    Friend WithEvents CepBuscaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCEP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEstado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCidade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLogradouro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdBuscar As DevExpress.XtraEditors.SimpleButton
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
