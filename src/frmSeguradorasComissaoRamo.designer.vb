<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeguradorasComissaoRamo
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
        Me.components = New System.ComponentModel.Container
        Me.lblSeguradora = New System.Windows.Forms.Label
        Me.lblRamo = New System.Windows.Forms.Label
        Me.lblAviso = New System.Windows.Forms.Label
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.cmdExcluir = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.chkCustoPrimeira = New System.Windows.Forms.CheckBox
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.SeguradorasramosfluxoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCadastro = New CydeVel.dsetCadastro
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colqtdp = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coltipofluxo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.ApoiocomissaotipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.colpagaadicional = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.ApoiocomissaoadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colpliquida = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.colqtdc = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.ApoiocomissaoqtdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colsimples = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.ApoiocomissaodivideBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.colpor01 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor02 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor03 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor04 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor05 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor06 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor07 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor08 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor09 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpor12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.SeguradorasramosfluxoTableAdapter = New CydeVel.dsetCadastroTableAdapters.seguradorasramosfluxoTableAdapter
        Me.ApoiocomissaotipoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiocomissaotipoTableAdapter
        Me.ApoiocomissaoadTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiocomissaoadTableAdapter
        Me.ApoiocomissaoqtdTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiocomissaoqtdTableAdapter
        Me.ApoiocomissaodivideTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiocomissaodivideTableAdapter
        Me.chkEsgotamentoDiferente = New System.Windows.Forms.CheckBox
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeguradorasramosfluxoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiocomissaotipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiocomissaoadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiocomissaoqtdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiocomissaodivideBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSeguradora
        '
        Me.lblSeguradora.AutoSize = True
        Me.lblSeguradora.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeguradora.ForeColor = System.Drawing.Color.Navy
        Me.lblSeguradora.Location = New System.Drawing.Point(6, 32)
        Me.lblSeguradora.Name = "lblSeguradora"
        Me.lblSeguradora.Size = New System.Drawing.Size(55, 19)
        Me.lblSeguradora.TabIndex = 13
        Me.lblSeguradora.Text = "Label1"
        '
        'lblRamo
        '
        Me.lblRamo.AutoSize = True
        Me.lblRamo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRamo.ForeColor = System.Drawing.Color.Navy
        Me.lblRamo.Location = New System.Drawing.Point(6, 9)
        Me.lblRamo.Name = "lblRamo"
        Me.lblRamo.Size = New System.Drawing.Size(55, 19)
        Me.lblRamo.TabIndex = 16
        Me.lblRamo.Text = "Label1"
        '
        'lblAviso
        '
        Me.lblAviso.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAviso.AutoSize = True
        Me.lblAviso.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAviso.ForeColor = System.Drawing.Color.Red
        Me.lblAviso.Location = New System.Drawing.Point(810, 21)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(169, 16)
        Me.lblAviso.TabIndex = 86
        Me.lblAviso.Text = "Fluxo não parametrizado"
        '
        'pctHelp
        '
        Me.pctHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.Location = New System.Drawing.Point(184, 35)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctHelp.TabIndex = 88
        Me.pctHelp.TabStop = False
        '
        'cmdExcluir
        '
        Me.cmdExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExcluir.Appearance.Options.UseTextOptions = True
        Me.cmdExcluir.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdExcluir.Image = My.Resources.Resources.Cancela32
        Me.cmdExcluir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdExcluir.Location = New System.Drawing.Point(66, 7)
        Me.cmdExcluir.Name = "cmdExcluir"
        Me.cmdExcluir.Size = New System.Drawing.Size(112, 60)
        Me.cmdExcluir.TabIndex = 2
        Me.cmdExcluir.Text = "Excluir Configuração"
        '
        'cmdCancela
        '
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdCancela.Location = New System.Drawing.Point(924, 7)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 3
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 7)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 1
        Me.cmdConfirma.Text = "Confirma"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblRamo)
        Me.PanelControl1.Controls.Add(Me.lblSeguradora)
        Me.PanelControl1.Controls.Add(Me.lblAviso)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 58)
        Me.PanelControl1.TabIndex = 90
        '
        'chkCustoPrimeira
        '
        Me.chkCustoPrimeira.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkCustoPrimeira.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCustoPrimeira.Location = New System.Drawing.Point(6, 6)
        Me.chkCustoPrimeira.Name = "chkCustoPrimeira"
        Me.chkCustoPrimeira.Size = New System.Drawing.Size(279, 33)
        Me.chkCustoPrimeira.TabIndex = 90
        Me.chkCustoPrimeira.Text = "Para pagamento parcelado, descontar o Custo de Apólice integral na primeira parcel" & _
            "a."
        Me.chkCustoPrimeira.UseVisualStyleBackColor = True
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Controls.Add(Me.pctHelp)
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdExcluir)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 590)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(984, 72)
        Me.PanelControl2.TabIndex = 91
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 58)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(984, 532)
        Me.XtraTabControl1.TabIndex = 92
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(975, 501)
        Me.XtraTabPage2.Text = "Fluxo da Comissão"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.SeguradorasramosfluxoBindingSource
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit4, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemLookUpEdit6, Me.RepositoryItemLookUpEdit7, Me.RepositoryItemCalcEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(975, 457)
        Me.GridControl2.TabIndex = 91
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'SeguradorasramosfluxoBindingSource
        '
        Me.SeguradorasramosfluxoBindingSource.DataMember = "seguradorasramosfluxo"
        Me.SeguradorasramosfluxoBindingSource.DataSource = Me.DsetCadastro
        '
        'DsetCadastro
        '
        Me.DsetCadastro.DataSetName = "dsetCadastro"
        Me.DsetCadastro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView2.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView2.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView2.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView2.Appearance.Empty.Options.UseBackColor = True
        Me.GridView2.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView2.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView2.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView2.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView2.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView2.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView2.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView2.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView2.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView2.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView2.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView2.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView2.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView2.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView2.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView2.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView2.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView2.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView2.Appearance.Preview.Options.UseBackColor = True
        Me.GridView2.Appearance.Preview.Options.UseForeColor = True
        Me.GridView2.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.Row.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView2.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView2.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView2.ColumnPanelRowHeight = 35
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colqtdp, Me.coltipofluxo, Me.colpagaadicional, Me.colpliquida, Me.colqtdc, Me.colsimples, Me.colpor01, Me.colpor02, Me.colpor03, Me.colpor04, Me.colpor05, Me.colpor06, Me.colpor07, Me.colpor08, Me.colpor09, Me.colpor10, Me.colpor11, Me.colpor12})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowRowSizing = True
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.RowAutoHeight = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'colqtdp
        '
        Me.colqtdp.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdp.AppearanceCell.Options.UseFont = True
        Me.colqtdp.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdp.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdp.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdp.AppearanceHeader.Options.UseFont = True
        Me.colqtdp.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdp.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdp.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdp.Caption = "Qtd. Parcelas"
        Me.colqtdp.FieldName = "qtdp"
        Me.colqtdp.Name = "colqtdp"
        Me.colqtdp.OptionsColumn.AllowEdit = False
        Me.colqtdp.OptionsColumn.AllowFocus = False
        Me.colqtdp.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtdp.OptionsColumn.AllowMove = False
        Me.colqtdp.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtdp.OptionsFilter.AllowAutoFilter = False
        Me.colqtdp.OptionsFilter.AllowFilter = False
        Me.colqtdp.Visible = True
        Me.colqtdp.VisibleIndex = 0
        Me.colqtdp.Width = 49
        '
        'coltipofluxo
        '
        Me.coltipofluxo.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltipofluxo.AppearanceCell.Options.UseFont = True
        Me.coltipofluxo.AppearanceCell.Options.UseTextOptions = True
        Me.coltipofluxo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltipofluxo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coltipofluxo.AppearanceHeader.Options.UseFont = True
        Me.coltipofluxo.AppearanceHeader.Options.UseTextOptions = True
        Me.coltipofluxo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltipofluxo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coltipofluxo.Caption = "Tipo de Fluxo"
        Me.coltipofluxo.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.coltipofluxo.FieldName = "tipofluxo"
        Me.coltipofluxo.Name = "coltipofluxo"
        Me.coltipofluxo.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.coltipofluxo.OptionsColumn.AllowMove = False
        Me.coltipofluxo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coltipofluxo.OptionsFilter.AllowAutoFilter = False
        Me.coltipofluxo.OptionsFilter.AllowFilter = False
        Me.coltipofluxo.Visible = True
        Me.coltipofluxo.VisibleIndex = 1
        Me.coltipofluxo.Width = 96
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Tipo de Fluxo", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit4.DataSource = Me.ApoiocomissaotipoBindingSource
        Me.RepositoryItemLookUpEdit4.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "codigo"
        '
        'ApoiocomissaotipoBindingSource
        '
        Me.ApoiocomissaotipoBindingSource.DataMember = "apoiocomissaotipo"
        Me.ApoiocomissaotipoBindingSource.DataSource = Me.DsetApoio
        '
        'DsetApoio
        '
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colpagaadicional
        '
        Me.colpagaadicional.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpagaadicional.AppearanceCell.Options.UseFont = True
        Me.colpagaadicional.AppearanceCell.Options.UseTextOptions = True
        Me.colpagaadicional.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpagaadicional.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpagaadicional.AppearanceHeader.Options.UseFont = True
        Me.colpagaadicional.AppearanceHeader.Options.UseTextOptions = True
        Me.colpagaadicional.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpagaadicional.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpagaadicional.Caption = "Paga sobre Ad. Fracionamento"
        Me.colpagaadicional.ColumnEdit = Me.RepositoryItemLookUpEdit5
        Me.colpagaadicional.FieldName = "pagaadicional"
        Me.colpagaadicional.Name = "colpagaadicional"
        Me.colpagaadicional.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpagaadicional.OptionsColumn.AllowMove = False
        Me.colpagaadicional.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpagaadicional.OptionsFilter.AllowAutoFilter = False
        Me.colpagaadicional.OptionsFilter.AllowFilter = False
        Me.colpagaadicional.Visible = True
        Me.colpagaadicional.VisibleIndex = 2
        Me.colpagaadicional.Width = 78
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Paga comissão sobre Ad. Fracionamento", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit5.DataSource = Me.ApoiocomissaoadBindingSource
        Me.RepositoryItemLookUpEdit5.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.ValueMember = "codigo"
        '
        'ApoiocomissaoadBindingSource
        '
        Me.ApoiocomissaoadBindingSource.DataMember = "apoiocomissaoad"
        Me.ApoiocomissaoadBindingSource.DataSource = Me.DsetApoio
        '
        'colpliquida
        '
        Me.colpliquida.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpliquida.AppearanceCell.Options.UseFont = True
        Me.colpliquida.AppearanceCell.Options.UseTextOptions = True
        Me.colpliquida.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpliquida.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpliquida.AppearanceHeader.Options.UseFont = True
        Me.colpliquida.AppearanceHeader.Options.UseTextOptions = True
        Me.colpliquida.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpliquida.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpliquida.Caption = "% Parcela Líquida"
        Me.colpliquida.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpliquida.FieldName = "pliquida"
        Me.colpliquida.Name = "colpliquida"
        Me.colpliquida.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpliquida.OptionsColumn.AllowMove = False
        Me.colpliquida.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpliquida.OptionsFilter.AllowAutoFilter = False
        Me.colpliquida.OptionsFilter.AllowFilter = False
        Me.colpliquida.Visible = True
        Me.colpliquida.VisibleIndex = 3
        Me.colpliquida.Width = 57
        '
        'RepositoryItemCalcEdit2
        '
        Me.RepositoryItemCalcEdit2.AutoHeight = False
        Me.RepositoryItemCalcEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.EditFormat.FormatString = "n2"
        Me.RepositoryItemCalcEdit2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit2.Mask.EditMask = "n2"
        Me.RepositoryItemCalcEdit2.Name = "RepositoryItemCalcEdit2"
        '
        'colqtdc
        '
        Me.colqtdc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdc.AppearanceCell.Options.UseFont = True
        Me.colqtdc.AppearanceCell.Options.UseTextOptions = True
        Me.colqtdc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqtdc.AppearanceHeader.Options.UseFont = True
        Me.colqtdc.AppearanceHeader.Options.UseTextOptions = True
        Me.colqtdc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqtdc.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colqtdc.Caption = "Qtd. Comissão"
        Me.colqtdc.ColumnEdit = Me.RepositoryItemLookUpEdit7
        Me.colqtdc.FieldName = "qtdc"
        Me.colqtdc.Name = "colqtdc"
        Me.colqtdc.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtdc.OptionsColumn.AllowMove = False
        Me.colqtdc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colqtdc.OptionsFilter.AllowAutoFilter = False
        Me.colqtdc.OptionsFilter.AllowFilter = False
        Me.colqtdc.Visible = True
        Me.colqtdc.VisibleIndex = 4
        Me.colqtdc.Width = 51
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Quantidade de Parcelas de Comissão", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit7.DataSource = Me.ApoiocomissaoqtdBindingSource
        Me.RepositoryItemLookUpEdit7.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "codigo"
        '
        'ApoiocomissaoqtdBindingSource
        '
        Me.ApoiocomissaoqtdBindingSource.DataMember = "apoiocomissaoqtd"
        Me.ApoiocomissaoqtdBindingSource.DataSource = Me.DsetApoio
        '
        'colsimples
        '
        Me.colsimples.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsimples.AppearanceCell.Options.UseFont = True
        Me.colsimples.AppearanceCell.Options.UseTextOptions = True
        Me.colsimples.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsimples.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsimples.AppearanceHeader.Options.UseFont = True
        Me.colsimples.AppearanceHeader.Options.UseTextOptions = True
        Me.colsimples.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsimples.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colsimples.Caption = "Divisão Simples"
        Me.colsimples.ColumnEdit = Me.RepositoryItemLookUpEdit6
        Me.colsimples.FieldName = "simples"
        Me.colsimples.Name = "colsimples"
        Me.colsimples.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colsimples.OptionsColumn.AllowMove = False
        Me.colsimples.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colsimples.OptionsFilter.AllowAutoFilter = False
        Me.colsimples.OptionsFilter.AllowFilter = False
        Me.colsimples.Visible = True
        Me.colsimples.VisibleIndex = 5
        Me.colsimples.Width = 51
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Parcelas de Comissão iguais", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit6.DataSource = Me.ApoiocomissaodivideBindingSource
        Me.RepositoryItemLookUpEdit6.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.ValueMember = "codigo"
        '
        'ApoiocomissaodivideBindingSource
        '
        Me.ApoiocomissaodivideBindingSource.DataMember = "apoiocomissaodivide"
        Me.ApoiocomissaodivideBindingSource.DataSource = Me.DsetApoio
        '
        'colpor01
        '
        Me.colpor01.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor01.AppearanceCell.Options.UseFont = True
        Me.colpor01.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor01.AppearanceHeader.Options.UseFont = True
        Me.colpor01.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor01.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor01.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor01.Caption = "% 1ª"
        Me.colpor01.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor01.FieldName = "por01"
        Me.colpor01.Name = "colpor01"
        Me.colpor01.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor01.OptionsColumn.AllowMove = False
        Me.colpor01.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor01.OptionsFilter.AllowAutoFilter = False
        Me.colpor01.OptionsFilter.AllowFilter = False
        Me.colpor01.Visible = True
        Me.colpor01.VisibleIndex = 6
        Me.colpor01.Width = 45
        '
        'colpor02
        '
        Me.colpor02.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor02.AppearanceCell.Options.UseFont = True
        Me.colpor02.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor02.AppearanceHeader.Options.UseFont = True
        Me.colpor02.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor02.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor02.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor02.Caption = "% 2ª"
        Me.colpor02.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor02.FieldName = "por02"
        Me.colpor02.Name = "colpor02"
        Me.colpor02.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor02.OptionsColumn.AllowMove = False
        Me.colpor02.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor02.OptionsFilter.AllowAutoFilter = False
        Me.colpor02.OptionsFilter.AllowFilter = False
        Me.colpor02.Visible = True
        Me.colpor02.VisibleIndex = 7
        Me.colpor02.Width = 45
        '
        'colpor03
        '
        Me.colpor03.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor03.AppearanceCell.Options.UseFont = True
        Me.colpor03.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor03.AppearanceHeader.Options.UseFont = True
        Me.colpor03.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor03.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor03.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor03.Caption = "% 3ª"
        Me.colpor03.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor03.FieldName = "por03"
        Me.colpor03.Name = "colpor03"
        Me.colpor03.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor03.OptionsColumn.AllowMove = False
        Me.colpor03.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor03.OptionsFilter.AllowAutoFilter = False
        Me.colpor03.OptionsFilter.AllowFilter = False
        Me.colpor03.Visible = True
        Me.colpor03.VisibleIndex = 8
        Me.colpor03.Width = 45
        '
        'colpor04
        '
        Me.colpor04.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor04.AppearanceCell.Options.UseFont = True
        Me.colpor04.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor04.AppearanceHeader.Options.UseFont = True
        Me.colpor04.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor04.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor04.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor04.Caption = "% 4ª"
        Me.colpor04.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor04.FieldName = "por04"
        Me.colpor04.Name = "colpor04"
        Me.colpor04.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor04.OptionsColumn.AllowMove = False
        Me.colpor04.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor04.OptionsFilter.AllowAutoFilter = False
        Me.colpor04.OptionsFilter.AllowFilter = False
        Me.colpor04.Visible = True
        Me.colpor04.VisibleIndex = 9
        Me.colpor04.Width = 45
        '
        'colpor05
        '
        Me.colpor05.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor05.AppearanceCell.Options.UseFont = True
        Me.colpor05.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor05.AppearanceHeader.Options.UseFont = True
        Me.colpor05.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor05.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor05.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor05.Caption = "% 5ª"
        Me.colpor05.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor05.FieldName = "por05"
        Me.colpor05.Name = "colpor05"
        Me.colpor05.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor05.OptionsColumn.AllowMove = False
        Me.colpor05.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor05.OptionsFilter.AllowAutoFilter = False
        Me.colpor05.OptionsFilter.AllowFilter = False
        Me.colpor05.Visible = True
        Me.colpor05.VisibleIndex = 10
        Me.colpor05.Width = 45
        '
        'colpor06
        '
        Me.colpor06.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor06.AppearanceCell.Options.UseFont = True
        Me.colpor06.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor06.AppearanceHeader.Options.UseFont = True
        Me.colpor06.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor06.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor06.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor06.Caption = "% 6ª"
        Me.colpor06.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor06.FieldName = "por06"
        Me.colpor06.Name = "colpor06"
        Me.colpor06.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor06.OptionsColumn.AllowMove = False
        Me.colpor06.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor06.OptionsFilter.AllowAutoFilter = False
        Me.colpor06.OptionsFilter.AllowFilter = False
        Me.colpor06.Visible = True
        Me.colpor06.VisibleIndex = 11
        Me.colpor06.Width = 45
        '
        'colpor07
        '
        Me.colpor07.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor07.AppearanceCell.Options.UseFont = True
        Me.colpor07.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor07.AppearanceHeader.Options.UseFont = True
        Me.colpor07.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor07.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor07.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor07.Caption = "% 7ª"
        Me.colpor07.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor07.FieldName = "por07"
        Me.colpor07.Name = "colpor07"
        Me.colpor07.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor07.OptionsColumn.AllowMove = False
        Me.colpor07.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor07.OptionsFilter.AllowAutoFilter = False
        Me.colpor07.OptionsFilter.AllowFilter = False
        Me.colpor07.Visible = True
        Me.colpor07.VisibleIndex = 12
        Me.colpor07.Width = 45
        '
        'colpor08
        '
        Me.colpor08.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor08.AppearanceCell.Options.UseFont = True
        Me.colpor08.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor08.AppearanceHeader.Options.UseFont = True
        Me.colpor08.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor08.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor08.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor08.Caption = "% 8ª"
        Me.colpor08.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor08.FieldName = "por08"
        Me.colpor08.Name = "colpor08"
        Me.colpor08.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor08.OptionsColumn.AllowMove = False
        Me.colpor08.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor08.OptionsFilter.AllowAutoFilter = False
        Me.colpor08.OptionsFilter.AllowFilter = False
        Me.colpor08.Visible = True
        Me.colpor08.VisibleIndex = 13
        Me.colpor08.Width = 45
        '
        'colpor09
        '
        Me.colpor09.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor09.AppearanceCell.Options.UseFont = True
        Me.colpor09.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor09.AppearanceHeader.Options.UseFont = True
        Me.colpor09.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor09.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor09.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor09.Caption = "% 9ª"
        Me.colpor09.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor09.FieldName = "por09"
        Me.colpor09.Name = "colpor09"
        Me.colpor09.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor09.OptionsColumn.AllowMove = False
        Me.colpor09.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor09.OptionsFilter.AllowAutoFilter = False
        Me.colpor09.OptionsFilter.AllowFilter = False
        Me.colpor09.Visible = True
        Me.colpor09.VisibleIndex = 14
        Me.colpor09.Width = 45
        '
        'colpor10
        '
        Me.colpor10.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor10.AppearanceCell.Options.UseFont = True
        Me.colpor10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor10.AppearanceHeader.Options.UseFont = True
        Me.colpor10.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor10.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor10.Caption = "% 10ª"
        Me.colpor10.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor10.FieldName = "por10"
        Me.colpor10.Name = "colpor10"
        Me.colpor10.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor10.OptionsColumn.AllowMove = False
        Me.colpor10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor10.OptionsFilter.AllowAutoFilter = False
        Me.colpor10.OptionsFilter.AllowFilter = False
        Me.colpor10.Visible = True
        Me.colpor10.VisibleIndex = 15
        Me.colpor10.Width = 45
        '
        'colpor11
        '
        Me.colpor11.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor11.AppearanceCell.Options.UseFont = True
        Me.colpor11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor11.AppearanceHeader.Options.UseFont = True
        Me.colpor11.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor11.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor11.Caption = "% 11ª"
        Me.colpor11.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor11.FieldName = "por11"
        Me.colpor11.Name = "colpor11"
        Me.colpor11.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor11.OptionsColumn.AllowMove = False
        Me.colpor11.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor11.OptionsFilter.AllowAutoFilter = False
        Me.colpor11.OptionsFilter.AllowFilter = False
        Me.colpor11.Visible = True
        Me.colpor11.VisibleIndex = 16
        Me.colpor11.Width = 45
        '
        'colpor12
        '
        Me.colpor12.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor12.AppearanceCell.Options.UseFont = True
        Me.colpor12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpor12.AppearanceHeader.Options.UseFont = True
        Me.colpor12.AppearanceHeader.Options.UseTextOptions = True
        Me.colpor12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpor12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colpor12.Caption = "% 12ª"
        Me.colpor12.ColumnEdit = Me.RepositoryItemCalcEdit2
        Me.colpor12.FieldName = "por12"
        Me.colpor12.Name = "colpor12"
        Me.colpor12.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor12.OptionsColumn.AllowMove = False
        Me.colpor12.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colpor12.OptionsFilter.AllowAutoFilter = False
        Me.colpor12.OptionsFilter.AllowFilter = False
        Me.colpor12.Visible = True
        Me.colpor12.VisibleIndex = 17
        Me.colpor12.Width = 45
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.chkEsgotamentoDiferente)
        Me.PanelControl3.Controls.Add(Me.chkCustoPrimeira)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 457)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(975, 44)
        Me.PanelControl3.TabIndex = 92
        '
        'SeguradorasramosfluxoTableAdapter
        '
        Me.SeguradorasramosfluxoTableAdapter.ClearBeforeFill = True
        '
        'ApoiocomissaotipoTableAdapter
        '
        Me.ApoiocomissaotipoTableAdapter.ClearBeforeFill = True
        '
        'ApoiocomissaoadTableAdapter
        '
        Me.ApoiocomissaoadTableAdapter.ClearBeforeFill = True
        '
        'ApoiocomissaoqtdTableAdapter
        '
        Me.ApoiocomissaoqtdTableAdapter.ClearBeforeFill = True
        '
        'ApoiocomissaodivideTableAdapter
        '
        Me.ApoiocomissaodivideTableAdapter.ClearBeforeFill = True
        '
        'chkEsgotamentoDiferente
        '
        Me.chkEsgotamentoDiferente.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkEsgotamentoDiferente.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEsgotamentoDiferente.Location = New System.Drawing.Point(307, 6)
        Me.chkEsgotamentoDiferente.Name = "chkEsgotamentoDiferente"
        Me.chkEsgotamentoDiferente.Size = New System.Drawing.Size(327, 33)
        Me.chkEsgotamentoDiferente.TabIndex = 92
        Me.chkEsgotamentoDiferente.Text = "Para pagamento por esgotamento, descontar adicional fracionamento para cálculo da " & _
            "parcela líquida."
        Me.chkEsgotamentoDiferente.UseVisualStyleBackColor = True
        '
        'frmSeguradorasComissaoRamo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 500)
        Me.Name = "frmSeguradorasComissaoRamo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configurações do Fluxo de Comissão - Exceções por Ramo"
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeguradorasramosfluxoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCadastro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiocomissaotipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiocomissaoadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiocomissaoqtdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiocomissaodivideBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSeguradora As System.Windows.Forms.Label
    Friend WithEvents lblRamo As System.Windows.Forms.Label
    Friend WithEvents lblAviso As System.Windows.Forms.Label
    Friend WithEvents pctHelp As System.Windows.Forms.PictureBox
    Friend WithEvents cmdExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colqtdp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipofluxo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colpagaadicional As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colpliquida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCalcEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colqtdc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colsimples As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colpor01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpor12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkCustoPrimeira As System.Windows.Forms.CheckBox
    Friend WithEvents SeguradorasramosfluxoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsetCadastro As CydeVel.dsetCadastro
    Friend WithEvents SeguradorasramosfluxoTableAdapter As CydeVel.dsetCadastroTableAdapters.seguradorasramosfluxoTableAdapter
    Friend WithEvents DsetApoio As CydeVel.dsetApoio
    Friend WithEvents ApoiocomissaotipoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocomissaotipoTableAdapter As CydeVel.dsetApoioTableAdapters.apoiocomissaotipoTableAdapter
    Friend WithEvents ApoiocomissaoadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocomissaoadTableAdapter As CydeVel.dsetApoioTableAdapters.apoiocomissaoadTableAdapter
    Friend WithEvents ApoiocomissaoqtdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocomissaoqtdTableAdapter As CydeVel.dsetApoioTableAdapters.apoiocomissaoqtdTableAdapter
    Friend WithEvents ApoiocomissaodivideBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApoiocomissaodivideTableAdapter As CydeVel.dsetApoioTableAdapters.apoiocomissaodivideTableAdapter
    Friend WithEvents chkEsgotamentoDiferente As System.Windows.Forms.CheckBox
End Class
