<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistoricoProspect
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
        Me.DsetOutros = New CydeVel.dsetOutros
        Me.ProspectHistoricoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblItem = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldthistorico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colhorahistorico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescrhistorico = New DevExpress.XtraGrid.Columns.GridColumn
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProspectHistoricoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DsetOutros.DataSetName = "dsetOutros"
        Me.DsetOutros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.ProspectHistoricoBindingSource.DataMember = "prospect_historico"
        Me.ProspectHistoricoBindingSource.DataSource = Me.DsetOutros
        Me.lblItem.Location = New System.Drawing.Point(12, 12)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Text = "Item"
        Me.GridControl1.Location = New System.Drawing.Point(12, 34)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(616, 320)
        Me.GridControl1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.ProspectHistoricoBindingSource
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.coldthistorico.Caption = "Data"
        Me.coldthistorico.FieldName = "dthistorico"
        Me.coldthistorico.Name = "coldthistorico"
        Me.coldthistorico.Visible = True
        Me.coldthistorico.VisibleIndex = 0
        Me.coldthistorico.Width = 80
        Me.colhorahistorico.Caption = "Hora"
        Me.colhorahistorico.FieldName = "horahistorico"
        Me.colhorahistorico.Name = "colhorahistorico"
        Me.colhorahistorico.Visible = True
        Me.colhorahistorico.VisibleIndex = 1
        Me.colhorahistorico.Width = 50
        Me.coldescrhistorico.Caption = "Ocorrência"
        Me.coldescrhistorico.FieldName = "descrhistorico"
        Me.coldescrhistorico.Name = "coldescrhistorico"
        Me.coldescrhistorico.Visible = True
        Me.coldescrhistorico.VisibleIndex = 2
        Me.coldescrhistorico.Width = 470
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldthistorico, Me.colhorahistorico, Me.coldescrhistorico})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.cmdIncluir.Location = New System.Drawing.Point(12, 366)
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdIncluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdIncluir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdIncluir.Text = "Incluir"
        Me.cmdIncluir.Image = My.Resources.Resources.Incluir
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAlterar.Location = New System.Drawing.Point(73, 366)
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdAlterar.Size = New System.Drawing.Size(55, 60)
        Me.cmdAlterar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdAlterar.Text = "Alterar"
        Me.cmdAlterar.Image = My.Resources.Resources.Alterar
        Me.cmdAlterar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(134, 366)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.cmdExcluir.Text = "Excluir"
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pctHelp.Location = New System.Drawing.Point(200, 394)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Location = New System.Drawing.Point(573, 366)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 440)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.cmdExcluir)
        Me.Controls.Add(Me.cmdAlterar)
        Me.Controls.Add(Me.cmdIncluir)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.lblItem)
        Me.MinimizeBox = False
        Me.Name = "frmHistoricoProspect"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Histórico Prospecção"
        CType(Me.DsetOutros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProspectHistoricoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents DsetOutros As CydeVel.dsetOutros
    Friend WithEvents ProspectHistoricoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblItem As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldthistorico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colhorahistorico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescrhistorico As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
