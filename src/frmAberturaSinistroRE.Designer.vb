<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAberturaSinistroRE
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pctHelp = New System.Windows.Forms.PictureBox()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CoberturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSinistro = New CydeVel.dsSinistro()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colafetada = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colvalorsegurado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colfranquia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprejuizo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.CoberturasTableAdapter = New CydeVel.dsSinistroTableAdapters.coberturasTableAdapter()
        Me.fraItem = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.lblDescricao = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.lblSeguradora = New System.Windows.Forms.Label()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblItem = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEndosso = New System.Windows.Forms.Label()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblApolice = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblProposta = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblVigencia = New System.Windows.Forms.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.optAPTerceiro = New System.Windows.Forms.RadioButton()
        Me.optSemIndenizacao = New System.Windows.Forms.RadioButton()
        Me.optAPSegurado = New System.Windows.Forms.RadioButton()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.txtLocalBO = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.txtNumeroBO = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.timeSinistro = New DevExpress.XtraEditors.TimeEdit()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.dteData = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbNatureza = New DevExpress.XtraEditors.LookUpEdit()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.txtVistoria = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAviso = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.dteAviso = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescricaoSinistro = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDanosSinistro = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtObs = New DevExpress.XtraEditors.MemoEdit()
        Me.SinistronaturezaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sinistro_naturezaTableAdapter = New CydeVel.dsSinistroTableAdapters.sinistro_naturezaTableAdapter()
        Me.ApoiostatussinistroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoiostatussinistroTableAdapter = New CydeVel.dsSinistroTableAdapters.apoiostatussinistroTableAdapter()
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraItem.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.txtLocalBO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.txtNumeroBO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.timeSinistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.cmbNatureza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.txtVistoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.txtAviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.dteAviso.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteAviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.txtDescricaoSinistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.txtDanosSinistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinistronaturezaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiostatussinistroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctHelp
        '
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(66, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 200
        Me.pctHelp.TabStop = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 105)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(794, 400)
        Me.XtraTabControl1.TabIndex = 203
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl25)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl26)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl21)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(785, 369)
        Me.XtraTabPage1.Text = "Dados Gerais"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(785, 369)
        Me.XtraTabPage2.Text = "Coberturas Afetadas"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CoberturasBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(785, 369)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'CoberturasBindingSource
        '
        Me.CoberturasBindingSource.DataMember = "coberturas"
        Me.CoberturasBindingSource.DataSource = Me.DsSinistro
        '
        'DsSinistro
        '
        Me.DsSinistro.DataSetName = "dsSinistro"
        Me.DsSinistro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView1.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colafetada, Me.coldescr, Me.colvalorsegurado, Me.colfranquia, Me.colprejuizo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colafetada
        '
        Me.colafetada.AppearanceCell.Options.UseTextOptions = True
        Me.colafetada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colafetada.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colafetada.AppearanceHeader.Options.UseTextOptions = True
        Me.colafetada.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colafetada.Caption = "Afetada"
        Me.colafetada.FieldName = "afetada"
        Me.colafetada.Name = "colafetada"
        Me.colafetada.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colafetada.Visible = True
        Me.colafetada.VisibleIndex = 0
        Me.colafetada.Width = 66
        '
        'coldescr
        '
        Me.coldescr.AppearanceCell.Options.UseTextOptions = True
        Me.coldescr.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescr.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coldescr.Caption = "Cobertura"
        Me.coldescr.FieldName = "descr"
        Me.coldescr.Name = "coldescr"
        Me.coldescr.OptionsColumn.AllowEdit = False
        Me.coldescr.OptionsColumn.AllowFocus = False
        Me.coldescr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescr.Visible = True
        Me.coldescr.VisibleIndex = 1
        Me.coldescr.Width = 301
        '
        'colvalorsegurado
        '
        Me.colvalorsegurado.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorsegurado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorsegurado.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorsegurado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colvalorsegurado.Caption = "Importância Segurada"
        Me.colvalorsegurado.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvalorsegurado.FieldName = "valorsegurado"
        Me.colvalorsegurado.Name = "colvalorsegurado"
        Me.colvalorsegurado.OptionsColumn.AllowEdit = False
        Me.colvalorsegurado.OptionsColumn.AllowFocus = False
        Me.colvalorsegurado.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalorsegurado.Visible = True
        Me.colvalorsegurado.VisibleIndex = 2
        Me.colvalorsegurado.Width = 136
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "{0:n2}"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "###,###,##0.00"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "###,###,##0.00"
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colfranquia
        '
        Me.colfranquia.AppearanceCell.Options.UseTextOptions = True
        Me.colfranquia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfranquia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfranquia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colfranquia.Caption = "Franquia"
        Me.colfranquia.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colfranquia.FieldName = "franquia"
        Me.colfranquia.Name = "colfranquia"
        Me.colfranquia.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colfranquia.Visible = True
        Me.colfranquia.VisibleIndex = 3
        Me.colfranquia.Width = 111
        '
        'colprejuizo
        '
        Me.colprejuizo.AppearanceCell.Options.UseTextOptions = True
        Me.colprejuizo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprejuizo.AppearanceHeader.Options.UseTextOptions = True
        Me.colprejuizo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colprejuizo.Caption = "Prejuízo"
        Me.colprejuizo.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colprejuizo.FieldName = "prejuizo"
        Me.colprejuizo.Name = "colprejuizo"
        Me.colprejuizo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprejuizo.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colprejuizo.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colprejuizo.Visible = True
        Me.colprejuizo.VisibleIndex = 4
        Me.colprejuizo.Width = 140
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.Location = New System.Drawing.Point(734, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 78
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 77
        Me.cmdConfirma.Text = "Confirma"
        '
        'CoberturasTableAdapter
        '
        Me.CoberturasTableAdapter.ClearBeforeFill = True
        '
        'fraItem
        '
        Me.fraItem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraItem.Appearance.Options.UseFont = True
        Me.fraItem.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraItem.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fraItem.AppearanceCaption.Options.UseFont = True
        Me.fraItem.AppearanceCaption.Options.UseForeColor = True
        Me.fraItem.Controls.Add(Me.PanelControl2)
        Me.fraItem.Controls.Add(Me.PanelControl1)
        Me.fraItem.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraItem.Location = New System.Drawing.Point(0, 0)
        Me.fraItem.Name = "fraItem"
        Me.fraItem.Size = New System.Drawing.Size(794, 105)
        Me.fraItem.TabIndex = 204
        Me.fraItem.Text = "segurado"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl11)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(2, 64)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(790, 39)
        Me.PanelControl2.TabIndex = 1
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.lblDescricao)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl11.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(786, 35)
        Me.GroupControl11.TabIndex = 4
        Me.GroupControl11.Text = "Item Sinistrado"
        '
        'lblDescricao
        '
        Me.lblDescricao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDescricao.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescricao.ForeColor = System.Drawing.Color.Navy
        Me.lblDescricao.Location = New System.Drawing.Point(2, 20)
        Me.lblDescricao.Name = "lblDescricao"
        Me.lblDescricao.Size = New System.Drawing.Size(782, 13)
        Me.lblDescricao.TabIndex = 1
        Me.lblDescricao.Text = "lblDescricao"
        Me.lblDescricao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(790, 39)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.lblSeguradora)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(532, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(256, 35)
        Me.GroupControl7.TabIndex = 6
        Me.GroupControl7.Text = "Seguradora"
        '
        'lblSeguradora
        '
        Me.lblSeguradora.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSeguradora.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguradora.ForeColor = System.Drawing.Color.Navy
        Me.lblSeguradora.Location = New System.Drawing.Point(2, 20)
        Me.lblSeguradora.Name = "lblSeguradora"
        Me.lblSeguradora.Size = New System.Drawing.Size(252, 13)
        Me.lblSeguradora.TabIndex = 2
        Me.lblSeguradora.Text = "lblSeguradora"
        Me.lblSeguradora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.lblItem)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(484, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(48, 35)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Item"
        '
        'lblItem
        '
        Me.lblItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem.ForeColor = System.Drawing.Color.Navy
        Me.lblItem.Location = New System.Drawing.Point(2, 20)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(44, 13)
        Me.lblItem.TabIndex = 2
        Me.lblItem.Text = "lblItem"
        Me.lblItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.lblEndosso)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(366, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(118, 35)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Endosso"
        '
        'lblEndosso
        '
        Me.lblEndosso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEndosso.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndosso.ForeColor = System.Drawing.Color.Navy
        Me.lblEndosso.Location = New System.Drawing.Point(2, 20)
        Me.lblEndosso.Name = "lblEndosso"
        Me.lblEndosso.Size = New System.Drawing.Size(114, 13)
        Me.lblEndosso.TabIndex = 203
        Me.lblEndosso.Text = "lblEndosso"
        Me.lblEndosso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblApolice)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(244, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(122, 35)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Apólice"
        '
        'lblApolice
        '
        Me.lblApolice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblApolice.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApolice.ForeColor = System.Drawing.Color.Navy
        Me.lblApolice.Location = New System.Drawing.Point(2, 20)
        Me.lblApolice.Name = "lblApolice"
        Me.lblApolice.Size = New System.Drawing.Size(118, 13)
        Me.lblApolice.TabIndex = 2
        Me.lblApolice.Text = "lblApolice"
        Me.lblApolice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblProposta)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(124, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(120, 35)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Proposta"
        '
        'lblProposta
        '
        Me.lblProposta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProposta.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProposta.ForeColor = System.Drawing.Color.Navy
        Me.lblProposta.Location = New System.Drawing.Point(2, 20)
        Me.lblProposta.Name = "lblProposta"
        Me.lblProposta.Size = New System.Drawing.Size(116, 13)
        Me.lblProposta.TabIndex = 1
        Me.lblProposta.Text = "lblProposta"
        Me.lblProposta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblVigencia)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(122, 35)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Vigência"
        '
        'lblVigencia
        '
        Me.lblVigencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVigencia.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVigencia.ForeColor = System.Drawing.Color.Navy
        Me.lblVigencia.Location = New System.Drawing.Point(2, 20)
        Me.lblVigencia.Name = "lblVigencia"
        Me.lblVigencia.Size = New System.Drawing.Size(118, 13)
        Me.lblVigencia.TabIndex = 0
        Me.lblVigencia.Text = "lblVigencia"
        Me.lblVigencia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Controls.Add(Me.pctHelp)
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 505)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(794, 69)
        Me.PanelControl3.TabIndex = 76
        '
        'GroupControl21
        '
        Me.GroupControl21.Controls.Add(Me.optAPTerceiro)
        Me.GroupControl21.Controls.Add(Me.optSemIndenizacao)
        Me.GroupControl21.Controls.Add(Me.optAPSegurado)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl21.Location = New System.Drawing.Point(0, 102)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(785, 46)
        Me.GroupControl21.TabIndex = 3
        Me.GroupControl21.Text = "Impacto no Bônus"
        '
        'optAPTerceiro
        '
        Me.optAPTerceiro.AutoSize = True
        Me.optAPTerceiro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAPTerceiro.ForeColor = System.Drawing.Color.Blue
        Me.optAPTerceiro.Location = New System.Drawing.Point(178, 23)
        Me.optAPTerceiro.Name = "optAPTerceiro"
        Me.optAPTerceiro.Size = New System.Drawing.Size(159, 17)
        Me.optAPTerceiro.TabIndex = 17
        Me.optAPTerceiro.TabStop = True
        Me.optAPTerceiro.Text = "Apólice do Terceiro Utilizada"
        Me.optAPTerceiro.UseVisualStyleBackColor = True
        '
        'optSemIndenizacao
        '
        Me.optSemIndenizacao.AutoSize = True
        Me.optSemIndenizacao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSemIndenizacao.ForeColor = System.Drawing.Color.Blue
        Me.optSemIndenizacao.Location = New System.Drawing.Point(343, 23)
        Me.optSemIndenizacao.Name = "optSemIndenizacao"
        Me.optSemIndenizacao.Size = New System.Drawing.Size(155, 17)
        Me.optSemIndenizacao.TabIndex = 16
        Me.optSemIndenizacao.TabStop = True
        Me.optSemIndenizacao.Text = "Finalizado sem Indenização"
        Me.optSemIndenizacao.UseVisualStyleBackColor = True
        '
        'optAPSegurado
        '
        Me.optAPSegurado.AutoSize = True
        Me.optAPSegurado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAPSegurado.ForeColor = System.Drawing.Color.Red
        Me.optAPSegurado.Location = New System.Drawing.Point(6, 23)
        Me.optAPSegurado.Name = "optAPSegurado"
        Me.optAPSegurado.Size = New System.Drawing.Size(166, 17)
        Me.optAPSegurado.TabIndex = 15
        Me.optAPSegurado.TabStop = True
        Me.optAPSegurado.Text = "Apólice do Segurado Utilizada"
        Me.optAPSegurado.UseVisualStyleBackColor = True
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl20)
        Me.PanelControl6.Controls.Add(Me.GroupControl19)
        Me.PanelControl6.Controls.Add(Me.GroupControl18)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(0, 51)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(785, 51)
        Me.PanelControl6.TabIndex = 51
        '
        'GroupControl20
        '
        Me.GroupControl20.Controls.Add(Me.txtLocalBO)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl20.Location = New System.Drawing.Point(377, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(406, 47)
        Me.GroupControl20.TabIndex = 58
        Me.GroupControl20.Text = "Local do BO"
        '
        'txtLocalBO
        '
        Me.txtLocalBO.EnterMoveNextControl = True
        Me.txtLocalBO.Location = New System.Drawing.Point(6, 22)
        Me.txtLocalBO.Name = "txtLocalBO"
        Me.txtLocalBO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLocalBO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLocalBO.Properties.MaxLength = 30
        Me.txtLocalBO.Size = New System.Drawing.Size(179, 20)
        Me.txtLocalBO.TabIndex = 59
        '
        'GroupControl19
        '
        Me.GroupControl19.Controls.Add(Me.txtNumeroBO)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(243, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl19.TabIndex = 56
        Me.GroupControl19.Text = "Número BO"
        '
        'txtNumeroBO
        '
        Me.txtNumeroBO.EnterMoveNextControl = True
        Me.txtNumeroBO.Location = New System.Drawing.Point(6, 22)
        Me.txtNumeroBO.Name = "txtNumeroBO"
        Me.txtNumeroBO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNumeroBO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNumeroBO.Properties.MaxLength = 20
        Me.txtNumeroBO.Size = New System.Drawing.Size(122, 20)
        Me.txtNumeroBO.TabIndex = 57
        '
        'GroupControl18
        '
        Me.GroupControl18.Controls.Add(Me.timeSinistro)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(109, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl18.TabIndex = 54
        Me.GroupControl18.Text = "Hora do Sinistro"
        '
        'timeSinistro
        '
        Me.timeSinistro.EditValue = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.timeSinistro.EnterMoveNextControl = True
        Me.timeSinistro.Location = New System.Drawing.Point(6, 22)
        Me.timeSinistro.Name = "timeSinistro"
        Me.timeSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.timeSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.timeSinistro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.timeSinistro.Properties.Mask.EditMask = "t"
        Me.timeSinistro.Size = New System.Drawing.Size(122, 20)
        Me.timeSinistro.TabIndex = 55
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.dteData)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(107, 47)
        Me.GroupControl17.TabIndex = 52
        Me.GroupControl17.Text = "Data do Sinistro"
        '
        'dteData
        '
        Me.dteData.EditValue = Nothing
        Me.dteData.EnterMoveNextControl = True
        Me.dteData.Location = New System.Drawing.Point(7, 22)
        Me.dteData.Name = "dteData"
        Me.dteData.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteData.Properties.Appearance.Options.UseBackColor = True
        Me.dteData.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteData.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteData.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteData.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteData.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteData.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteData.Size = New System.Drawing.Size(95, 20)
        Me.dteData.TabIndex = 53
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl16)
        Me.PanelControl5.Controls.Add(Me.GroupControl15)
        Me.PanelControl5.Controls.Add(Me.GroupControl14)
        Me.PanelControl5.Controls.Add(Me.GroupControl13)
        Me.PanelControl5.Controls.Add(Me.GroupControl12)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(785, 51)
        Me.PanelControl5.TabIndex = 40
        '
        'GroupControl16
        '
        Me.GroupControl16.Controls.Add(Me.cmbStatus)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(566, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(217, 47)
        Me.GroupControl16.TabIndex = 49
        Me.GroupControl16.Text = "Status do Processo"
        '
        'cmbStatus
        '
        Me.cmbStatus.EnterMoveNextControl = True
        Me.cmbStatus.Location = New System.Drawing.Point(6, 22)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status do Sinistro", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbStatus.Properties.DataSource = Me.ApoiostatussinistroBindingSource
        Me.cmbStatus.Properties.DisplayMember = "descricao"
        Me.cmbStatus.Properties.ValueMember = "codigo"
        Me.cmbStatus.Size = New System.Drawing.Size(206, 20)
        Me.cmbStatus.TabIndex = 50
        '
        'GroupControl15
        '
        Me.GroupControl15.Controls.Add(Me.cmbNatureza)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(377, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(189, 47)
        Me.GroupControl15.TabIndex = 47
        Me.GroupControl15.Text = "Natureza do Sinistro"
        '
        'cmbNatureza
        '
        Me.cmbNatureza.EnterMoveNextControl = True
        Me.cmbNatureza.Location = New System.Drawing.Point(6, 22)
        Me.cmbNatureza.Name = "cmbNatureza"
        Me.cmbNatureza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbNatureza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbNatureza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNatureza.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Natureza do Sinistro", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbNatureza.Properties.DataSource = Me.SinistronaturezaBindingSource
        Me.cmbNatureza.Properties.DisplayMember = "descricao"
        Me.cmbNatureza.Properties.ValueMember = "codigo"
        Me.cmbNatureza.Size = New System.Drawing.Size(179, 20)
        Me.cmbNatureza.TabIndex = 48
        '
        'GroupControl14
        '
        Me.GroupControl14.Controls.Add(Me.txtVistoria)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(243, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl14.TabIndex = 45
        Me.GroupControl14.Text = "Número da Vistoria"
        '
        'txtVistoria
        '
        Me.txtVistoria.EnterMoveNextControl = True
        Me.txtVistoria.Location = New System.Drawing.Point(6, 22)
        Me.txtVistoria.Name = "txtVistoria"
        Me.txtVistoria.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtVistoria.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVistoria.Properties.MaxLength = 20
        Me.txtVistoria.Size = New System.Drawing.Size(122, 20)
        Me.txtVistoria.TabIndex = 46
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.txtAviso)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(109, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl13.TabIndex = 43
        Me.GroupControl13.Text = "Número do Aviso"
        '
        'txtAviso
        '
        Me.txtAviso.EnterMoveNextControl = True
        Me.txtAviso.Location = New System.Drawing.Point(6, 22)
        Me.txtAviso.Name = "txtAviso"
        Me.txtAviso.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAviso.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAviso.Properties.MaxLength = 20
        Me.txtAviso.Size = New System.Drawing.Size(122, 20)
        Me.txtAviso.TabIndex = 44
        '
        'GroupControl12
        '
        Me.GroupControl12.Controls.Add(Me.dteAviso)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(107, 47)
        Me.GroupControl12.TabIndex = 41
        Me.GroupControl12.Text = "Data do Aviso"
        '
        'dteAviso
        '
        Me.dteAviso.EditValue = Nothing
        Me.dteAviso.EnterMoveNextControl = True
        Me.dteAviso.Location = New System.Drawing.Point(7, 22)
        Me.dteAviso.Name = "dteAviso"
        Me.dteAviso.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteAviso.Properties.Appearance.Options.UseBackColor = True
        Me.dteAviso.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteAviso.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteAviso.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteAviso.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteAviso.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteAviso.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteAviso.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteAviso.Size = New System.Drawing.Size(95, 20)
        Me.dteAviso.TabIndex = 42
        '
        'GroupControl25
        '
        Me.GroupControl25.Controls.Add(Me.txtDescricaoSinistro)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl25.Location = New System.Drawing.Point(0, 211)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(785, 95)
        Me.GroupControl25.TabIndex = 72
        Me.GroupControl25.Text = "Descrição do Sinistro"
        '
        'txtDescricaoSinistro
        '
        Me.txtDescricaoSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricaoSinistro.EnterMoveNextControl = True
        Me.txtDescricaoSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtDescricaoSinistro.Name = "txtDescricaoSinistro"
        Me.txtDescricaoSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescricaoSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescricaoSinistro.Size = New System.Drawing.Size(781, 73)
        Me.txtDescricaoSinistro.TabIndex = 73
        '
        'GroupControl26
        '
        Me.GroupControl26.Controls.Add(Me.txtDanosSinistro)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl26.Location = New System.Drawing.Point(0, 148)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(785, 63)
        Me.GroupControl26.TabIndex = 70
        Me.GroupControl26.Text = "Danos Causados"
        '
        'txtDanosSinistro
        '
        Me.txtDanosSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDanosSinistro.EnterMoveNextControl = True
        Me.txtDanosSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtDanosSinistro.Name = "txtDanosSinistro"
        Me.txtDanosSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDanosSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDanosSinistro.Size = New System.Drawing.Size(781, 41)
        Me.txtDanosSinistro.TabIndex = 71
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.txtObs)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl6.Location = New System.Drawing.Point(0, 306)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(785, 63)
        Me.GroupControl6.TabIndex = 74
        Me.GroupControl6.Text = "Observações"
        '
        'txtObs
        '
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.EnterMoveNextControl = True
        Me.txtObs.Location = New System.Drawing.Point(2, 20)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtObs.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObs.Size = New System.Drawing.Size(781, 41)
        Me.txtObs.TabIndex = 75
        '
        'SinistronaturezaBindingSource
        '
        Me.SinistronaturezaBindingSource.DataMember = "sinistro_natureza"
        Me.SinistronaturezaBindingSource.DataSource = Me.DsSinistro
        '
        'Sinistro_naturezaTableAdapter
        '
        Me.Sinistro_naturezaTableAdapter.ClearBeforeFill = True
        '
        'ApoiostatussinistroBindingSource
        '
        Me.ApoiostatussinistroBindingSource.DataMember = "apoiostatussinistro"
        Me.ApoiostatussinistroBindingSource.DataSource = Me.DsSinistro
        '
        'ApoiostatussinistroTableAdapter
        '
        Me.ApoiostatussinistroTableAdapter.ClearBeforeFill = True
        '
        'frmAberturaSinistroRE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 574)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.fraItem)
        Me.Controls.Add(Me.PanelControl3)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(800, 550)
        Me.Name = "frmAberturaSinistroRE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sinistro"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraItem.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        Me.GroupControl21.PerformLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.txtLocalBO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.txtNumeroBO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.timeSinistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.cmbNatureza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.txtVistoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.txtAviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        CType(Me.dteAviso.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteAviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.txtDescricaoSinistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.txtDanosSinistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtObs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinistronaturezaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiostatussinistroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents CoberturasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSinistro As CydeVel.dsSinistro
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colafetada As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvalorsegurado As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colfranquia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprejuizo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CoberturasTableAdapter As CydeVel.dsSinistroTableAdapters.coberturasTableAdapter
    Friend WithEvents fraItem As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDescricao As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSeguradora As System.Windows.Forms.Label
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblItem As System.Windows.Forms.Label
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEndosso As System.Windows.Forms.Label
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblApolice As System.Windows.Forms.Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblProposta As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblVigencia As System.Windows.Forms.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl21 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optAPTerceiro As System.Windows.Forms.RadioButton
    Friend WithEvents optSemIndenizacao As System.Windows.Forms.RadioButton
    Friend WithEvents optAPSegurado As System.Windows.Forms.RadioButton
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl20 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtLocalBO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNumeroBO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents timeSinistro As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dteData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbNatureza As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtVistoria As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtAviso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dteAviso As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl25 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescricaoSinistro As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl26 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDanosSinistro As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtObs As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SinistronaturezaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sinistro_naturezaTableAdapter As CydeVel.dsSinistroTableAdapters.sinistro_naturezaTableAdapter
    Friend WithEvents ApoiostatussinistroBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiostatussinistroTableAdapter As CydeVel.dsSinistroTableAdapters.apoiostatussinistroTableAdapter
End Class
