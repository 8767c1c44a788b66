<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEndercosdoClienteRelacionamento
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTIPOENDERECO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colendereco_completo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(616, 300)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.colTIPOENDERECO.Caption = "Tipo"
        Me.colTIPOENDERECO.FieldName = "TIPOENDERECO"
        Me.colTIPOENDERECO.Name = "colTIPOENDERECO"
        Me.colTIPOENDERECO.Visible = True
        Me.colTIPOENDERECO.VisibleIndex = 0
        Me.colTIPOENDERECO.Width = 80
        Me.colendereco_completo.Caption = "Endereço"
        Me.colendereco_completo.FieldName = "endereco_completo"
        Me.colendereco_completo.Name = "colendereco_completo"
        Me.colendereco_completo.Visible = True
        Me.colendereco_completo.VisibleIndex = 1
        Me.colendereco_completo.Width = 500
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTIPOENDERECO, Me.colendereco_completo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.cmdConfirma.Location = New System.Drawing.Point(12, 322)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Text = "Confirma"
        Me.cmdConfirma.Image = My.Resources.Resources.OK24
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(73, 322)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Text = "Cancela"
        Me.cmdCancela.Image = My.Resources.Resources.Cancela24
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(140, 347)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 392)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdCancela)
        Me.Controls.Add(Me.cmdConfirma)
        Me.Controls.Add(Me.GridControl1)
        Me.MinimizeBox = False
        Me.Name = "frmEndercosdoClienteRelacionamento"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Endereços"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTIPOENDERECO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colendereco_completo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
End Class
