<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuestionarios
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
        Me.DsPerfil = New CydeVel.dsPerfil
        Me.QuestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerguntaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.colunb_check = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpergunta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.cmdMarcar = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.colnomequest = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.txtNome = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2.SuspendLayout()
        Me.PanelControl3.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.DsPerfil.DataSetName = "dsPerfil"
        Me.DsPerfil.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.QuestBindingSource.DataMember = "perfil_quest"
        Me.QuestBindingSource.DataSource = Me.DsPerfil
        Me.PerguntaBindingSource.DataMember = "perfil_pergunta"
        Me.PerguntaBindingSource.DataSource = Me.DsPerfil
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Text = "Perguntas do Questionário"
        Me.GroupControl2.Size = New System.Drawing.Size(400, 400)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.DataSource = Me.PerguntaBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        Me.colunb_check.Caption = "No Quest."
        Me.colunb_check.FieldName = "unb_check"
        Me.colunb_check.Name = "colunb_check"
        Me.colunb_check.Visible = True
        Me.colunb_check.VisibleIndex = 0
        Me.colunb_check.Width = 60
        Me.colunb_check.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colpergunta.Caption = "Pergunta"
        Me.colpergunta.FieldName = "pergunta"
        Me.colpergunta.Name = "colpergunta"
        Me.colpergunta.Visible = True
        Me.colpergunta.VisibleIndex = 1
        Me.colpergunta.Width = 300
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colunb_check, Me.colpergunta})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.Name = "GridView2"
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Size = New System.Drawing.Size(700, 70)
        Me.PanelControl3.Name = "PanelControl3"
        Me.cmdMarcar.Image = My.Resources.Resources.OK32
        Me.cmdMarcar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdMarcar.Location = New System.Drawing.Point(5, 5)
        Me.cmdMarcar.Size = New System.Drawing.Size(160, 60)
        Me.cmdMarcar.Text = "Incluir / Retirar Pergunta"
        Me.cmdMarcar.Name = "cmdMarcar"
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Text = "Questionários"
        Me.GroupControl1.Size = New System.Drawing.Size(300, 400)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GridControl1.DataSource = Me.QuestBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        Me.colnomequest.Caption = "Questionário"
        Me.colnomequest.FieldName = "nomequest"
        Me.colnomequest.Name = "colnomequest"
        Me.colnomequest.Visible = True
        Me.colnomequest.VisibleIndex = 0
        Me.colnomequest.Width = 260
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnomequest})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.Name = "GridView1"
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Text = "Nome do Questionário"
        Me.GroupControl3.Size = New System.Drawing.Size(700, 52)
        Me.GroupControl3.Name = "GroupControl3"
        Me.txtNome.EnterMoveNextControl = True
        Me.txtNome.Location = New System.Drawing.Point(5, 24)
        Me.txtNome.Size = New System.Drawing.Size(300, 20)
        Me.txtNome.Properties.MaxLength = 30
        Me.txtNome.Name = "txtNome"
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Size = New System.Drawing.Size(700, 70)
        Me.PanelControl1.Name = "PanelControl1"
        Me.cmdIncluir.Image = My.Resources.Resources.Incluir
        Me.cmdIncluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdIncluir.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdIncluir.Text = "Incluir"
        Me.cmdIncluir.Name = "cmdIncluir"
        Me.cmdAlterar.Image = My.Resources.Resources.Alterar
        Me.cmdAlterar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAlterar.Location = New System.Drawing.Point(66, 5)
        Me.cmdAlterar.Size = New System.Drawing.Size(55, 60)
        Me.cmdAlterar.Text = "Alterar"
        Me.cmdAlterar.Name = "cmdAlterar"
        Me.cmdExcluir.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(127, 5)
        Me.cmdExcluir.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluir.Text = "Excluir"
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(200, 28)
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabStop = False
        Me.pctHelp.Name = "pctHelp"
        Me.cmdVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoltar.Image = My.Resources.Resources.Voltar
        Me.cmdVoltar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdVoltar.Location = New System.Drawing.Point(637, 5)
        Me.cmdVoltar.Size = New System.Drawing.Size(55, 60)
        Me.cmdVoltar.Text = "Voltar"
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl3.Controls.Add(Me.cmdMarcar)
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl3.Controls.Add(Me.txtNome)
        Me.PanelControl1.Controls.Add(Me.cmdIncluir)
        Me.PanelControl1.Controls.Add(Me.cmdAlterar)
        Me.PanelControl1.Controls.Add(Me.cmdExcluir)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdVoltar)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(700, 520)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmQuestionarios"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Perfil - Cadastro de Questionários Perfil Segurado"
        Me.GroupControl2.ResumeLayout(False)
        Me.PanelControl3.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl3.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsPerfil As CydeVel.dsPerfil
    Friend WithEvents QuestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PerguntaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents colunb_check As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpergunta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdMarcar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents colnomequest As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNome As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
