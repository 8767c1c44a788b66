<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPerguntasRespostas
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
        Me.PerguntaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RespostaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.colpergunta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltipo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colativo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.colresposta = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluirResposta = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirResposta = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.txtPergunta = New DevExpress.XtraEditors.TextEdit
        Me.cmbTipo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.chkAtivo = New DevExpress.XtraEditors.CheckEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterar = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdVoltar = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1.SuspendLayout()
        Me.GroupControl2.SuspendLayout()
        Me.PanelControl3.SuspendLayout()
        Me.GroupControl3.SuspendLayout()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.DsPerfil.DataSetName = "dsPerfil"
        Me.DsPerfil.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.PerguntaBindingSource.DataMember = "perfil_pergunta"
        Me.PerguntaBindingSource.DataSource = Me.DsPerfil
        Me.RespostaBindingSource.DataMember = "perfil_resposta"
        Me.RespostaBindingSource.DataSource = Me.DsPerfil
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Text = "Perguntas"
        Me.GroupControl1.Size = New System.Drawing.Size(450, 400)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl1.DataSource = Me.PerguntaBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        Me.colpergunta.Caption = "Pergunta"
        Me.colpergunta.FieldName = "pergunta"
        Me.colpergunta.Name = "colpergunta"
        Me.colpergunta.Visible = True
        Me.colpergunta.VisibleIndex = 0
        Me.colpergunta.Width = 230
        Me.coltipo.Caption = "Tipo"
        Me.coltipo.FieldName = "tipo"
        Me.coltipo.Name = "coltipo"
        Me.coltipo.Visible = True
        Me.coltipo.VisibleIndex = 1
        Me.coltipo.Width = 130
        Me.colativo.Caption = "Ativa"
        Me.colativo.FieldName = "unb_check"
        Me.colativo.Name = "colativo"
        Me.colativo.Visible = True
        Me.colativo.VisibleIndex = 2
        Me.colativo.Width = 45
        Me.colativo.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpergunta, Me.coltipo, Me.colativo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.Name = "GridView1"
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Text = "Respostas"
        Me.GroupControl2.Size = New System.Drawing.Size(250, 400)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GridControl2.DataSource = Me.RespostaBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        Me.colresposta.Caption = "Resposta"
        Me.colresposta.FieldName = "resposta"
        Me.colresposta.Name = "colresposta"
        Me.colresposta.Visible = True
        Me.colresposta.VisibleIndex = 0
        Me.colresposta.Width = 220
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colresposta})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.Name = "GridView2"
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Size = New System.Drawing.Size(700, 70)
        Me.PanelControl3.Name = "PanelControl3"
        Me.cmdIncluirResposta.Image = My.Resources.Resources.Incluir
        Me.cmdIncluirResposta.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdIncluirResposta.Location = New System.Drawing.Point(5, 5)
        Me.cmdIncluirResposta.Size = New System.Drawing.Size(55, 60)
        Me.cmdIncluirResposta.Text = "Incluir"
        Me.cmdIncluirResposta.Name = "cmdIncluirResposta"
        Me.cmdExcluirResposta.Image = My.Resources.Resources.Lixeira
        Me.cmdExcluirResposta.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluirResposta.Location = New System.Drawing.Point(66, 5)
        Me.cmdExcluirResposta.Size = New System.Drawing.Size(55, 60)
        Me.cmdExcluirResposta.Text = "Excluir"
        Me.cmdExcluirResposta.Name = "cmdExcluirResposta"
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Text = "Pergunta"
        Me.GroupControl3.Size = New System.Drawing.Size(700, 52)
        Me.GroupControl3.Name = "GroupControl3"
        Me.txtPergunta.EnterMoveNextControl = True
        Me.txtPergunta.Location = New System.Drawing.Point(5, 24)
        Me.txtPergunta.Size = New System.Drawing.Size(330, 20)
        Me.txtPergunta.Properties.MaxLength = 50
        Me.txtPergunta.Name = "txtPergunta"
        Me.cmbTipo.Location = New System.Drawing.Point(341, 24)
        Me.cmbTipo.Size = New System.Drawing.Size(200, 20)
        Me.cmbTipo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTipo.Properties.Items.AddRange(New Object() {"RESPOSTA LIVRE TEXTO", "RESPOSTA LIVRE DATA", "ESCOLHA DE UMA RESPOSTA", "ESCOLHA DE VÁRIAS RESPOSTAS"})
        Me.cmbTipo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTipo.Name = "cmbTipo"
        Me.chkAtivo.Location = New System.Drawing.Point(550, 24)
        Me.chkAtivo.Size = New System.Drawing.Size(80, 19)
        Me.chkAtivo.Properties.Caption = "Ativa"
        Me.chkAtivo.Name = "chkAtivo"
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
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl3.Controls.Add(Me.cmdIncluirResposta)
        Me.PanelControl3.Controls.Add(Me.cmdExcluirResposta)
        Me.GroupControl3.Controls.Add(Me.txtPergunta)
        Me.GroupControl3.Controls.Add(Me.cmbTipo)
        Me.GroupControl3.Controls.Add(Me.chkAtivo)
        Me.PanelControl1.Controls.Add(Me.cmdIncluir)
        Me.PanelControl1.Controls.Add(Me.cmdAlterar)
        Me.PanelControl1.Controls.Add(Me.cmdExcluir)
        Me.PanelControl1.Controls.Add(Me.pctHelp)
        Me.PanelControl1.Controls.Add(Me.cmdVoltar)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(700, 520)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPerguntasRespostas"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Perfil - Cadastro Geral de Perguntas e Respostas"
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl2.ResumeLayout(False)
        Me.PanelControl3.ResumeLayout(False)
        Me.GroupControl3.ResumeLayout(False)
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsPerfil As CydeVel.dsPerfil
    Friend WithEvents PerguntaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RespostaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents colpergunta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colativo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents colresposta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdIncluirResposta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluirResposta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPergunta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbTipo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkAtivo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdIncluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAlterar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdVoltar As DevExpress.XtraEditors.SimpleButton
End Class
