Partial Class frmAberturaSinistro
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.dteData = New DevExpress.XtraEditors.DateEdit
        Me.txtObs = New System.Windows.Forms.TextBox
        Me.optAPTerceiro = New System.Windows.Forms.RadioButton
        Me.optSemIndenizacao = New System.Windows.Forms.RadioButton
        Me.optAPSegurado = New System.Windows.Forms.RadioButton
        Me.optCulpadoIndefinido = New System.Windows.Forms.RadioButton
        Me.optCulpadoTerceiro = New System.Windows.Forms.RadioButton
        Me.optCulpadoSegurado = New System.Windows.Forms.RadioButton
        Me.optGuinchoParticular = New System.Windows.Forms.RadioButton
        Me.optGuinchoCia = New System.Windows.Forms.RadioButton
        Me.optGuinchoNao = New System.Windows.Forms.RadioButton
        Me.timeSinistro = New DevExpress.XtraEditors.TimeEdit
        Me.dteAviso = New DevExpress.XtraEditors.DateEdit
        Me.cmbOficinas = New DevExpress.XtraEditors.LookUpEdit
        Me.OficinassinistroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSinistro = New CydeVel.dsSinistro
        Me.dteNascimento = New DevExpress.XtraEditors.DateEdit
        Me.optMasculino = New System.Windows.Forms.RadioButton
        Me.optFeminino = New System.Windows.Forms.RadioButton
        Me.fraItem = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl
        Me.lblChassi = New System.Windows.Forms.Label
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.lblPlaca = New System.Windows.Forms.Label
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.lblVeiculo = New System.Windows.Forms.Label
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.lblFranquia = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.lblSeguradora = New System.Windows.Forms.Label
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.lblBonus = New System.Windows.Forms.Label
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.lblItem = New System.Windows.Forms.Label
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.lblEndosso = New System.Windows.Forms.Label
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.lblApolice = New System.Windows.Forms.Label
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.lblProposta = New System.Windows.Forms.Label
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.lblVigencia = New System.Windows.Forms.Label
        Me.pctHelp = New System.Windows.Forms.PictureBox
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl
        Me.txtDescricaoSinistro = New DevExpress.XtraEditors.MemoEdit
        Me.GroupControl26 = New DevExpress.XtraEditors.GroupControl
        Me.txtDanosSinistro = New DevExpress.XtraEditors.MemoEdit
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl
        Me.txtLocalSinistro = New DevExpress.XtraEditors.MemoEdit
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl
        Me.txtLocalBO = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl
        Me.txtNumeroBO = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl
        Me.cmbStatus = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiostatussinistroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl
        Me.cmbNatureza = New DevExpress.XtraEditors.LookUpEdit
        Me.SinistronaturezaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl
        Me.txtVistoria = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl
        Me.txtAviso = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.CoberturasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colafetada = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldescr = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colvalorsegurado = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
        Me.colfranquia = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colprejuizo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl40 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.EnderecosclienteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetCliente = New CydeVel.dsetCliente
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTIPOENDERECO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl
        Me.cmdEndCliente = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.cmdIncluirEndereco = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl27 = New DevExpress.XtraEditors.GroupControl
        Me.txtFonesCondutor = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl28 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl39 = New DevExpress.XtraEditors.GroupControl
        Me.txtCategoria = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl38 = New DevExpress.XtraEditors.GroupControl
        Me.dteCNH = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl37 = New DevExpress.XtraEditors.GroupControl
        Me.txtCNH = New DevExpress.XtraEditors.TextEdit
        Me.cmdProprio = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCondutores = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl36 = New DevExpress.XtraEditors.GroupControl
        Me.cmbEcivil = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoioecivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsetApoio = New CydeVel.dsetApoio
        Me.GroupControl35 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl32 = New DevExpress.XtraEditors.GroupControl
        Me.dteEmissaoRG = New DevExpress.XtraEditors.DateEdit
        Me.GroupControl31 = New DevExpress.XtraEditors.GroupControl
        Me.txtOrgaodoc = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl30 = New DevExpress.XtraEditors.GroupControl
        Me.txtNumdoc = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl29 = New DevExpress.XtraEditors.GroupControl
        Me.mskCPF = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl34 = New DevExpress.XtraEditors.GroupControl
        Me.txtCondutor = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl33 = New DevExpress.XtraEditors.GroupControl
        Me.cmbRelacao = New DevExpress.XtraEditors.LookUpEdit
        Me.ApoiorelacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.VGridControl1 = New DevExpress.XtraVerticalGrid.VGridControl
        Me.Oficinas1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Nome = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowtipologradouro = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowlogradouro = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rownumero = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowcomplemento = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowbairro = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowcidade = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowestado = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowcep = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowcontato = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowfones = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowemail = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.rowobs = New DevExpress.XtraVerticalGrid.Rows.EditorRow
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl
        Me.GroupControl42 = New DevExpress.XtraEditors.GroupControl
        Me.txtContatoOficina = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl41 = New DevExpress.XtraEditors.GroupControl
        Me.cmdOficina = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.Sinistroterceiros1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colnome = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colveiculo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colplaca = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.cmdIncluirTerceiro = New DevExpress.XtraEditors.SimpleButton
        Me.cmdExcluirTerceiro = New DevExpress.XtraEditors.SimpleButton
        Me.cmdAlterarTerceiro = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton
        Me.CoberturasTableAdapter = New CydeVel.dsSinistroTableAdapters.coberturasTableAdapter
        Me.Sinistro_terceiros1TableAdapter = New CydeVel.dsSinistroTableAdapters.sinistro_terceiros1TableAdapter
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.Sinistro_naturezaTableAdapter = New CydeVel.dsSinistroTableAdapters.sinistro_naturezaTableAdapter
        Me.ApoiostatussinistroTableAdapter = New CydeVel.dsSinistroTableAdapters.apoiostatussinistroTableAdapter
        Me.ApoiorelacaoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoiorelacaoTableAdapter
        Me.ApoioecivilTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioecivilTableAdapter
        Me.EnderecosclienteTableAdapter = New CydeVel.dsetClienteTableAdapters.enderecosclienteTableAdapter
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApoioenderecoTableAdapter = New CydeVel.dsetApoioTableAdapters.apoioenderecoTableAdapter
        Me.Oficinas_sinistroTableAdapter = New CydeVel.dsSinistroTableAdapters.oficinas_sinistroTableAdapter
        Me.Oficinas1TableAdapter = New CydeVel.dsSinistroTableAdapters.oficinas1TableAdapter
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timeSinistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteAviso.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteAviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbOficinas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OficinassinistroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteNascimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteNascimento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraItem.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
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
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        CType(Me.txtDescricaoSinistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl26.SuspendLayout()
        CType(Me.txtDanosSinistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.txtLocalSinistro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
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
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiostatussinistroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.cmbNatureza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinistronaturezaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.txtVistoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.txtAviso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl40.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EnderecosclienteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl27.SuspendLayout()
        CType(Me.txtFonesCondutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl28.SuspendLayout()
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl39.SuspendLayout()
        CType(Me.txtCategoria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl38.SuspendLayout()
        CType(Me.dteCNH.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteCNH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl37.SuspendLayout()
        CType(Me.txtCNH.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl36.SuspendLayout()
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoioecivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl35.SuspendLayout()
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl32.SuspendLayout()
        CType(Me.dteEmissaoRG.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteEmissaoRG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl31.SuspendLayout()
        CType(Me.txtOrgaodoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl30.SuspendLayout()
        CType(Me.txtNumdoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl29.SuspendLayout()
        CType(Me.mskCPF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl34.SuspendLayout()
        CType(Me.txtCondutor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl33.SuspendLayout()
        CType(Me.cmbRelacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApoiorelacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oficinas1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl42.SuspendLayout()
        CType(Me.txtContatoOficina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl41.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sinistroterceiros1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dteData
        '
        Me.dteData.EditValue = Nothing
        Me.dteData.EnterMoveNextControl = True
        Me.dteData.Location = New System.Drawing.Point(3, 22)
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
        Me.dteData.TabIndex = 52
        '
        'txtObs
        '
        Me.txtObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObs.Location = New System.Drawing.Point(0, 0)
        Me.txtObs.MaxLength = 0
        Me.txtObs.Multiline = True
        Me.txtObs.Name = "txtObs"
        Me.txtObs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObs.Size = New System.Drawing.Size(785, 363)
        Me.txtObs.TabIndex = 6
        '
        'optAPTerceiro
        '
        Me.optAPTerceiro.AutoSize = True
        Me.optAPTerceiro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAPTerceiro.ForeColor = System.Drawing.Color.Blue
        Me.optAPTerceiro.Location = New System.Drawing.Point(10, 50)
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
        Me.optSemIndenizacao.Location = New System.Drawing.Point(10, 71)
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
        Me.optAPSegurado.Location = New System.Drawing.Point(10, 28)
        Me.optAPSegurado.Name = "optAPSegurado"
        Me.optAPSegurado.Size = New System.Drawing.Size(166, 17)
        Me.optAPSegurado.TabIndex = 15
        Me.optAPSegurado.TabStop = True
        Me.optAPSegurado.Text = "Apólice do Segurado Utilizada"
        Me.optAPSegurado.UseVisualStyleBackColor = True
        '
        'optCulpadoIndefinido
        '
        Me.optCulpadoIndefinido.AutoSize = True
        Me.optCulpadoIndefinido.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCulpadoIndefinido.Location = New System.Drawing.Point(151, 23)
        Me.optCulpadoIndefinido.Name = "optCulpadoIndefinido"
        Me.optCulpadoIndefinido.Size = New System.Drawing.Size(73, 17)
        Me.optCulpadoIndefinido.TabIndex = 13
        Me.optCulpadoIndefinido.TabStop = True
        Me.optCulpadoIndefinido.Text = "Indefinido"
        Me.optCulpadoIndefinido.UseVisualStyleBackColor = True
        '
        'optCulpadoTerceiro
        '
        Me.optCulpadoTerceiro.AutoSize = True
        Me.optCulpadoTerceiro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCulpadoTerceiro.Location = New System.Drawing.Point(80, 23)
        Me.optCulpadoTerceiro.Name = "optCulpadoTerceiro"
        Me.optCulpadoTerceiro.Size = New System.Drawing.Size(64, 17)
        Me.optCulpadoTerceiro.TabIndex = 12
        Me.optCulpadoTerceiro.TabStop = True
        Me.optCulpadoTerceiro.Text = "Terceiro"
        Me.optCulpadoTerceiro.UseVisualStyleBackColor = True
        '
        'optCulpadoSegurado
        '
        Me.optCulpadoSegurado.AutoSize = True
        Me.optCulpadoSegurado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCulpadoSegurado.Location = New System.Drawing.Point(6, 23)
        Me.optCulpadoSegurado.Name = "optCulpadoSegurado"
        Me.optCulpadoSegurado.Size = New System.Drawing.Size(71, 17)
        Me.optCulpadoSegurado.TabIndex = 11
        Me.optCulpadoSegurado.TabStop = True
        Me.optCulpadoSegurado.Text = "Segurado"
        Me.optCulpadoSegurado.UseVisualStyleBackColor = True
        '
        'optGuinchoParticular
        '
        Me.optGuinchoParticular.AutoSize = True
        Me.optGuinchoParticular.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGuinchoParticular.Location = New System.Drawing.Point(151, 23)
        Me.optGuinchoParticular.Name = "optGuinchoParticular"
        Me.optGuinchoParticular.Size = New System.Drawing.Size(93, 17)
        Me.optGuinchoParticular.TabIndex = 17
        Me.optGuinchoParticular.TabStop = True
        Me.optGuinchoParticular.Text = "Sim, particular"
        Me.optGuinchoParticular.UseVisualStyleBackColor = True
        '
        'optGuinchoCia
        '
        Me.optGuinchoCia.AutoSize = True
        Me.optGuinchoCia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGuinchoCia.Location = New System.Drawing.Point(56, 23)
        Me.optGuinchoCia.Name = "optGuinchoCia"
        Me.optGuinchoCia.Size = New System.Drawing.Size(89, 17)
        Me.optGuinchoCia.TabIndex = 16
        Me.optGuinchoCia.TabStop = True
        Me.optGuinchoCia.Text = "Sim, pela CIA"
        Me.optGuinchoCia.UseVisualStyleBackColor = True
        '
        'optGuinchoNao
        '
        Me.optGuinchoNao.AutoSize = True
        Me.optGuinchoNao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGuinchoNao.Location = New System.Drawing.Point(6, 23)
        Me.optGuinchoNao.Name = "optGuinchoNao"
        Me.optGuinchoNao.Size = New System.Drawing.Size(44, 17)
        Me.optGuinchoNao.TabIndex = 15
        Me.optGuinchoNao.TabStop = True
        Me.optGuinchoNao.Text = "Não"
        Me.optGuinchoNao.UseVisualStyleBackColor = True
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
        Me.timeSinistro.TabIndex = 54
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
        Me.dteAviso.TabIndex = 39
        '
        'cmbOficinas
        '
        Me.cmbOficinas.Location = New System.Drawing.Point(5, 30)
        Me.cmbOficinas.Name = "cmbOficinas"
        Me.cmbOficinas.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbOficinas.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbOficinas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOficinas.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("nomeoficina", "Nome da Oficina", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.cmbOficinas.Properties.DataSource = Me.OficinassinistroBindingSource
        Me.cmbOficinas.Properties.DisplayMember = "nomeoficina"
        Me.cmbOficinas.Properties.ValueMember = "chaveoficina"
        Me.cmbOficinas.Size = New System.Drawing.Size(352, 20)
        Me.cmbOficinas.TabIndex = 402
        '
        'OficinassinistroBindingSource
        '
        Me.OficinassinistroBindingSource.DataMember = "oficinas_sinistro"
        Me.OficinassinistroBindingSource.DataSource = Me.DsSinistro
        '
        'DsSinistro
        '
        Me.DsSinistro.DataSetName = "dsSinistro"
        Me.DsSinistro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dteNascimento
        '
        Me.dteNascimento.EditValue = Nothing
        Me.dteNascimento.EnterMoveNextControl = True
        Me.dteNascimento.Location = New System.Drawing.Point(4, 24)
        Me.dteNascimento.Name = "dteNascimento"
        Me.dteNascimento.Properties.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteNascimento.Properties.Appearance.Options.UseFont = True
        Me.dteNascimento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteNascimento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteNascimento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteNascimento.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteNascimento.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteNascimento.Size = New System.Drawing.Size(97, 20)
        Me.dteNascimento.TabIndex = 215
        '
        'optMasculino
        '
        Me.optMasculino.AutoSize = True
        Me.optMasculino.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMasculino.Location = New System.Drawing.Point(6, 23)
        Me.optMasculino.Name = "optMasculino"
        Me.optMasculino.Size = New System.Drawing.Size(71, 17)
        Me.optMasculino.TabIndex = 31
        Me.optMasculino.Text = "Masculino"
        Me.optMasculino.UseVisualStyleBackColor = True
        '
        'optFeminino
        '
        Me.optFeminino.AutoSize = True
        Me.optFeminino.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFeminino.Location = New System.Drawing.Point(89, 23)
        Me.optFeminino.Name = "optFeminino"
        Me.optFeminino.Size = New System.Drawing.Size(67, 17)
        Me.optFeminino.TabIndex = 32
        Me.optFeminino.Text = "Feminino"
        Me.optFeminino.UseVisualStyleBackColor = True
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
        Me.fraItem.TabIndex = 202
        Me.fraItem.Text = "segurado"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl11)
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Controls.Add(Me.GroupControl8)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(2, 64)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(790, 39)
        Me.PanelControl2.TabIndex = 1
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.lblChassi)
        Me.GroupControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl11.Location = New System.Drawing.Point(590, 2)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(198, 35)
        Me.GroupControl11.TabIndex = 4
        Me.GroupControl11.Text = "Chassi"
        '
        'lblChassi
        '
        Me.lblChassi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChassi.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChassi.ForeColor = System.Drawing.Color.Navy
        Me.lblChassi.Location = New System.Drawing.Point(2, 20)
        Me.lblChassi.Name = "lblChassi"
        Me.lblChassi.Size = New System.Drawing.Size(194, 13)
        Me.lblChassi.TabIndex = 1
        Me.lblChassi.Text = "lblChassi"
        Me.lblChassi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.lblPlaca)
        Me.GroupControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl10.Location = New System.Drawing.Point(484, 2)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(106, 35)
        Me.GroupControl10.TabIndex = 3
        Me.GroupControl10.Text = "Placa"
        '
        'lblPlaca
        '
        Me.lblPlaca.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlaca.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaca.ForeColor = System.Drawing.Color.Navy
        Me.lblPlaca.Location = New System.Drawing.Point(2, 20)
        Me.lblPlaca.Name = "lblPlaca"
        Me.lblPlaca.Size = New System.Drawing.Size(102, 13)
        Me.lblPlaca.TabIndex = 1
        Me.lblPlaca.Text = "lblPlaca"
        Me.lblPlaca.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.lblVeiculo)
        Me.GroupControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl9.Location = New System.Drawing.Point(124, 2)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(360, 35)
        Me.GroupControl9.TabIndex = 2
        Me.GroupControl9.Text = "Veículo Segurado"
        '
        'lblVeiculo
        '
        Me.lblVeiculo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVeiculo.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVeiculo.ForeColor = System.Drawing.Color.Navy
        Me.lblVeiculo.Location = New System.Drawing.Point(2, 20)
        Me.lblVeiculo.Name = "lblVeiculo"
        Me.lblVeiculo.Size = New System.Drawing.Size(356, 13)
        Me.lblVeiculo.TabIndex = 0
        Me.lblVeiculo.Text = "lblVeiculo"
        Me.lblVeiculo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.lblFranquia)
        Me.GroupControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl8.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(122, 35)
        Me.GroupControl8.TabIndex = 1
        Me.GroupControl8.Text = "Franquia"
        '
        'lblFranquia
        '
        Me.lblFranquia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFranquia.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFranquia.ForeColor = System.Drawing.Color.Navy
        Me.lblFranquia.Location = New System.Drawing.Point(2, 20)
        Me.lblFranquia.Name = "lblFranquia"
        Me.lblFranquia.Size = New System.Drawing.Size(118, 13)
        Me.lblFranquia.TabIndex = 0
        Me.lblFranquia.Text = "lblFranquia"
        Me.lblFranquia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl7)
        Me.PanelControl1.Controls.Add(Me.GroupControl6)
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
        Me.GroupControl7.Location = New System.Drawing.Point(590, 2)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(198, 35)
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
        Me.lblSeguradora.Size = New System.Drawing.Size(194, 13)
        Me.lblSeguradora.TabIndex = 2
        Me.lblSeguradora.Text = "lblSeguradora"
        Me.lblSeguradora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.lblBonus)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl6.Location = New System.Drawing.Point(532, 2)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(58, 35)
        Me.GroupControl6.TabIndex = 5
        Me.GroupControl6.Text = "Bônus"
        '
        'lblBonus
        '
        Me.lblBonus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBonus.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBonus.ForeColor = System.Drawing.Color.Navy
        Me.lblBonus.Location = New System.Drawing.Point(2, 20)
        Me.lblBonus.Name = "lblBonus"
        Me.lblBonus.Size = New System.Drawing.Size(54, 13)
        Me.lblBonus.TabIndex = 2
        Me.lblBonus.Text = "lblBonus"
        Me.lblBonus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.lblItem)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl5.Location = New System.Drawing.Point(484, 2)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(48, 35)
        Me.GroupControl5.TabIndex = 4
        Me.GroupControl5.Text = "Mod."
        '
        'lblItem
        '
        Me.lblItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem.ForeColor = System.Drawing.Color.Navy
        Me.lblItem.Location = New System.Drawing.Point(2, 20)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(44, 13)
        Me.lblItem.TabIndex = 1
        Me.lblItem.Text = "lblItem"
        Me.lblItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.lblEndosso)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl4.Location = New System.Drawing.Point(412, 2)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(72, 35)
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
        Me.lblEndosso.Size = New System.Drawing.Size(68, 13)
        Me.lblEndosso.TabIndex = 2
        Me.lblEndosso.Text = "lblEndosso"
        Me.lblEndosso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblApolice)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(228, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(184, 35)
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
        Me.lblApolice.Size = New System.Drawing.Size(180, 13)
        Me.lblApolice.TabIndex = 1
        Me.lblApolice.Text = "lblApolice"
        Me.lblApolice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblProposta)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(116, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(112, 35)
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
        Me.lblProposta.Size = New System.Drawing.Size(108, 13)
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
        Me.GroupControl1.Size = New System.Drawing.Size(114, 35)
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
        Me.lblVigencia.Size = New System.Drawing.Size(110, 13)
        Me.lblVigencia.TabIndex = 0
        Me.lblVigencia.Text = "lblVigencia"
        Me.lblVigencia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pctHelp
        '
        Me.pctHelp.Location = New System.Drawing.Point(16, 55)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(49, 40)
        Me.pctHelp.TabIndex = 44
        Me.pctHelp.TabStop = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 105)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(794, 411)
        Me.XtraTabControl1.TabIndex = 74
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage5, Me.XtraTabPage4, Me.XtraTabPage6})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.GroupControl25)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(788, 386)
        Me.XtraTabPage1.Text = "Sinistro"
        '
        'GroupControl25
        '
        Me.GroupControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.Appearance.Options.UseFont = True
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl25.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl25.Controls.Add(Me.txtDescricaoSinistro)
        Me.GroupControl25.Controls.Add(Me.GroupControl26)
        Me.GroupControl25.Controls.Add(Me.GroupControl24)
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl25.Location = New System.Drawing.Point(0, 92)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(788, 294)
        Me.GroupControl25.TabIndex = 2
        Me.GroupControl25.Text = "Croqui das avarias"
        '
        'txtDescricaoSinistro
        '
        Me.txtDescricaoSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricaoSinistro.Location = New System.Drawing.Point(2, 99)
        Me.txtDescricaoSinistro.Name = "txtDescricaoSinistro"
        Me.txtDescricaoSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescricaoSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescricaoSinistro.Size = New System.Drawing.Size(784, 193)
        Me.txtDescricaoSinistro.TabIndex = 3
        '
        'GroupControl26
        '
        Me.GroupControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.Appearance.Options.UseFont = True
        Me.GroupControl26.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl26.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl26.AppearanceCaption.Options.UseFont = True
        Me.GroupControl26.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl26.Controls.Add(Me.txtDanosSinistro)
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl26.Location = New System.Drawing.Point(2, 60)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(784, 39)
        Me.GroupControl26.TabIndex = 2
        Me.GroupControl26.Text = "Descrição dos danos"
        '
        'txtDanosSinistro
        '
        Me.txtDanosSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDanosSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtDanosSinistro.Name = "txtDanosSinistro"
        Me.txtDanosSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDanosSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDanosSinistro.Size = New System.Drawing.Size(780, 17)
        Me.txtDanosSinistro.TabIndex = 2
        '
        'GroupControl24
        '
        Me.GroupControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.Appearance.Options.UseFont = True
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl24.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl24.Controls.Add(Me.txtLocalSinistro)
        Me.GroupControl24.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl24.Location = New System.Drawing.Point(2, 20)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(784, 40)
        Me.GroupControl24.TabIndex = 1
        Me.GroupControl24.Text = "Local do sinistro"
        '
        'txtLocalSinistro
        '
        Me.txtLocalSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLocalSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtLocalSinistro.Name = "txtLocalSinistro"
        Me.txtLocalSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLocalSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLocalSinistro.Size = New System.Drawing.Size(780, 18)
        Me.txtLocalSinistro.TabIndex = 3
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.PanelControl9)
        Me.PanelControl7.Controls.Add(Me.PanelControl6)
        Me.PanelControl7.Controls.Add(Me.PanelControl5)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 45)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(788, 47)
        Me.PanelControl7.TabIndex = 1
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl21)
        Me.PanelControl9.Controls.Add(Me.PanelControl8)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl9.Location = New System.Drawing.Point(426, 2)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(206, 43)
        Me.PanelControl9.TabIndex = 19
        '
        'GroupControl21
        '
        Me.GroupControl21.Appearance.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl21.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Near
        Me.GroupControl21.Controls.Add(Me.PanelControl8)
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl21.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(202, 39)
        Me.GroupControl21.TabIndex = 20
        Me.GroupControl21.Text = "Hora do sinistro"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl23)
        Me.PanelControl8.Controls.Add(Me.GroupControl22)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl8.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(198, 17)
        Me.PanelControl8.TabIndex = 19
        '
        'GroupControl23
        '
        Me.GroupControl23.Controls.Add(Me.optGuinchoParticular)
        Me.GroupControl23.Controls.Add(Me.optGuinchoNao)
        Me.GroupControl23.Controls.Add(Me.optGuinchoCia)
        Me.GroupControl23.Controls.Add(Me.timeSinistro)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl23.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.ShowCaption = False
        Me.GroupControl23.Size = New System.Drawing.Size(130, 17)
        Me.GroupControl23.TabIndex = 23
        Me.GroupControl23.Text = "GroupControl23"
        '
        'GroupControl22
        '
        Me.GroupControl22.Controls.Add(Me.optCulpadoTerceiro)
        Me.GroupControl22.Controls.Add(Me.optCulpadoIndefinido)
        Me.GroupControl22.Controls.Add(Me.optCulpadoSegurado)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl22.Location = New System.Drawing.Point(130, 0)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.ShowCaption = False
        Me.GroupControl22.Size = New System.Drawing.Size(68, 17)
        Me.GroupControl22.TabIndex = 24
        Me.GroupControl22.Text = "GroupControl22"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl20)
        Me.PanelControl6.Controls.Add(Me.GroupControl19)
        Me.PanelControl6.Controls.Add(Me.GroupControl18)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl6.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(424, 43)
        Me.PanelControl6.TabIndex = 17
        '
        'GroupControl20
        '
        Me.GroupControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.Appearance.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl20.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl20.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl20.Controls.Add(Me.txtLocalBO)
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl20.Location = New System.Drawing.Point(107, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(97, 39)
        Me.GroupControl20.TabIndex = 19
        Me.GroupControl20.Text = "Local"
        '
        'txtLocalBO
        '
        Me.txtLocalBO.EnterMoveNextControl = True
        Me.txtLocalBO.Location = New System.Drawing.Point(2, 18)
        Me.txtLocalBO.Name = "txtLocalBO"
        Me.txtLocalBO.Size = New System.Drawing.Size(93, 20)
        Me.txtLocalBO.TabIndex = 7
        '
        'GroupControl19
        '
        Me.GroupControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.Appearance.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl19.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl19.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl19.Controls.Add(Me.txtNumeroBO)
        Me.GroupControl19.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl19.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(105, 39)
        Me.GroupControl19.TabIndex = 18
        Me.GroupControl19.Text = "BO"
        '
        'txtNumeroBO
        '
        Me.txtNumeroBO.EnterMoveNextControl = True
        Me.txtNumeroBO.Location = New System.Drawing.Point(2, 18)
        Me.txtNumeroBO.Name = "txtNumeroBO"
        Me.txtNumeroBO.Size = New System.Drawing.Size(101, 20)
        Me.txtNumeroBO.TabIndex = 2
        '
        'GroupControl18
        '
        Me.GroupControl18.Appearance.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl18.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Near
        Me.GroupControl18.Controls.Add(Me.GroupControl17)
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(103, 58)
        Me.GroupControl18.TabIndex = 20
        Me.GroupControl18.Text = "Sinistro"
        '
        'GroupControl17
        '
        Me.GroupControl17.Controls.Add(Me.optGuinchoCia)
        Me.GroupControl17.Controls.Add(Me.optGuinchoNao)
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.ShowCaption = False
        Me.GroupControl17.Size = New System.Drawing.Size(98, 17)
        Me.GroupControl17.TabIndex = 24
        Me.GroupControl17.Text = "GroupControl17"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl16)
        Me.PanelControl5.Controls.Add(Me.GroupControl15)
        Me.PanelControl5.Controls.Add(Me.GroupControl14)
        Me.PanelControl5.Controls.Add(Me.GroupControl13)
        Me.PanelControl5.Controls.Add(Me.GroupControl12)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl5.Location = New System.Drawing.Point(632, 2)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(154, 43)
        Me.PanelControl5.TabIndex = 18
        '
        'GroupControl16
        '
        Me.GroupControl16.Appearance.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl16.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Near
        Me.GroupControl16.Controls.Add(Me.cmbStatus)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl16.Location = New System.Drawing.Point(51, 0)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(94, 40)
        Me.GroupControl16.TabIndex = 22
        Me.GroupControl16.Text = "Status"
        '
        'cmbStatus
        '
        Me.cmbStatus.Location = New System.Drawing.Point(2, 16)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idstatus", "idstatus"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("status", "Status")})
        Me.cmbStatus.Properties.DataSource = Me.ApoiostatussinistroBindingSource
        Me.cmbStatus.Properties.DisplayMember = "status"
        Me.cmbStatus.Properties.ValueMember = "idstatus"
        Me.cmbStatus.Size = New System.Drawing.Size(90, 20)
        Me.cmbStatus.TabIndex = 18
        '
        'ApoiostatussinistroBindingSource
        '
        Me.ApoiostatussinistroBindingSource.DataMember = "apoiostatussinistro"
        Me.ApoiostatussinistroBindingSource.DataSource = Me.DsSinistro
        '
        'GroupControl15
        '
        Me.GroupControl15.Appearance.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl15.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Near
        Me.GroupControl15.Controls.Add(Me.cmbNatureza)
        Me.GroupControl15.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl15.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(51, 40)
        Me.GroupControl15.TabIndex = 21
        Me.GroupControl15.Text = "Sinistro"
        '
        'cmbNatureza
        '
        Me.cmbNatureza.Location = New System.Drawing.Point(2, 16)
        Me.cmbNatureza.Name = "cmbNatureza"
        Me.cmbNatureza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbNatureza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbNatureza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNatureza.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idnatureza", "idnatureza"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("natureza", "Natureza")})
        Me.cmbNatureza.Properties.DataSource = Me.SinistronaturezaBindingSource
        Me.cmbNatureza.Properties.DisplayMember = "natureza"
        Me.cmbNatureza.Properties.ValueMember = "idnatureza"
        Me.cmbNatureza.Size = New System.Drawing.Size(47, 20)
        Me.cmbNatureza.TabIndex = 17
        '
        'SinistronaturezaBindingSource
        '
        Me.SinistronaturezaBindingSource.DataMember = "sinistro_natureza"
        Me.SinistronaturezaBindingSource.DataSource = Me.DsSinistro
        '
        'GroupControl14
        '
        Me.GroupControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.Appearance.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl14.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl14.Controls.Add(Me.txtVistoria)
        Me.GroupControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl14.Location = New System.Drawing.Point(145, 0)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(81, 40)
        Me.GroupControl14.TabIndex = 20
        Me.GroupControl14.Text = "Vistoria"
        '
        'txtVistoria
        '
        Me.txtVistoria.EnterMoveNextControl = True
        Me.txtVistoria.Location = New System.Drawing.Point(2, 16)
        Me.txtVistoria.Name = "txtVistoria"
        Me.txtVistoria.Size = New System.Drawing.Size(77, 20)
        Me.txtVistoria.TabIndex = 2
        '
        'GroupControl13
        '
        Me.GroupControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.Appearance.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl13.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl13.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl13.Controls.Add(Me.txtAviso)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl13.Location = New System.Drawing.Point(226, 0)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(78, 40)
        Me.GroupControl13.TabIndex = 19
        Me.GroupControl13.Text = "Aviso"
        '
        'txtAviso
        '
        Me.txtAviso.EnterMoveNextControl = True
        Me.txtAviso.Location = New System.Drawing.Point(2, 16)
        Me.txtAviso.Name = "txtAviso"
        Me.txtAviso.Size = New System.Drawing.Size(74, 20)
        Me.txtAviso.TabIndex = 1
        '
        'GroupControl12
        '
        Me.GroupControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.Appearance.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl12.Controls.Add(Me.dteAviso)
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl12.Location = New System.Drawing.Point(304, 0)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(101, 40)
        Me.GroupControl12.TabIndex = 18
        Me.GroupControl12.Text = "Data do aviso"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(788, 386)
        Me.XtraTabPage2.Text = "Coberturas"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.CoberturasBindingSource
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(788, 386)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.Views.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'CoberturasBindingSource
        '
        Me.CoberturasBindingSource.DataMember = "coberturas"
        Me.CoberturasBindingSource.DataSource = Me.DsSinistro
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colafetada, Me.coldescr, Me.colvalorsegurado, Me.colfranquia, Me.colprejuizo})
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.FocusLeaveOnTab = True
        Me.GridView1.OptionsBehavior.MoveFocusRowsByArrowKeys = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView1.OptionsMenu.EnableFooterMenu = False
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'colafetada
        '
        Me.colafetada.FieldName = "afetada"
        Me.colafetada.Name = "colafetada"
        Me.colafetada.OptionsColumn.AllowEdit = False
        Me.colafetada.OptionsColumn.AllowFocus = False
        Me.colafetada.OptionsColumn.AllowMove = False
        Me.colafetada.OptionsColumn.AllowSize = False
        Me.colafetada.OptionsColumn.FixedWidth = True
        Me.colafetada.OptionsFilter.AllowAutoFilter = False
        Me.colafetada.OptionsFilter.AllowFilter = False
        Me.colafetada.Visible = True
        '
        'coldescr
        '
        Me.coldescr.Caption = "Descrição"
        Me.coldescr.FieldName = "descr"
        Me.coldescr.Name = "coldescr"
        Me.coldescr.OptionsColumn.AllowEdit = False
        Me.coldescr.OptionsColumn.AllowFocus = False
        Me.coldescr.OptionsColumn.AllowMove = False
        Me.coldescr.OptionsColumn.FixedWidth = True
        Me.coldescr.OptionsFilter.AllowAutoFilter = False
        Me.coldescr.OptionsFilter.AllowFilter = False
        Me.coldescr.Visible = True
        Me.coldescr.Width = 465
        '
        'colvalorsegurado
        '
        Me.colvalorsegurado.Caption = "Val. Segurado"
        Me.colvalorsegurado.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colvalorsegurado.FieldName = "valorsegurado"
        Me.colvalorsegurado.Name = "colvalorsegurado"
        Me.colvalorsegurado.OptionsColumn.AllowEdit = False
        Me.colvalorsegurado.OptionsColumn.AllowFocus = False
        Me.colvalorsegurado.OptionsColumn.AllowMove = False
        Me.colvalorsegurado.OptionsFilter.AllowAutoFilter = False
        Me.colvalorsegurado.OptionsFilter.AllowFilter = False
        Me.colvalorsegurado.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        Me.colvalorsegurado.Visible = True
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colfranquia
        '
        Me.colfranquia.Caption = "Franquia"
        Me.colfranquia.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colfranquia.FieldName = "franquia"
        Me.colfranquia.Name = "colfranquia"
        Me.colfranquia.OptionsColumn.AllowEdit = False
        Me.colfranquia.OptionsColumn.AllowFocus = False
        Me.colfranquia.OptionsColumn.AllowMove = False
        Me.colfranquia.OptionsColumn.FixedWidth = True
        Me.colfranquia.OptionsFilter.AllowAutoFilter = False
        Me.colfranquia.OptionsFilter.AllowFilter = False
        Me.colfranquia.Visible = True
        '
        'colprejuizo
        '
        Me.colprejuizo.Caption = "Prejuízo"
        Me.colprejuizo.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colprejuizo.FieldName = "prejuizo"
        Me.colprejuizo.Name = "colprejuizo"
        Me.colprejuizo.OptionsColumn.AllowEdit = False
        Me.colprejuizo.OptionsColumn.AllowFocus = False
        Me.colprejuizo.OptionsColumn.AllowMove = False
        Me.colprejuizo.OptionsColumn.FixedWidth = True
        Me.colprejuizo.OptionsFilter.AllowAutoFilter = False
        Me.colprejuizo.OptionsFilter.AllowFilter = False
        Me.colprejuizo.Visible = True
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage3.Controls.Add(Me.GroupControl40)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl13)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(788, 386)
        Me.XtraTabPage3.Text = "Condutor"
        '
        'GroupControl40
        '
        Me.GroupControl40.Controls.Add(Me.GridControl3)
        Me.GroupControl40.Controls.Add(Me.PanelControl15)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl40.Location = New System.Drawing.Point(0, 49)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(788, 337)
        Me.GroupControl40.TabIndex = 1
        Me.GroupControl40.Text = "Endereços"
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.EnderecosclienteBindingSource
        '
        '
        '
        Me.GridControl3.EmbeddedNavigator.Name = ""
        Me.GridControl3.Location = New System.Drawing.Point(2, 20)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit1})
        Me.GridControl3.Size = New System.Drawing.Size(784, 275)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.Views.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'EnderecosclienteBindingSource
        '
        Me.EnderecosclienteBindingSource.DataMember = "enderecoscliente"
        Me.EnderecosclienteBindingSource.DataSource = Me.DsetCliente
        '
        'DsetCliente
        '
        Me.DsetCliente.DataSetName = "dsetCliente"
        Me.DsetCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTIPOENDERECO, Me.GridColumn1})
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.FocusLeaveOnTab = True
        Me.GridView4.OptionsBehavior.MoveFocusRowsByArrowKeys = False
        Me.GridView4.OptionsCustomization.AllowGroup = False
        Me.GridView4.OptionsCustomization.AllowSort = False
        Me.GridView4.OptionsMenu.EnableColumnMenu = False
        Me.GridView4.OptionsMenu.EnableFooterMenu = False
        Me.GridView4.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colTIPOENDERECO
        '
        Me.colTIPOENDERECO.FieldName = "TIPOENDERECO"
        Me.colTIPOENDERECO.Name = "colTIPOENDERECO"
        Me.colTIPOENDERECO.OptionsColumn.AllowEdit = False
        Me.colTIPOENDERECO.OptionsColumn.AllowFocus = False
        Me.colTIPOENDERECO.OptionsColumn.AllowMove = False
        Me.colTIPOENDERECO.OptionsFilter.AllowAutoFilter = False
        Me.colTIPOENDERECO.OptionsFilter.AllowFilter = False
        Me.colTIPOENDERECO.Visible = True
        Me.colTIPOENDERECO.VisibleIndex = 0
        Me.colTIPOENDERECO.Width = 236
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Cliente"
        Me.GridColumn1.FieldName = "ENDERECOCOMPLETO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 537
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.MaxLength = 255
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        Me.RepositoryItemMemoEdit1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoWidth = True
        Me.RepositoryItemCheckEdit1.Caption = "Principal"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.cmdEndCliente)
        Me.PanelControl15.Controls.Add(Me.cmdAlterarEndereco)
        Me.PanelControl15.Controls.Add(Me.cmdExcluirEndereco)
        Me.PanelControl15.Controls.Add(Me.cmdIncluirEndereco)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl15.Location = New System.Drawing.Point(2, 295)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(784, 40)
        Me.PanelControl15.TabIndex = 2
        '
        'cmdEndCliente
        '
        Me.cmdEndCliente.ImageIndex = 16
        Me.cmdEndCliente.Location = New System.Drawing.Point(4, 8)
        Me.cmdEndCliente.Name = "cmdEndCliente"
        Me.cmdEndCliente.Size = New System.Drawing.Size(120, 23)
        Me.cmdEndCliente.TabIndex = 2
        Me.cmdEndCliente.Text = "Copiar Endereços"
        '
        'cmdAlterarEndereco
        '
        Me.cmdAlterarEndereco.ImageIndex = 8
        Me.cmdAlterarEndereco.Location = New System.Drawing.Point(262, 8)
        Me.cmdAlterarEndereco.Name = "cmdAlterarEndereco"
        Me.cmdAlterarEndereco.Size = New System.Drawing.Size(120, 23)
        Me.cmdAlterarEndereco.TabIndex = 1
        Me.cmdAlterarEndereco.Text = "Alterar"
        '
        'cmdExcluirEndereco
        '
        Me.cmdExcluirEndereco.ImageIndex = 3
        Me.cmdExcluirEndereco.Location = New System.Drawing.Point(133, 8)
        Me.cmdExcluirEndereco.Name = "cmdExcluirEndereco"
        Me.cmdExcluirEndereco.Size = New System.Drawing.Size(120, 23)
        Me.cmdExcluirEndereco.TabIndex = 0
        Me.cmdExcluirEndereco.Text = "Excluir"
        '
        'cmdIncluirEndereco
        '
        Me.cmdIncluirEndereco.ImageIndex = 14
        Me.cmdIncluirEndereco.Location = New System.Drawing.Point(391, 8)
        Me.cmdIncluirEndereco.Name = "cmdIncluirEndereco"
        Me.cmdIncluirEndereco.Size = New System.Drawing.Size(120, 23)
        Me.cmdIncluirEndereco.TabIndex = 1
        Me.cmdIncluirEndereco.Text = "Incluir"
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.PanelControl14)
        Me.PanelControl13.Controls.Add(Me.PanelControl12)
        Me.PanelControl13.Controls.Add(Me.PanelControl11)
        Me.PanelControl13.Controls.Add(Me.PanelControl10)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(788, 49)
        Me.PanelControl13.TabIndex = 0
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.GroupControl27)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl14.Location = New System.Drawing.Point(505, 2)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(100, 45)
        Me.PanelControl14.TabIndex = 19
        '
        'GroupControl27
        '
        Me.GroupControl27.Controls.Add(Me.txtFonesCondutor)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl27.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(96, 41)
        Me.GroupControl27.TabIndex = 18
        Me.GroupControl27.Text = "Fones"
        '
        'txtFonesCondutor
        '
        Me.txtFonesCondutor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFonesCondutor.EnterMoveNextControl = True
        Me.txtFonesCondutor.Location = New System.Drawing.Point(2, 18)
        Me.txtFonesCondutor.Name = "txtFonesCondutor"
        Me.txtFonesCondutor.Size = New System.Drawing.Size(92, 20)
        Me.txtFonesCondutor.TabIndex = 1
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.GroupControl28)
        Me.PanelControl12.Controls.Add(Me.GroupControl39)
        Me.PanelControl12.Controls.Add(Me.GroupControl38)
        Me.PanelControl12.Controls.Add(Me.GroupControl37)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl12.Location = New System.Drawing.Point(285, 2)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(220, 45)
        Me.PanelControl12.TabIndex = 18
        '
        'GroupControl28
        '
        Me.GroupControl28.Controls.Add(Me.cmdProprio)
        Me.GroupControl28.Controls.Add(Me.cmdCondutores)
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl28.Location = New System.Drawing.Point(90, 2)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(128, 41)
        Me.GroupControl28.TabIndex = 23
        Me.GroupControl28.Text = "Pesquisa"
        '
        'GroupControl39
        '
        Me.GroupControl39.Controls.Add(Me.txtCategoria)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(67, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(61, 41)
        Me.GroupControl39.TabIndex = 17
        Me.GroupControl39.Text = "Cat."
        '
        'txtCategoria
        '
        Me.txtCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCategoria.EnterMoveNextControl = True
        Me.txtCategoria.Location = New System.Drawing.Point(2, 18)
        Me.txtCategoria.Name = "txtCategoria"
        Me.txtCategoria.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCategoria.Size = New System.Drawing.Size(57, 20)
        Me.txtCategoria.TabIndex = 3
        '
        'GroupControl38
        '
        Me.GroupControl38.Controls.Add(Me.dteCNH)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(0, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(67, 41)
        Me.GroupControl38.TabIndex = 14
        Me.GroupControl38.Text = "Vencimento"
        '
        'dteCNH
        '
        Me.dteCNH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dteCNH.EditValue = Nothing
        Me.dteCNH.EnterMoveNextControl = True
        Me.dteCNH.Location = New System.Drawing.Point(2, 18)
        Me.dteCNH.Name = "dteCNH"
        Me.dteCNH.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteCNH.Properties.Appearance.Options.UseBackColor = True
        Me.dteCNH.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteCNH.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteCNH.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteCNH.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteCNH.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteCNH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteCNH.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteCNH.Size = New System.Drawing.Size(63, 20)
        Me.dteCNH.TabIndex = 2
        '
        'GroupControl37
        '
        Me.GroupControl37.Controls.Add(Me.txtCNH)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl37.Location = New System.Drawing.Point(128, 2)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(92, 41)
        Me.GroupControl37.TabIndex = 13
        Me.GroupControl37.Text = "CNH"
        '
        'txtCNH
        '
        Me.txtCNH.EnterMoveNextControl = True
        Me.txtCNH.Location = New System.Drawing.Point(2, 14)
        Me.txtCNH.Name = "txtCNH"
        Me.txtCNH.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNH.Size = New System.Drawing.Size(88, 20)
        Me.txtCNH.TabIndex = 1
        '
        'cmdProprio
        '
        Me.cmdProprio.ImageIndex = 16
        Me.cmdProprio.Location = New System.Drawing.Point(7, 14)
        Me.cmdProprio.Name = "cmdProprio"
        Me.cmdProprio.Size = New System.Drawing.Size(113, 23)
        Me.cmdProprio.TabIndex = 2
        Me.cmdProprio.Text = "Proprietário"
        '
        'cmdCondutores
        '
        Me.cmdCondutores.ImageIndex = 16
        Me.cmdCondutores.Location = New System.Drawing.Point(7, 14)
        Me.cmdCondutores.Name = "cmdCondutores"
        Me.cmdCondutores.Size = New System.Drawing.Size(113, 23)
        Me.cmdCondutores.TabIndex = 2
        Me.cmdCondutores.Text = "Condutor"
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.GroupControl36)
        Me.PanelControl11.Controls.Add(Me.GroupControl35)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl11.Location = New System.Drawing.Point(97, 2)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(188, 45)
        Me.PanelControl11.TabIndex = 17
        '
        'GroupControl36
        '
        Me.GroupControl36.Controls.Add(Me.cmbEcivil)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl36.Location = New System.Drawing.Point(122, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(64, 41)
        Me.GroupControl36.TabIndex = 16
        Me.GroupControl36.Text = "Est. Civil"
        '
        'cmbEcivil
        '
        Me.cmbEcivil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEcivil.Location = New System.Drawing.Point(2, 18)
        Me.cmbEcivil.Name = "cmbEcivil"
        Me.cmbEcivil.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbEcivil.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbEcivil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEcivil.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("idestadocivil", "idestadocivil"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("estadocivil", "Estado Civil")})
        Me.cmbEcivil.Properties.DataSource = Me.ApoioecivilBindingSource
        Me.cmbEcivil.Properties.DisplayMember = "estadocivil"
        Me.cmbEcivil.Properties.ValueMember = "idestadocivil"
        Me.cmbEcivil.Size = New System.Drawing.Size(60, 20)
        Me.cmbEcivil.TabIndex = 16
        '
        'ApoioecivilBindingSource
        '
        Me.ApoioecivilBindingSource.DataMember = "apoioecivil"
        Me.ApoioecivilBindingSource.DataSource = Me.DsetApoio
        '
        'DsetApoio
        '
        Me.DsetApoio.DataSetName = "dsetApoio"
        Me.DsetApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupControl35
        '
        Me.GroupControl35.Controls.Add(Me.GroupControl32)
        Me.GroupControl35.Controls.Add(Me.GroupControl31)
        Me.GroupControl35.Controls.Add(Me.GroupControl30)
        Me.GroupControl35.Controls.Add(Me.GroupControl29)
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl35.Location = New System.Drawing.Point(0, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(122, 41)
        Me.GroupControl35.TabIndex = 15
        Me.GroupControl35.Text = "Pessoa Física"
        '
        'GroupControl32
        '
        Me.GroupControl32.Controls.Add(Me.dteEmissaoRG)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(207, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(67, 39)
        Me.GroupControl32.TabIndex = 22
        Me.GroupControl32.Text = "Emissão"
        '
        'dteEmissaoRG
        '
        Me.dteEmissaoRG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dteEmissaoRG.EditValue = Nothing
        Me.dteEmissaoRG.EnterMoveNextControl = True
        Me.dteEmissaoRG.Location = New System.Drawing.Point(2, 18)
        Me.dteEmissaoRG.Name = "dteEmissaoRG"
        Me.dteEmissaoRG.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteEmissaoRG.Properties.Appearance.Options.UseBackColor = True
        Me.dteEmissaoRG.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteEmissaoRG.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteEmissaoRG.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteEmissaoRG.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteEmissaoRG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteEmissaoRG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteEmissaoRG.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteEmissaoRG.Size = New System.Drawing.Size(63, 20)
        Me.dteEmissaoRG.TabIndex = 3
        '
        'GroupControl31
        '
        Me.GroupControl31.Controls.Add(Me.txtOrgaodoc)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(124, 2)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(83, 39)
        Me.GroupControl31.TabIndex = 19
        Me.GroupControl31.Text = "Org. Doc."
        '
        'txtOrgaodoc
        '
        Me.txtOrgaodoc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOrgaodoc.EnterMoveNextControl = True
        Me.txtOrgaodoc.Location = New System.Drawing.Point(2, 18)
        Me.txtOrgaodoc.Name = "txtOrgaodoc"
        Me.txtOrgaodoc.Size = New System.Drawing.Size(79, 20)
        Me.txtOrgaodoc.TabIndex = 2
        '
        'GroupControl30
        '
        Me.GroupControl30.Controls.Add(Me.txtNumdoc)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(65, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(59, 39)
        Me.GroupControl30.TabIndex = 20
        Me.GroupControl30.Text = "RG"
        '
        'txtNumdoc
        '
        Me.txtNumdoc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumdoc.EnterMoveNextControl = True
        Me.txtNumdoc.Location = New System.Drawing.Point(2, 18)
        Me.txtNumdoc.Name = "txtNumdoc"
        Me.txtNumdoc.Size = New System.Drawing.Size(55, 20)
        Me.txtNumdoc.TabIndex = 1
        '
        'GroupControl29
        '
        Me.GroupControl29.Controls.Add(Me.mskCPF)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(63, 39)
        Me.GroupControl29.TabIndex = 18
        Me.GroupControl29.Text = "CPF"
        '
        'mskCPF
        '
        Me.mskCPF.EnterMoveNextControl = True
        Me.mskCPF.Location = New System.Drawing.Point(2, 18)
        Me.mskCPF.Name = "mskCPF"
        Me.mskCPF.Size = New System.Drawing.Size(59, 20)
        Me.mskCPF.TabIndex = 1
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.GroupControl34)
        Me.PanelControl10.Controls.Add(Me.GroupControl33)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl10.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(95, 45)
        Me.PanelControl10.TabIndex = 16
        '
        'GroupControl34
        '
        Me.GroupControl34.Controls.Add(Me.txtCondutor)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl34.Location = New System.Drawing.Point(51, 2)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(40, 41)
        Me.GroupControl34.TabIndex = 15
        Me.GroupControl34.Text = "Sigla"
        '
        'txtCondutor
        '
        Me.txtCondutor.EnterMoveNextControl = True
        Me.txtCondutor.Location = New System.Drawing.Point(2, 14)
        Me.txtCondutor.Name = "txtCondutor"
        Me.txtCondutor.Size = New System.Drawing.Size(36, 20)
        Me.txtCondutor.TabIndex = 4
        '
        'GroupControl33
        '
        Me.GroupControl33.Controls.Add(Me.cmbRelacao)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(0, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(51, 41)
        Me.GroupControl33.TabIndex = 14
        Me.GroupControl33.Text = "Relação"
        '
        'cmbRelacao
        '
        Me.cmbRelacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbRelacao.Location = New System.Drawing.Point(2, 18)
        Me.cmbRelacao.Name = "cmbRelacao"
        Me.cmbRelacao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbRelacao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbRelacao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRelacao.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("chaverelacao", "chaverelacao"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("sigla", "Sigla", 33, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("relacao", "Relação", 90, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Far)})
        Me.cmbRelacao.Properties.DataSource = Me.ApoiorelacaoBindingSource
        Me.cmbRelacao.Properties.DisplayMember = "relacao"
        Me.cmbRelacao.Properties.ValueMember = "chaverelacao"
        Me.cmbRelacao.Size = New System.Drawing.Size(47, 20)
        Me.cmbRelacao.TabIndex = 16
        '
        'ApoiorelacaoBindingSource
        '
        Me.ApoiorelacaoBindingSource.DataMember = "apoiorelacao"
        Me.ApoiorelacaoBindingSource.DataSource = Me.DsetApoio
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage5.Controls.Add(Me.VGridControl1)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl16)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(788, 386)
        Me.XtraTabPage5.Text = "Oficinas"
        '
        'VGridControl1
        '
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridControl1.Location = New System.Drawing.Point(0, 42)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.Nome, Me.rowtipologradouro, Me.rowlogradouro, Me.rownumero, Me.rowcomplemento, Me.rowbairro, Me.rowcidade, Me.rowestado, Me.rowcep, Me.rowcontato, Me.rowfones, Me.rowemail, Me.rowobs})
        Me.VGridControl1.Size = New System.Drawing.Size(788, 344)
        Me.VGridControl1.TabIndex = 0
        '
        'Oficinas1BindingSource
        '
        Me.Oficinas1BindingSource.DataMember = "oficinas1"
        Me.Oficinas1BindingSource.DataSource = Me.DsSinistro
        '
        'Nome
        '
        Me.Nome.Height = 18
        Me.Nome.Name = "Nome"
        Me.Nome.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowtipologradouro
        '
        Me.rowtipologradouro.Height = 18
        Me.rowtipologradouro.Name = "rowtipologradouro"
        Me.rowtipologradouro.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowlogradouro
        '
        Me.rowlogradouro.Height = 18
        Me.rowlogradouro.Name = "rowlogradouro"
        Me.rowlogradouro.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rownumero
        '
        Me.rownumero.Height = 18
        Me.rownumero.Name = "rownumero"
        Me.rownumero.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowcomplemento
        '
        Me.rowcomplemento.Height = 18
        Me.rowcomplemento.Name = "rowcomplemento"
        Me.rowcomplemento.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowbairro
        '
        Me.rowbairro.Height = 18
        Me.rowbairro.Name = "rowbairro"
        Me.rowbairro.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowcidade
        '
        Me.rowcidade.Height = 18
        Me.rowcidade.Name = "rowcidade"
        Me.rowcidade.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowestado
        '
        Me.rowestado.Height = 18
        Me.rowestado.Name = "rowestado"
        Me.rowestado.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowcep
        '
        Me.rowcep.Height = 18
        Me.rowcep.Name = "rowcep"
        Me.rowcep.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowcontato
        '
        Me.rowcontato.Height = 18
        Me.rowcontato.Name = "rowcontato"
        Me.rowcontato.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowfones
        '
        Me.rowfones.Height = 18
        Me.rowfones.Name = "rowfones"
        Me.rowfones.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowemail
        '
        Me.rowemail.Height = 18
        Me.rowemail.Name = "rowemail"
        Me.rowemail.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'rowobs
        '
        Me.rowobs.Height = 18
        Me.rowobs.Name = "rowobs"
        Me.rowobs.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.GroupControl42)
        Me.PanelControl16.Controls.Add(Me.GroupControl41)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(788, 42)
        Me.PanelControl16.TabIndex = 1
        '
        'GroupControl42
        '
        Me.GroupControl42.Controls.Add(Me.txtContatoOficina)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl42.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(628, 38)
        Me.GroupControl42.TabIndex = 1
        Me.GroupControl42.Text = "Contato "
        '
        'txtContatoOficina
        '
        Me.txtContatoOficina.EnterMoveNextControl = True
        Me.txtContatoOficina.Location = New System.Drawing.Point(5, 14)
        Me.txtContatoOficina.Name = "txtContatoOficina"
        Me.txtContatoOficina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtContatoOficina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtContatoOficina.Properties.ReadOnly = True
        Me.txtContatoOficina.Size = New System.Drawing.Size(618, 20)
        Me.txtContatoOficina.TabIndex = 400
        '
        'GroupControl41
        '
        Me.GroupControl41.Controls.Add(Me.cmbOficinas)
        Me.GroupControl41.Controls.Add(Me.cmdOficina)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl41.Location = New System.Drawing.Point(445, 2)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(341, 38)
        Me.GroupControl41.TabIndex = 0
        Me.GroupControl41.Text = "Nome da Oficina"
        '
        'cmdOficina
        '
        Me.cmdOficina.ImageIndex = 4
        Me.cmdOficina.ImageList = Me.ImageList_Menores
        Me.cmdOficina.Location = New System.Drawing.Point(363, 24)
        Me.cmdOficina.Name = "cmdOficina"
        Me.cmdOficina.Size = New System.Drawing.Size(112, 23)
        Me.cmdOficina.TabIndex = 0
        Me.cmdOficina.Text = "Nova Oficina"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage4.Controls.Add(Me.GridControl2)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(788, 386)
        Me.XtraTabPage4.Text = "Terceiros"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.Sinistroterceiros1BindingSource
        '
        '
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(0, 41)
        Me.GridControl2.MainView = Me.GridView3
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(788, 345)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.Views.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'Sinistroterceiros1BindingSource
        '
        Me.Sinistroterceiros1BindingSource.DataMember = "sinistro_terceiros1"
        Me.Sinistroterceiros1BindingSource.DataSource = Me.DsSinistro
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colnome, Me.colveiculo, Me.colplaca, Me.GridColumn2})
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.GridControl = Me.GridControl2
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsCustomization.AllowSort = False
        Me.GridView3.OptionsMenu.EnableGroupPanelMenu = False
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colnome
        '
        Me.colnome.Caption = "Sinistros Dispararam Segurados"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.OptionsColumn.AllowMove = False
        Me.colnome.OptionsFilter.AllowAutoFilter = False
        Me.colnome.OptionsFilter.AllowFilter = False
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 367
        '
        'colveiculo
        '
        Me.colveiculo.Caption = "Veículo de Terceiros"
        Me.colveiculo.FieldName = "veiculo"
        Me.colveiculo.Name = "colveiculo"
        Me.colveiculo.OptionsColumn.AllowFocus = False
        Me.colveiculo.OptionsColumn.AllowMove = False
        Me.colveiculo.OptionsFilter.AllowAutoFilter = False
        Me.colveiculo.OptionsFilter.AllowFilter = False
        Me.colveiculo.Visible = True
        Me.colveiculo.VisibleIndex = 1
        Me.colveiculo.Width = 300
        '
        'colplaca
        '
        Me.colplaca.FieldName = "placa"
        Me.colplaca.Name = "colplaca"
        Me.colplaca.OptionsColumn.AllowFocus = False
        Me.colplaca.OptionsColumn.AllowMove = False
        Me.colplaca.OptionsFilter.AllowAutoFilter = False
        Me.colplaca.OptionsFilter.AllowFilter = False
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "chaveseguradoras"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 342
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdIncluirTerceiro)
        Me.PanelControl4.Controls.Add(Me.cmdExcluirTerceiro)
        Me.PanelControl4.Controls.Add(Me.cmdAlterarTerceiro)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(788, 40)
        Me.PanelControl4.TabIndex = 0
        '
        'cmdIncluirTerceiro
        '
        Me.cmdIncluirTerceiro.ImageIndex = 14
        Me.cmdIncluirTerceiro.Location = New System.Drawing.Point(260, 8)
        Me.cmdIncluirTerceiro.Name = "cmdIncluirTerceiro"
        Me.cmdIncluirTerceiro.Size = New System.Drawing.Size(120, 23)
        Me.cmdIncluirTerceiro.TabIndex = 0
        Me.cmdIncluirTerceiro.Text = "Incluir"
        '
        'cmdExcluirTerceiro
        '
        Me.cmdExcluirTerceiro.ImageIndex = 3
        Me.cmdExcluirTerceiro.Location = New System.Drawing.Point(131, 8)
        Me.cmdExcluirTerceiro.Name = "cmdExcluirTerceiro"
        Me.cmdExcluirTerceiro.Size = New System.Drawing.Size(120, 23)
        Me.cmdExcluirTerceiro.TabIndex = 0
        Me.cmdExcluirTerceiro.Text = "Excluir"
        '
        'cmdAlterarTerceiro
        '
        Me.cmdAlterarTerceiro.ImageIndex = 8
        Me.cmdAlterarTerceiro.Location = New System.Drawing.Point(2, 7)
        Me.cmdAlterarTerceiro.Name = "cmdAlterarTerceiro"
        Me.cmdAlterarTerceiro.Size = New System.Drawing.Size(120, 23)
        Me.cmdAlterarTerceiro.TabIndex = 0
        Me.cmdAlterarTerceiro.Text = "Alterar"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage6.Controls.Add(Me.cmdCancela)
        Me.XtraTabPage6.Controls.Add(Me.cmdConfirma)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(779, 372)
        Me.XtraTabPage6.Text = "Observações"
        '
        'cmdCancela
        '
        Me.cmdCancela.ImageIndex = 12
        Me.cmdCancela.Location = New System.Drawing.Point(195, 16)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(100, 23)
        Me.cmdCancela.TabIndex = 11
        Me.cmdCancela.Text = "&Cancelar"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.ImageIndex = 0
        Me.cmdConfirma.Location = New System.Drawing.Point(65, 16)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(100, 23)
        Me.cmdConfirma.TabIndex = 10
        Me.cmdConfirma.Text = "&Confirmar"
        '
        'CoberturasTableAdapter
        '
        Me.CoberturasTableAdapter.ClearBeforeFill = True
        '
        'Sinistro_terceiros1TableAdapter
        '
        Me.Sinistro_terceiros1TableAdapter.ClearBeforeFill = True
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.optGuinchoNao)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 354)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(419, 32)
        Me.PanelControl3.TabIndex = 13
        '
        'Sinistro_naturezaTableAdapter
        '
        Me.Sinistro_naturezaTableAdapter.ClearBeforeFill = True
        '
        'ApoiostatussinistroTableAdapter
        '
        Me.ApoiostatussinistroTableAdapter.ClearBeforeFill = True
        '
        'ApoiorelacaoTableAdapter
        '
        Me.ApoiorelacaoTableAdapter.ClearBeforeFill = True
        '
        'ApoioecivilTableAdapter
        '
        Me.ApoioecivilTableAdapter.ClearBeforeFill = True
        '
        'EnderecosclienteTableAdapter
        '
        Me.EnderecosclienteTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "enderecoscliente"
        Me.BindingSource1.DataSource = Me.DsetCliente
        '
        'ApoioenderecoTableAdapter
        '
        Me.ApoioenderecoTableAdapter.ClearBeforeFill = True
        '
        'Oficinas_sinistroTableAdapter
        '
        Me.Oficinas_sinistroTableAdapter.ClearBeforeFill = True
        '
        'Oficinas1TableAdapter
        '
        Me.Oficinas1TableAdapter.ClearBeforeFill = True
        '
        'frmAberturaSinistro
        '
        Me.ClientSize = New System.Drawing.Size(794, 516)
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.pctHelp)
        Me.Controls.Add(Me.fraItem)
        Me.Name = "frmAberturaSinistro"
        CType(Me.dteData.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timeSinistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteAviso.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteAviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOficinas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OficinassinistroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSinistro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteNascimento.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteNascimento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraItem.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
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
        CType(Me.pctHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        CType(Me.txtDescricaoSinistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl26.ResumeLayout(False)
        CType(Me.txtDanosSinistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        CType(Me.txtLocalSinistro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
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
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiostatussinistroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        CType(Me.cmbNatureza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinistronaturezaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl14.ResumeLayout(False)
        CType(Me.txtVistoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        CType(Me.txtAviso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoberturasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl40.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EnderecosclienteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.GroupControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl27.ResumeLayout(False)
        CType(Me.txtFonesCondutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.GroupControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl28.ResumeLayout(False)
        CType(Me.GroupControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl39.ResumeLayout(False)
        CType(Me.txtCategoria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl38.ResumeLayout(False)
        CType(Me.dteCNH.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteCNH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl37.ResumeLayout(False)
        CType(Me.txtCNH.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.GroupControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl36.ResumeLayout(False)
        CType(Me.cmbEcivil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoioecivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsetApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl35.ResumeLayout(False)
        CType(Me.GroupControl32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl32.ResumeLayout(False)
        CType(Me.dteEmissaoRG.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteEmissaoRG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl31.ResumeLayout(False)
        CType(Me.txtOrgaodoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl30.ResumeLayout(False)
        CType(Me.txtNumdoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl29.ResumeLayout(False)
        CType(Me.mskCPF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.GroupControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl34.ResumeLayout(False)
        CType(Me.txtCondutor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl33.ResumeLayout(False)
        CType(Me.cmbRelacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApoiorelacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.VGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oficinas1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.GroupControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl42.ResumeLayout(False)
        CType(Me.txtContatoOficina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl41.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sinistroterceiros1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
