<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPossiveisCondutores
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
        Me.DsetAuto = New CydeVel.dsetAuto
        Me.CondutorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Seg_itenscondutorTableAdapter = New CydeVel.dsetAutoTableAdapters.seg_itenscondutorTableAdapter
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnascimento = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescricao_apoiorelacao = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colnumerocnh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cmdOk = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        CType(Me.DsetAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CondutorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        Me.DsetAuto.DataSetName = "dsetAuto"
        Me.DsetAuto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.CondutorBindingSource.DataMember = "seg_itenscondutor"
        Me.CondutorBindingSource.DataSource = Me.DsetAuto
        Me.Seg_itenscondutorTableAdapter.ClearBeforeFill = True
        Me.colnome.Caption = "Nome"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowEdit = False
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 200
        Me.colnascimento.Caption = "Nascimento"
        Me.colnascimento.FieldName = "nascimento"
        Me.colnascimento.Name = "colnascimento"
        Me.colnascimento.OptionsColumn.AllowEdit = False
        Me.colnascimento.Visible = True
        Me.colnascimento.VisibleIndex = 1
        Me.colnascimento.Width = 80
        Me.coldescricao_apoiorelacao.Caption = "Relação"
        Me.coldescricao_apoiorelacao.FieldName = "descricao_apoiorelacao"
        Me.coldescricao_apoiorelacao.Name = "coldescricao_apoiorelacao"
        Me.coldescricao_apoiorelacao.OptionsColumn.AllowEdit = False
        Me.coldescricao_apoiorelacao.Visible = True
        Me.coldescricao_apoiorelacao.VisibleIndex = 2
        Me.coldescricao_apoiorelacao.Width = 110
        Me.colnumerocnh.Caption = "CNH"
        Me.colnumerocnh.FieldName = "numerocnh"
        Me.colnumerocnh.Name = "colnumerocnh"
        Me.colnumerocnh.OptionsColumn.AllowEdit = False
        Me.colnumerocnh.Visible = True
        Me.colnumerocnh.VisibleIndex = 3
        Me.colnumerocnh.Width = 100
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(550, 270)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colnascimento, Me.coldescricao_apoiorelacao, Me.colnumerocnh})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridControl1.DataSource = Me.CondutorBindingSource
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.cmdOk.Image = My.Resources.Resources.OK32
        Me.cmdOk.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdOk.Location = New System.Drawing.Point(5, 5)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(55, 60)
        Me.cmdOk.Text = "Confirmar"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 28)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(499, 5)
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.PanelControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdOk, Me.pctHelp, Me.cmdVoltar})
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(560, 70)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 350)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridControl1, Me.PanelControl2})
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPossiveisCondutores"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sinistro - Possíveis Condutores"
        CType(Me.DsetAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CondutorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsetAuto As CydeVel.dsetAuto
    Friend WithEvents CondutorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Seg_itenscondutorTableAdapter As CydeVel.dsetAutoTableAdapters.seg_itenscondutorTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colnome As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnascimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescricao_apoiorelacao As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colnumerocnh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
