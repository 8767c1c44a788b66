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
        'pctHelp
        '
        Me.pctHelp.Location = New System.Drawing.Point(66, 33)
        Me.pctHelp.Name = "pctHelp"
        Me.pctHelp.Size = New System.Drawing.Size(32, 32)
        Me.pctHelp.TabIndex = 200
        Me.pctHelp.TabStop = False
        Me.pctHelp.Image = My.Resources.Resources.Interrogacao
        Me.pctHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 105)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(794, 397)
        Me.XtraTabControl1.TabIndex = 203
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage5, Me.XtraTabPage4, Me.XtraTabPage6})
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Navy
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.GroupControl25)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage1.Text = "Dados Gerais"
        Me.XtraTabPage1.Controls.Add(Me.GroupControl26)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl24)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl5)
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
        Me.GroupControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl25.Location = New System.Drawing.Point(0, 213)
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(785, 87)
        Me.GroupControl25.TabIndex = 61
        Me.GroupControl25.Text = "Descrição do Sinistro"
        '
        'txtDescricaoSinistro
        '
        Me.txtDescricaoSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescricaoSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtDescricaoSinistro.Name = "txtDescricaoSinistro"
        Me.txtDescricaoSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDescricaoSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescricaoSinistro.Size = New System.Drawing.Size(781, 65)
        Me.txtDescricaoSinistro.TabIndex = 62
        Me.txtDescricaoSinistro.EnterMoveNextControl = True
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
        Me.GroupControl26.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl26.Location = New System.Drawing.Point(0, 300)
        Me.GroupControl26.Name = "GroupControl26"
        Me.GroupControl26.Size = New System.Drawing.Size(785, 63)
        Me.GroupControl26.TabIndex = 63
        Me.GroupControl26.Text = "Danos Causados"
        '
        'txtDanosSinistro
        '
        Me.txtDanosSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDanosSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtDanosSinistro.Name = "txtDanosSinistro"
        Me.txtDanosSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtDanosSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDanosSinistro.Size = New System.Drawing.Size(781, 41)
        Me.txtDanosSinistro.TabIndex = 64
        Me.txtDanosSinistro.EnterMoveNextControl = True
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
        Me.GroupControl24.Location = New System.Drawing.Point(0, 161)
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(785, 52)
        Me.GroupControl24.TabIndex = 59
        Me.GroupControl24.Text = "Local do Sinistro"
        '
        'txtLocalSinistro
        '
        Me.txtLocalSinistro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLocalSinistro.Location = New System.Drawing.Point(2, 20)
        Me.txtLocalSinistro.Name = "txtLocalSinistro"
        Me.txtLocalSinistro.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLocalSinistro.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLocalSinistro.Size = New System.Drawing.Size(781, 30)
        Me.txtLocalSinistro.TabIndex = 60
        Me.txtLocalSinistro.EditValue = ""
        Me.txtLocalSinistro.EnterMoveNextControl = True
        Me.txtLocalSinistro.Properties.MaxLength = 200
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.PanelControl9)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 51)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(785, 110)
        Me.PanelControl7.TabIndex = 48
        Me.PanelControl7.Controls.Add(Me.PanelControl8)
        '
        'PanelControl9
        '
        Me.PanelControl9.Controls.Add(Me.GroupControl21)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl9.Location = New System.Drawing.Point(566, 2)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(217, 106)
        Me.PanelControl9.TabIndex = 1
        '
        'GroupControl21
        '
        Me.GroupControl21.Appearance.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl21.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Near
        Me.GroupControl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl21.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(213, 102)
        Me.GroupControl21.TabIndex = 3
        Me.GroupControl21.Text = "Impacto no Bônus"
        Me.GroupControl21.Controls.Add(Me.optAPTerceiro)
        Me.GroupControl21.Controls.Add(Me.optSemIndenizacao)
        Me.GroupControl21.Controls.Add(Me.optAPSegurado)
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.GroupControl23)
        Me.PanelControl8.Controls.Add(Me.GroupControl22)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl8.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(564, 106)
        Me.PanelControl8.TabIndex = 49
        Me.PanelControl8.Controls.Add(Me.PanelControl6)
        '
        'GroupControl23
        '
        Me.GroupControl23.Controls.Add(Me.optGuinchoParticular)
        Me.GroupControl23.Controls.Add(Me.optGuinchoNao)
        Me.GroupControl23.Controls.Add(Me.optGuinchoCia)
        Me.GroupControl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl23.Location = New System.Drawing.Point(241, 53)
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(321, 51)
        Me.GroupControl23.TabIndex = 40
        Me.GroupControl23.Text = "Veículo Guinchado"
        '
        'GroupControl22
        '
        Me.GroupControl22.Controls.Add(Me.optCulpadoTerceiro)
        Me.GroupControl22.Controls.Add(Me.optCulpadoIndefinido)
        Me.GroupControl22.Controls.Add(Me.optCulpadoSegurado)
        Me.GroupControl22.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl22.Location = New System.Drawing.Point(2, 53)
        Me.GroupControl22.Name = "GroupControl22"
        Me.GroupControl22.Size = New System.Drawing.Size(239, 51)
        Me.GroupControl22.TabIndex = 39
        Me.GroupControl22.Text = "Culpado"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GroupControl20)
        Me.PanelControl6.Controls.Add(Me.GroupControl19)
        Me.PanelControl6.Controls.Add(Me.GroupControl18)
        Me.PanelControl6.Controls.Add(Me.GroupControl17)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(560, 51)
        Me.PanelControl6.TabIndex = 50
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
        Me.GroupControl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl20.Location = New System.Drawing.Point(373, 2)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(185, 47)
        Me.GroupControl20.TabIndex = 57
        Me.GroupControl20.Text = "Local do BO"
        '
        'txtLocalBO
        '
        Me.txtLocalBO.EnterMoveNextControl = True
        Me.txtLocalBO.Location = New System.Drawing.Point(6, 22)
        Me.txtLocalBO.Name = "txtLocalBO"
        Me.txtLocalBO.Size = New System.Drawing.Size(174, 20)
        Me.txtLocalBO.TabIndex = 58
        Me.txtLocalBO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtLocalBO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLocalBO.Properties.MaxLength = 30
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
        Me.GroupControl19.Location = New System.Drawing.Point(239, 2)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl19.TabIndex = 55
        Me.GroupControl19.Text = "Número BO"
        '
        'txtNumeroBO
        '
        Me.txtNumeroBO.EnterMoveNextControl = True
        Me.txtNumeroBO.Location = New System.Drawing.Point(6, 22)
        Me.txtNumeroBO.Name = "txtNumeroBO"
        Me.txtNumeroBO.Size = New System.Drawing.Size(122, 20)
        Me.txtNumeroBO.TabIndex = 56
        Me.txtNumeroBO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNumeroBO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNumeroBO.Properties.MaxLength = 20
        '
        'GroupControl18
        '
        Me.GroupControl18.Appearance.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl18.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Near
        Me.GroupControl18.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl18.Location = New System.Drawing.Point(105, 2)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl18.TabIndex = 53
        Me.GroupControl18.Text = "Hora do Sinistro"
        Me.GroupControl18.Controls.Add(Me.timeSinistro)
        '
        'GroupControl17
        '
        Me.GroupControl17.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl17.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(103, 47)
        Me.GroupControl17.TabIndex = 51
        Me.GroupControl17.Text = "Data do Sinistro"
        Me.GroupControl17.Controls.Add(Me.dteData)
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
        Me.PanelControl5.TabIndex = 37
        '
        'GroupControl16
        '
        Me.GroupControl16.Appearance.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl16.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Near
        Me.GroupControl16.Controls.Add(Me.cmbStatus)
        Me.GroupControl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl16.Location = New System.Drawing.Point(566, 2)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(217, 47)
        Me.GroupControl16.TabIndex = 46
        Me.GroupControl16.Text = "Status do Processo Segurado"
        '
        'cmbStatus
        '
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
        Me.cmbStatus.TabIndex = 47
        Me.cmbStatus.EnterMoveNextControl = True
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
        Me.GroupControl15.Location = New System.Drawing.Point(377, 2)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(189, 47)
        Me.GroupControl15.TabIndex = 44
        Me.GroupControl15.Text = "Natureza do Sinistro"
        '
        'cmbNatureza
        '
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
        Me.cmbNatureza.TabIndex = 45
        Me.cmbNatureza.EnterMoveNextControl = True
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
        Me.GroupControl14.Location = New System.Drawing.Point(243, 2)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl14.TabIndex = 42
        Me.GroupControl14.Text = "Número da Vistoria"
        '
        'txtVistoria
        '
        Me.txtVistoria.EnterMoveNextControl = True
        Me.txtVistoria.Location = New System.Drawing.Point(6, 22)
        Me.txtVistoria.Name = "txtVistoria"
        Me.txtVistoria.Size = New System.Drawing.Size(122, 20)
        Me.txtVistoria.TabIndex = 43
        Me.txtVistoria.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtVistoria.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVistoria.Properties.MaxLength = 20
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
        Me.GroupControl13.Location = New System.Drawing.Point(109, 2)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(134, 47)
        Me.GroupControl13.TabIndex = 40
        Me.GroupControl13.Text = "Número do Aviso"
        '
        'txtAviso
        '
        Me.txtAviso.EnterMoveNextControl = True
        Me.txtAviso.Location = New System.Drawing.Point(6, 22)
        Me.txtAviso.Name = "txtAviso"
        Me.txtAviso.Size = New System.Drawing.Size(122, 20)
        Me.txtAviso.TabIndex = 41
        Me.txtAviso.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtAviso.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAviso.Properties.MaxLength = 20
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
        Me.GroupControl12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl12.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(107, 47)
        Me.GroupControl12.TabIndex = 38
        Me.GroupControl12.Text = "Data do Aviso"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage2.Text = "Coberturas Afetadas"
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
        Me.GridControl1.Size = New System.Drawing.Size(785, 363)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.Views.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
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
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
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
        Me.colafetada.AppearanceCell.Options.UseTextOptions = True
        Me.colafetada.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colafetada.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colafetada.AppearanceHeader.Options.UseTextOptions = True
        Me.colafetada.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colafetada.Caption = "Afetada"
        Me.colafetada.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colafetada.VisibleIndex = 0
        Me.colafetada.Width = 66
        '
        'coldescr
        '
        Me.coldescr.Caption = "Cobertura"
        Me.coldescr.FieldName = "descr"
        Me.coldescr.Name = "coldescr"
        Me.coldescr.OptionsColumn.AllowEdit = False
        Me.coldescr.OptionsColumn.AllowFocus = False
        Me.coldescr.OptionsColumn.AllowMove = False
        Me.coldescr.OptionsColumn.FixedWidth = True
        Me.coldescr.OptionsFilter.AllowAutoFilter = False
        Me.coldescr.OptionsFilter.AllowFilter = False
        Me.coldescr.Visible = True
        Me.coldescr.Width = 301
        Me.coldescr.AppearanceCell.Options.UseTextOptions = True
        Me.coldescr.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coldescr.AppearanceHeader.Options.UseTextOptions = True
        Me.coldescr.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.coldescr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.coldescr.VisibleIndex = 1
        '
        'colvalorsegurado
        '
        Me.colvalorsegurado.Caption = "Importância Segurada"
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
        Me.colvalorsegurado.AppearanceCell.Options.UseTextOptions = True
        Me.colvalorsegurado.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colvalorsegurado.AppearanceHeader.Options.UseTextOptions = True
        Me.colvalorsegurado.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colvalorsegurado.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colvalorsegurado.VisibleIndex = 2
        Me.colvalorsegurado.Width = 136
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "{0:n2}"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "###,###,##0.00"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemCalcEdit1.Mask.EditMask = "###,###,##0.00"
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
        Me.colfranquia.AppearanceCell.Options.UseTextOptions = True
        Me.colfranquia.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colfranquia.AppearanceHeader.Options.UseTextOptions = True
        Me.colfranquia.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colfranquia.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colfranquia.VisibleIndex = 3
        Me.colfranquia.Width = 111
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
        Me.colprejuizo.AppearanceCell.Options.UseTextOptions = True
        Me.colprejuizo.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colprejuizo.AppearanceHeader.Options.UseTextOptions = True
        Me.colprejuizo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colprejuizo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colprejuizo.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colprejuizo.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colprejuizo.VisibleIndex = 4
        Me.colprejuizo.Width = 140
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
        Me.XtraTabPage3.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage3.Text = "Condutor"
        Me.XtraTabPage3.Controls.Add(Me.PanelControl11)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl10)
        '
        'GroupControl40
        '
        Me.GroupControl40.Controls.Add(Me.GridControl3)
        Me.GroupControl40.Controls.Add(Me.PanelControl15)
        Me.GroupControl40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl40.Location = New System.Drawing.Point(0, 214)
        Me.GroupControl40.Name = "GroupControl40"
        Me.GroupControl40.Size = New System.Drawing.Size(785, 149)
        Me.GroupControl40.TabIndex = 220
        Me.GroupControl40.Text = "Endereço"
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
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoEdit1})
        Me.GridControl3.Size = New System.Drawing.Size(781, 86)
        Me.GridControl3.TabIndex = 1
        Me.GridControl3.Views.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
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
        Me.GridView4.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView4.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView4.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView4.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView4.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView4.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView4.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView4.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView4.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView4.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView4.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView4.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView4.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView4.Appearance.Empty.Options.UseBackColor = True
        Me.GridView4.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView4.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView4.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView4.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView4.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView4.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView4.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView4.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView4.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView4.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView4.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView4.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView4.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView4.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView4.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView4.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView4.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView4.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView4.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView4.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView4.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView4.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView4.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView4.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView4.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView4.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView4.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView4.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView4.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView4.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView4.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView4.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView4.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView4.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView4.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView4.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView4.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView4.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView4.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView4.Appearance.Preview.Options.UseBackColor = True
        Me.GridView4.Appearance.Preview.Options.UseForeColor = True
        Me.GridView4.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.Row.Options.UseBackColor = True
        Me.GridView4.Appearance.Row.Options.UseForeColor = True
        Me.GridView4.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView4.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView4.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView4.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView4.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView4.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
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
        Me.colTIPOENDERECO.Width = 120
        Me.colTIPOENDERECO.Caption = "Tipo Endereço"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Endereço"
        Me.GridColumn1.FieldName = "endereco_completo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowMove = False
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 574
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemMemoEdit1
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
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        '
        'PanelControl15
        '
        Me.PanelControl15.Controls.Add(Me.cmdEndCliente)
        Me.PanelControl15.Controls.Add(Me.cmdAlterarEndereco)
        Me.PanelControl15.Controls.Add(Me.cmdExcluirEndereco)
        Me.PanelControl15.Controls.Add(Me.cmdIncluirEndereco)
        Me.PanelControl15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl15.Location = New System.Drawing.Point(2, 106)
        Me.PanelControl15.Name = "PanelControl15"
        Me.PanelControl15.Size = New System.Drawing.Size(781, 41)
        Me.PanelControl15.TabIndex = 35
        '
        'cmdEndCliente
        '
        Me.cmdEndCliente.ImageIndex = 16
        Me.cmdEndCliente.Location = New System.Drawing.Point(675, 5)
        Me.cmdEndCliente.Name = "cmdEndCliente"
        Me.cmdEndCliente.Size = New System.Drawing.Size(101, 33)
        Me.cmdEndCliente.TabIndex = 45
        Me.cmdEndCliente.Text = "Usar Endereço do Cliente"
        Me.cmdEndCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEndCliente.Appearance.Options.UseFont = True
        Me.cmdEndCliente.Appearance.Options.UseTextOptions = True
        Me.cmdEndCliente.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdEndCliente.Image = My.Resources.Resources.i028
        Me.cmdEndCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        '
        'cmdAlterarEndereco
        '
        Me.cmdAlterarEndereco.ImageIndex = 8
        Me.cmdAlterarEndereco.Location = New System.Drawing.Point(91, 5)
        Me.cmdAlterarEndereco.Name = "cmdAlterarEndereco"
        Me.cmdAlterarEndereco.Size = New System.Drawing.Size(82, 33)
        Me.cmdAlterarEndereco.TabIndex = 43
        Me.cmdAlterarEndereco.Text = "Alterar"
        Me.cmdAlterarEndereco.Image = My.Resources.Resources.Alterar25
        Me.cmdAlterarEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        '
        'cmdExcluirEndereco
        '
        Me.cmdExcluirEndereco.ImageIndex = 3
        Me.cmdExcluirEndereco.Location = New System.Drawing.Point(179, 5)
        Me.cmdExcluirEndereco.Name = "cmdExcluirEndereco"
        Me.cmdExcluirEndereco.Size = New System.Drawing.Size(82, 33)
        Me.cmdExcluirEndereco.TabIndex = 44
        Me.cmdExcluirEndereco.Text = "Excluir"
        Me.cmdExcluirEndereco.Image = My.Resources.Resources.Lixeira25
        Me.cmdExcluirEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        '
        'cmdIncluirEndereco
        '
        Me.cmdIncluirEndereco.ImageIndex = 14
        Me.cmdIncluirEndereco.Location = New System.Drawing.Point(3, 5)
        Me.cmdIncluirEndereco.Name = "cmdIncluirEndereco"
        Me.cmdIncluirEndereco.Size = New System.Drawing.Size(82, 33)
        Me.cmdIncluirEndereco.TabIndex = 42
        Me.cmdIncluirEndereco.Text = "Incluir"
        Me.cmdIncluirEndereco.Image = My.Resources.Resources.Incluir25
        Me.cmdIncluirEndereco.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.PanelControl14)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl13.Location = New System.Drawing.Point(0, 104)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(785, 110)
        Me.PanelControl13.TabIndex = 218
        Me.PanelControl13.Controls.Add(Me.cmdProprio)
        Me.PanelControl13.Controls.Add(Me.cmdCondutores)
        '
        'PanelControl14
        '
        Me.PanelControl14.Controls.Add(Me.GroupControl27)
        Me.PanelControl14.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl14.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl14.Name = "PanelControl14"
        Me.PanelControl14.Size = New System.Drawing.Size(593, 106)
        Me.PanelControl14.TabIndex = 219
        Me.PanelControl14.Controls.Add(Me.PanelControl12)
        '
        'GroupControl27
        '
        Me.GroupControl27.Controls.Add(Me.txtFonesCondutor)
        Me.GroupControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl27.Location = New System.Drawing.Point(2, 54)
        Me.GroupControl27.Name = "GroupControl27"
        Me.GroupControl27.Size = New System.Drawing.Size(589, 50)
        Me.GroupControl27.TabIndex = 226
        Me.GroupControl27.Text = "Telefones do Condutor"
        '
        'txtFonesCondutor
        '
        Me.txtFonesCondutor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFonesCondutor.EnterMoveNextControl = True
        Me.txtFonesCondutor.Location = New System.Drawing.Point(5, 25)
        Me.txtFonesCondutor.Name = "txtFonesCondutor"
        Me.txtFonesCondutor.Size = New System.Drawing.Size(580, 20)
        Me.txtFonesCondutor.TabIndex = 227
        Me.txtFonesCondutor.Properties.MaxLength = 100
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.GroupControl28)
        Me.PanelControl12.Controls.Add(Me.GroupControl39)
        Me.PanelControl12.Controls.Add(Me.GroupControl38)
        Me.PanelControl12.Controls.Add(Me.GroupControl37)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl12.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(589, 52)
        Me.PanelControl12.TabIndex = 220
        '
        'GroupControl28
        '
        Me.GroupControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl28.Location = New System.Drawing.Point(371, 2)
        Me.GroupControl28.Name = "GroupControl28"
        Me.GroupControl28.Size = New System.Drawing.Size(216, 48)
        Me.GroupControl28.TabIndex = 300
        Me.GroupControl28.Text = "Sexo"
        Me.GroupControl28.Controls.Add(Me.optMasculino)
        Me.GroupControl28.Controls.Add(Me.optFeminino)
        '
        'GroupControl39
        '
        Me.GroupControl39.Controls.Add(Me.txtCategoria)
        Me.GroupControl39.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl39.Location = New System.Drawing.Point(275, 2)
        Me.GroupControl39.Name = "GroupControl39"
        Me.GroupControl39.Size = New System.Drawing.Size(96, 48)
        Me.GroupControl39.TabIndex = 224
        Me.GroupControl39.Text = "Categoria CNH"
        '
        'txtCategoria
        '
        Me.txtCategoria.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCategoria.EnterMoveNextControl = True
        Me.txtCategoria.Location = New System.Drawing.Point(6, 23)
        Me.txtCategoria.Name = "txtCategoria"
        Me.txtCategoria.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCategoria.Size = New System.Drawing.Size(84, 20)
        Me.txtCategoria.TabIndex = 225
        Me.txtCategoria.EditValue = ""
        Me.txtCategoria.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCategoria.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCategoria.Properties.Mask.EditMask = "999.999.999-99"
        Me.txtCategoria.Properties.MaxLength = 5
        '
        'GroupControl38
        '
        Me.GroupControl38.Controls.Add(Me.dteCNH)
        Me.GroupControl38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl38.Location = New System.Drawing.Point(157, 2)
        Me.GroupControl38.Name = "GroupControl38"
        Me.GroupControl38.Size = New System.Drawing.Size(118, 48)
        Me.GroupControl38.TabIndex = 222
        Me.GroupControl38.Text = "Validade CNH"
        '
        'dteCNH
        '
        Me.dteCNH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dteCNH.EditValue = Nothing
        Me.dteCNH.EnterMoveNextControl = True
        Me.dteCNH.Location = New System.Drawing.Point(5, 23)
        Me.dteCNH.Name = "dteCNH"
        Me.dteCNH.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteCNH.Properties.Appearance.Options.UseBackColor = True
        Me.dteCNH.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteCNH.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteCNH.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteCNH.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteCNH.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteCNH.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteCNH.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteCNH.Size = New System.Drawing.Size(107, 20)
        Me.dteCNH.TabIndex = 223
        Me.dteCNH.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteCNH.Properties.Appearance.Options.UseFont = True
        '
        'GroupControl37
        '
        Me.GroupControl37.Controls.Add(Me.txtCNH)
        Me.GroupControl37.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl37.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl37.Name = "GroupControl37"
        Me.GroupControl37.Size = New System.Drawing.Size(155, 48)
        Me.GroupControl37.TabIndex = 220
        Me.GroupControl37.Text = "Registro CNH"
        '
        'txtCNH
        '
        Me.txtCNH.EnterMoveNextControl = True
        Me.txtCNH.Location = New System.Drawing.Point(3, 22)
        Me.txtCNH.Name = "txtCNH"
        Me.txtCNH.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCNH.Size = New System.Drawing.Size(148, 20)
        Me.txtCNH.TabIndex = 221
        Me.txtCNH.EditValue = ""
        Me.txtCNH.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCNH.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCNH.Properties.Mask.EditMask = "999.999.999-99"
        Me.txtCNH.Properties.MaxLength = 20
        '
        'cmdProprio
        '
        Me.cmdProprio.ImageIndex = 16
        Me.cmdProprio.Location = New System.Drawing.Point(643, 9)
        Me.cmdProprio.Name = "cmdProprio"
        Me.cmdProprio.Size = New System.Drawing.Size(105, 45)
        Me.cmdProprio.TabIndex = 500
        Me.cmdProprio.Text = "Próprio Segurado"
        Me.cmdProprio.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProprio.Appearance.Options.UseFont = True
        Me.cmdProprio.Appearance.Options.UseTextOptions = True
        Me.cmdProprio.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdProprio.Image = My.Resources.Resources.Pessoa32
        Me.cmdProprio.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        '
        'cmdCondutores
        '
        Me.cmdCondutores.ImageIndex = 16
        Me.cmdCondutores.Location = New System.Drawing.Point(643, 56)
        Me.cmdCondutores.Name = "cmdCondutores"
        Me.cmdCondutores.Size = New System.Drawing.Size(105, 45)
        Me.cmdCondutores.TabIndex = 501
        Me.cmdCondutores.Text = "Possíveis Condutores"
        Me.cmdCondutores.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCondutores.Appearance.Options.UseFont = True
        Me.cmdCondutores.Appearance.Options.UseTextOptions = True
        Me.cmdCondutores.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdCondutores.Image = My.Resources.Resources.Cliente32
        Me.cmdCondutores.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.GroupControl36)
        Me.PanelControl11.Controls.Add(Me.GroupControl35)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(785, 52)
        Me.PanelControl11.TabIndex = 205
        Me.PanelControl11.Controls.Add(Me.GroupControl32)
        Me.PanelControl11.Controls.Add(Me.GroupControl31)
        Me.PanelControl11.Controls.Add(Me.GroupControl30)
        Me.PanelControl11.Controls.Add(Me.GroupControl29)
        '
        'GroupControl36
        '
        Me.GroupControl36.Controls.Add(Me.cmbEcivil)
        Me.GroupControl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl36.Location = New System.Drawing.Point(595, 2)
        Me.GroupControl36.Name = "GroupControl36"
        Me.GroupControl36.Size = New System.Drawing.Size(188, 48)
        Me.GroupControl36.TabIndex = 216
        Me.GroupControl36.Text = "Estado Civil"
        '
        'cmbEcivil
        '
        Me.cmbEcivil.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbEcivil.Location = New System.Drawing.Point(6, 24)
        Me.cmbEcivil.Name = "cmbEcivil"
        Me.cmbEcivil.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbEcivil.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbEcivil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbEcivil.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Estado Civil", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cmbEcivil.Properties.DataSource = Me.ApoioecivilBindingSource
        Me.cmbEcivil.Properties.DisplayMember = "descricao"
        Me.cmbEcivil.Properties.ValueMember = "codigo"
        Me.cmbEcivil.Size = New System.Drawing.Size(177, 20)
        Me.cmbEcivil.TabIndex = 217
        Me.cmbEcivil.EnterMoveNextControl = True
        Me.cmbEcivil.Properties.NullText = ""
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
        Me.GroupControl35.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl35.Location = New System.Drawing.Point(488, 2)
        Me.GroupControl35.Name = "GroupControl35"
        Me.GroupControl35.Size = New System.Drawing.Size(107, 48)
        Me.GroupControl35.TabIndex = 214
        Me.GroupControl35.Text = "Nascimento"
        Me.GroupControl35.Controls.Add(Me.dteNascimento)
        '
        'GroupControl32
        '
        Me.GroupControl32.Controls.Add(Me.dteEmissaoRG)
        Me.GroupControl32.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl32.Location = New System.Drawing.Point(375, 2)
        Me.GroupControl32.Name = "GroupControl32"
        Me.GroupControl32.Size = New System.Drawing.Size(113, 48)
        Me.GroupControl32.TabIndex = 212
        Me.GroupControl32.Text = "Data de Emissão"
        '
        'dteEmissaoRG
        '
        Me.dteEmissaoRG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dteEmissaoRG.EditValue = ""
        Me.dteEmissaoRG.EnterMoveNextControl = True
        Me.dteEmissaoRG.Location = New System.Drawing.Point(5, 24)
        Me.dteEmissaoRG.Name = "dteEmissaoRG"
        Me.dteEmissaoRG.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.dteEmissaoRG.Properties.Appearance.Options.UseBackColor = True
        Me.dteEmissaoRG.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dteEmissaoRG.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.dteEmissaoRG.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dteEmissaoRG.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dteEmissaoRG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteEmissaoRG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteEmissaoRG.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteEmissaoRG.Size = New System.Drawing.Size(103, 20)
        Me.dteEmissaoRG.TabIndex = 213
        Me.dteEmissaoRG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteEmissaoRG.Properties.Appearance.Options.UseFont = True
        '
        'GroupControl31
        '
        Me.GroupControl31.Controls.Add(Me.txtOrgaodoc)
        Me.GroupControl31.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl31.Location = New System.Drawing.Point(279, 2)
        Me.GroupControl31.Name = "GroupControl31"
        Me.GroupControl31.Size = New System.Drawing.Size(96, 48)
        Me.GroupControl31.TabIndex = 210
        Me.GroupControl31.Text = "Orgão Emissor"
        '
        'txtOrgaodoc
        '
        Me.txtOrgaodoc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOrgaodoc.EnterMoveNextControl = True
        Me.txtOrgaodoc.Location = New System.Drawing.Point(6, 24)
        Me.txtOrgaodoc.Name = "txtOrgaodoc"
        Me.txtOrgaodoc.Size = New System.Drawing.Size(84, 20)
        Me.txtOrgaodoc.TabIndex = 211
        Me.txtOrgaodoc.EditValue = ""
        Me.txtOrgaodoc.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtOrgaodoc.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOrgaodoc.Properties.MaxLength = 10
        '
        'GroupControl30
        '
        Me.GroupControl30.Controls.Add(Me.txtNumdoc)
        Me.GroupControl30.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl30.Location = New System.Drawing.Point(161, 2)
        Me.GroupControl30.Name = "GroupControl30"
        Me.GroupControl30.Size = New System.Drawing.Size(118, 48)
        Me.GroupControl30.TabIndex = 208
        Me.GroupControl30.Text = "RG"
        '
        'txtNumdoc
        '
        Me.txtNumdoc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumdoc.EnterMoveNextControl = True
        Me.txtNumdoc.Location = New System.Drawing.Point(5, 24)
        Me.txtNumdoc.Name = "txtNumdoc"
        Me.txtNumdoc.Size = New System.Drawing.Size(107, 20)
        Me.txtNumdoc.TabIndex = 209
        Me.txtNumdoc.EditValue = ""
        Me.txtNumdoc.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtNumdoc.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNumdoc.Properties.Mask.EditMask = "999.999.999-99"
        Me.txtNumdoc.Properties.MaxLength = 15
        '
        'GroupControl29
        '
        Me.GroupControl29.Controls.Add(Me.mskCPF)
        Me.GroupControl29.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl29.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl29.Name = "GroupControl29"
        Me.GroupControl29.Size = New System.Drawing.Size(159, 48)
        Me.GroupControl29.TabIndex = 206
        Me.GroupControl29.Text = "CPF"
        '
        'mskCPF
        '
        Me.mskCPF.EnterMoveNextControl = True
        Me.mskCPF.Location = New System.Drawing.Point(7, 24)
        Me.mskCPF.Name = "mskCPF"
        Me.mskCPF.Size = New System.Drawing.Size(148, 20)
        Me.mskCPF.TabIndex = 207
        Me.mskCPF.EditValue = ""
        Me.mskCPF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.mskCPF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.mskCPF.Properties.Mask.EditMask = "\d\d\d\.\d\d\d\.\d\d\d-\d\d"
        Me.mskCPF.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.GroupControl34)
        Me.PanelControl10.Controls.Add(Me.GroupControl33)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(785, 52)
        Me.PanelControl10.TabIndex = 200
        '
        'GroupControl34
        '
        Me.GroupControl34.Controls.Add(Me.txtCondutor)
        Me.GroupControl34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl34.Location = New System.Drawing.Point(161, 2)
        Me.GroupControl34.Name = "GroupControl34"
        Me.GroupControl34.Size = New System.Drawing.Size(622, 48)
        Me.GroupControl34.TabIndex = 203
        Me.GroupControl34.Text = "Nome do Condutor"
        '
        'txtCondutor
        '
        Me.txtCondutor.EnterMoveNextControl = True
        Me.txtCondutor.Location = New System.Drawing.Point(5, 23)
        Me.txtCondutor.Name = "txtCondutor"
        Me.txtCondutor.Size = New System.Drawing.Size(612, 20)
        Me.txtCondutor.TabIndex = 204
        Me.txtCondutor.EditValue = ""
        Me.txtCondutor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtCondutor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCondutor.Properties.MaxLength = 60
        '
        'GroupControl33
        '
        Me.GroupControl33.Controls.Add(Me.cmbRelacao)
        Me.GroupControl33.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl33.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl33.Name = "GroupControl33"
        Me.GroupControl33.Size = New System.Drawing.Size(159, 48)
        Me.GroupControl33.TabIndex = 201
        Me.GroupControl33.Text = "Relação com Segurado"
        '
        'cmbRelacao
        '
        Me.cmbRelacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbRelacao.Location = New System.Drawing.Point(7, 23)
        Me.cmbRelacao.Name = "cmbRelacao"
        Me.cmbRelacao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbRelacao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbRelacao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRelacao.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Relação", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default])})
        Me.cmbRelacao.Properties.DataSource = Me.ApoiorelacaoBindingSource
        Me.cmbRelacao.Properties.DisplayMember = "descricao"
        Me.cmbRelacao.Properties.ValueMember = "codigo"
        Me.cmbRelacao.Size = New System.Drawing.Size(148, 20)
        Me.cmbRelacao.TabIndex = 202
        Me.cmbRelacao.EnterMoveNextControl = True
        Me.cmbRelacao.Properties.NullText = ""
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
        Me.XtraTabPage5.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage5.Text = "Oficina Segurado"
        '
        'VGridControl1
        '
        Me.VGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridControl1.Location = New System.Drawing.Point(0, 64)
        Me.VGridControl1.Name = "VGridControl1"
        Me.VGridControl1.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.Nome, Me.rowtipologradouro, Me.rowlogradouro, Me.rownumero, Me.rowcomplemento, Me.rowbairro, Me.rowcidade, Me.rowestado, Me.rowcep, Me.rowcontato, Me.rowfones, Me.rowemail, Me.rowobs})
        Me.VGridControl1.Size = New System.Drawing.Size(785, 299)
        Me.VGridControl1.TabIndex = 207
        Me.VGridControl1.Appearance.ReadOnlyRecordValue.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.ReadOnlyRecordValue.Options.UseForeColor = True
        Me.VGridControl1.Appearance.ReadOnlyRow.ForeColor = System.Drawing.Color.Black
        Me.VGridControl1.Appearance.ReadOnlyRow.Options.UseForeColor = True
        Me.VGridControl1.DataSource = Me.Oficinas1BindingSource
        Me.VGridControl1.RecordWidth = 578
        Me.VGridControl1.RowHeaderWidth = 200
        '
        'Oficinas1BindingSource
        '
        Me.Oficinas1BindingSource.DataMember = "oficinas1"
        Me.Oficinas1BindingSource.DataSource = Me.DsSinistro
        '
        'Nome
        '
        Me.Nome.Height = 20
        Me.Nome.Name = "Nome"
        Me.Nome.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.Nome.Properties.Caption = "Nome da Oficina"
        Me.Nome.Properties.FieldName = "nomeoficina"
        Me.Nome.Properties.ReadOnly = True
        '
        'rowtipologradouro
        '
        Me.rowtipologradouro.Height = 20
        Me.rowtipologradouro.Name = "rowtipologradouro"
        Me.rowtipologradouro.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowtipologradouro.Properties.Caption = "Tipo de Logradouro"
        Me.rowtipologradouro.Properties.FieldName = "tipologradouro"
        Me.rowtipologradouro.Properties.ReadOnly = True
        '
        'rowlogradouro
        '
        Me.rowlogradouro.Height = 20
        Me.rowlogradouro.Name = "rowlogradouro"
        Me.rowlogradouro.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowlogradouro.Properties.Caption = "Logradouro"
        Me.rowlogradouro.Properties.FieldName = "logradouro"
        Me.rowlogradouro.Properties.ReadOnly = True
        '
        'rownumero
        '
        Me.rownumero.Height = 20
        Me.rownumero.Name = "rownumero"
        Me.rownumero.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rownumero.Properties.Caption = "Número"
        Me.rownumero.Properties.FieldName = "numero"
        Me.rownumero.Properties.ReadOnly = True
        '
        'rowcomplemento
        '
        Me.rowcomplemento.Height = 20
        Me.rowcomplemento.Name = "rowcomplemento"
        Me.rowcomplemento.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowcomplemento.Properties.Caption = "Complemento"
        Me.rowcomplemento.Properties.FieldName = "complemento"
        Me.rowcomplemento.Properties.ReadOnly = True
        '
        'rowbairro
        '
        Me.rowbairro.Height = 20
        Me.rowbairro.Name = "rowbairro"
        Me.rowbairro.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowbairro.Properties.Caption = "Bairro"
        Me.rowbairro.Properties.FieldName = "bairro"
        Me.rowbairro.Properties.ReadOnly = True
        '
        'rowcidade
        '
        Me.rowcidade.Height = 20
        Me.rowcidade.Name = "rowcidade"
        Me.rowcidade.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowcidade.Properties.Caption = "Cidade"
        Me.rowcidade.Properties.FieldName = "cidade"
        Me.rowcidade.Properties.ReadOnly = True
        '
        'rowestado
        '
        Me.rowestado.Height = 20
        Me.rowestado.Name = "rowestado"
        Me.rowestado.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowestado.Properties.Caption = "Estado"
        Me.rowestado.Properties.FieldName = "estado"
        Me.rowestado.Properties.ReadOnly = True
        '
        'rowcep
        '
        Me.rowcep.Height = 20
        Me.rowcep.Name = "rowcep"
        Me.rowcep.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowcep.Properties.Caption = "CEP"
        Me.rowcep.Properties.FieldName = "cep"
        Me.rowcep.Properties.ReadOnly = True
        '
        'rowcontato
        '
        Me.rowcontato.Height = 20
        Me.rowcontato.Name = "rowcontato"
        Me.rowcontato.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowcontato.Properties.Caption = "Contato"
        Me.rowcontato.Properties.FieldName = "contato"
        Me.rowcontato.Properties.ReadOnly = True
        '
        'rowfones
        '
        Me.rowfones.Height = 20
        Me.rowfones.Name = "rowfones"
        Me.rowfones.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowfones.Properties.Caption = "Telefones"
        Me.rowfones.Properties.FieldName = "fones"
        Me.rowfones.Properties.ReadOnly = True
        '
        'rowemail
        '
        Me.rowemail.Height = 20
        Me.rowemail.Name = "rowemail"
        Me.rowemail.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowemail.Properties.Caption = "Email"
        Me.rowemail.Properties.FieldName = "email"
        Me.rowemail.Properties.ReadOnly = True
        '
        'rowobs
        '
        Me.rowobs.Height = 20
        Me.rowobs.Name = "rowobs"
        Me.rowobs.OptionsRow.RowEdit.VGridControl = Me.VGridControl1
        Me.rowobs.Properties.Caption = "Observações"
        Me.rowobs.Properties.FieldName = "obs"
        Me.rowobs.Properties.ReadOnly = True
        '
        'PanelControl16
        '
        Me.PanelControl16.Controls.Add(Me.GroupControl42)
        Me.PanelControl16.Controls.Add(Me.GroupControl41)
        Me.PanelControl16.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl16.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl16.Name = "PanelControl16"
        Me.PanelControl16.Size = New System.Drawing.Size(785, 64)
        Me.PanelControl16.TabIndex = 400
        '
        'GroupControl42
        '
        Me.GroupControl42.Controls.Add(Me.txtContatoOficina)
        Me.GroupControl42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl42.Location = New System.Drawing.Point(444, 2)
        Me.GroupControl42.Name = "GroupControl42"
        Me.GroupControl42.Size = New System.Drawing.Size(339, 60)
        Me.GroupControl42.TabIndex = 403
        Me.GroupControl42.Text = "Contato"
        '
        'txtContatoOficina
        '
        Me.txtContatoOficina.EnterMoveNextControl = True
        Me.txtContatoOficina.Location = New System.Drawing.Point(6, 30)
        Me.txtContatoOficina.Name = "txtContatoOficina"
        Me.txtContatoOficina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtContatoOficina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtContatoOficina.Properties.ReadOnly = True
        Me.txtContatoOficina.Size = New System.Drawing.Size(328, 20)
        Me.txtContatoOficina.TabIndex = 404
        Me.txtContatoOficina.Properties.MaxLength = 40
        '
        'GroupControl41
        '
        Me.GroupControl41.Controls.Add(Me.cmbOficinas)
        Me.GroupControl41.Controls.Add(Me.cmdOficina)
        Me.GroupControl41.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl41.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl41.Name = "GroupControl41"
        Me.GroupControl41.Size = New System.Drawing.Size(442, 60)
        Me.GroupControl41.TabIndex = 401
        Me.GroupControl41.Text = "Oficina"
        '
        'cmdOficina
        '
        Me.cmdOficina.Location = New System.Drawing.Point(363, 22)
        Me.cmdOficina.Name = "cmdOficina"
        Me.cmdOficina.Size = New System.Drawing.Size(74, 34)
        Me.cmdOficina.TabIndex = 206
        Me.cmdOficina.Text = "Nova Oficina"
        Me.cmdOficina.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOficina.Appearance.Options.UseFont = True
        Me.cmdOficina.Appearance.Options.UseTextOptions = True
        Me.cmdOficina.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.cmdOficina.Image = My.Resources.Resources.Incluir25
        Me.cmdOficina.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage4.Controls.Add(Me.GridControl2)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage4.Text = "Terceiros"
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.Sinistroterceiros1BindingSource
        '
        '
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(0, 42)
        Me.GridControl2.MainView = Me.GridView3
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(785, 321)
        Me.GridControl2.TabIndex = 60
        Me.GridControl2.Views.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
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
        Me.GridView3.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.GridView3.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView3.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView3.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView3.Appearance.Empty.Options.UseBackColor = True
        Me.GridView3.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.GridView3.Appearance.EvenRow.BackColor2 = System.Drawing.Color.GhostWhite
        Me.GridView3.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.EvenRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView3.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView3.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView3.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView3.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.GridView3.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView3.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView3.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.GridView3.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GridView3.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView3.Appearance.FocusedRow.BackColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView3.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView3.Appearance.FooterPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.FooterPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView3.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupButton.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.GroupButton.BorderColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView3.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView3.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.GridView3.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView3.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GridView3.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView3.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView3.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.GroupRow.BackColor = System.Drawing.Color.Gray
        Me.GridView3.Appearance.GroupRow.ForeColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView3.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView3.Appearance.HeaderPanel.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView3.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.GridView3.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView3.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView3.Appearance.HorzLine.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.GridView3.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.OddRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GridView3.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.Options.UseForeColor = True
        Me.GridView3.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.Preview.ForeColor = System.Drawing.Color.Navy
        Me.GridView3.Appearance.Preview.Options.UseBackColor = True
        Me.GridView3.Appearance.Preview.Options.UseForeColor = True
        Me.GridView3.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.Row.Options.UseBackColor = True
        Me.GridView3.Appearance.Row.Options.UseForeColor = True
        Me.GridView3.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView3.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridView3.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView3.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.GridView3.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridView3.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView3.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView3.Appearance.VertLine.BackColor = System.Drawing.Color.Silver
        Me.GridView3.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        '
        'colnome
        '
        Me.colnome.Caption = "Nome do Terceiro"
        Me.colnome.FieldName = "nome"
        Me.colnome.Name = "colnome"
        Me.colnome.OptionsColumn.AllowFocus = False
        Me.colnome.OptionsColumn.AllowMove = False
        Me.colnome.OptionsFilter.AllowAutoFilter = False
        Me.colnome.OptionsFilter.AllowFilter = False
        Me.colnome.Visible = True
        Me.colnome.VisibleIndex = 0
        Me.colnome.Width = 264
        Me.colnome.OptionsColumn.AllowEdit = False
        '
        'colveiculo
        '
        Me.colveiculo.Caption = "Veículo"
        Me.colveiculo.FieldName = "veiculo"
        Me.colveiculo.Name = "colveiculo"
        Me.colveiculo.OptionsColumn.AllowFocus = False
        Me.colveiculo.OptionsColumn.AllowMove = False
        Me.colveiculo.OptionsFilter.AllowAutoFilter = False
        Me.colveiculo.OptionsFilter.AllowFilter = False
        Me.colveiculo.Visible = True
        Me.colveiculo.VisibleIndex = 1
        Me.colveiculo.Width = 276
        Me.colveiculo.OptionsColumn.AllowEdit = False
        '
        'colplaca
        '
        Me.colplaca.FieldName = "placa"
        Me.colplaca.Name = "colplaca"
        Me.colplaca.OptionsColumn.AllowFocus = False
        Me.colplaca.OptionsColumn.AllowMove = False
        Me.colplaca.OptionsFilter.AllowAutoFilter = False
        Me.colplaca.OptionsFilter.AllowFilter = False
        Me.colplaca.Caption = "Placa"
        Me.colplaca.OptionsColumn.AllowEdit = False
        Me.colplaca.Visible = True
        Me.colplaca.VisibleIndex = 2
        Me.colplaca.Width = 68
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "status"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 156
        Me.GridColumn2.Caption = "Status"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Status", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near)})
        Me.RepositoryItemLookUpEdit1.DataSource = Me.ApoiostatussinistroBindingSource
        Me.RepositoryItemLookUpEdit1.DisplayMember = "descricao"
        Me.RepositoryItemLookUpEdit1.ValueMember = "codigo"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.cmdIncluirTerceiro)
        Me.PanelControl4.Controls.Add(Me.cmdExcluirTerceiro)
        Me.PanelControl4.Controls.Add(Me.cmdAlterarTerceiro)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(785, 42)
        Me.PanelControl4.TabIndex = 61
        '
        'cmdIncluirTerceiro
        '
        Me.cmdIncluirTerceiro.ImageIndex = 14
        Me.cmdIncluirTerceiro.Location = New System.Drawing.Point(523, 5)
        Me.cmdIncluirTerceiro.Name = "cmdIncluirTerceiro"
        Me.cmdIncluirTerceiro.Size = New System.Drawing.Size(82, 32)
        Me.cmdIncluirTerceiro.TabIndex = 50
        Me.cmdIncluirTerceiro.Text = "Incluir"
        Me.cmdIncluirTerceiro.Image = My.Resources.Resources.Incluir25
        Me.cmdIncluirTerceiro.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        '
        'cmdExcluirTerceiro
        '
        Me.cmdExcluirTerceiro.ImageIndex = 3
        Me.cmdExcluirTerceiro.Location = New System.Drawing.Point(699, 5)
        Me.cmdExcluirTerceiro.Name = "cmdExcluirTerceiro"
        Me.cmdExcluirTerceiro.Size = New System.Drawing.Size(82, 32)
        Me.cmdExcluirTerceiro.TabIndex = 52
        Me.cmdExcluirTerceiro.Text = "Excluir"
        Me.cmdExcluirTerceiro.Image = My.Resources.Resources.Lixeira25
        Me.cmdExcluirTerceiro.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        '
        'cmdAlterarTerceiro
        '
        Me.cmdAlterarTerceiro.ImageIndex = 8
        Me.cmdAlterarTerceiro.Location = New System.Drawing.Point(611, 5)
        Me.cmdAlterarTerceiro.Name = "cmdAlterarTerceiro"
        Me.cmdAlterarTerceiro.Size = New System.Drawing.Size(82, 32)
        Me.cmdAlterarTerceiro.TabIndex = 51
        Me.cmdAlterarTerceiro.Text = "Alterar"
        Me.cmdAlterarTerceiro.Image = My.Resources.Resources.Alterar25
        Me.cmdAlterarTerceiro.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(785, 363)
        Me.XtraTabPage6.Text = "Observações"
        Me.XtraTabPage6.Controls.Add(Me.txtObs)
        '
        'cmdCancela
        '
        Me.cmdCancela.ImageIndex = 12
        Me.cmdCancela.Location = New System.Drawing.Point(734, 5)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(55, 60)
        Me.cmdCancela.TabIndex = 67
        Me.cmdCancela.Text = "Cancela"
        Me.cmdCancela.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancela.Image = My.Resources.Resources.Cancela32
        Me.cmdCancela.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        '
        'cmdConfirma
        '
        Me.cmdConfirma.ImageIndex = 0
        Me.cmdConfirma.Location = New System.Drawing.Point(5, 5)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(55, 60)
        Me.cmdConfirma.TabIndex = 66
        Me.cmdConfirma.Text = "Confirma"
        Me.cmdConfirma.Image = My.Resources.Resources.OK32
        Me.cmdConfirma.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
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
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 502)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(794, 70)
        Me.PanelControl3.TabIndex = 65
        Me.PanelControl3.Controls.Add(Me.cmdConfirma)
        Me.PanelControl3.Controls.Add(Me.cmdCancela)
        Me.PanelControl3.Controls.Add(Me.pctHelp)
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
        Me.BindingSource1.DataMember = "apoioendereco"
        Me.BindingSource1.DataSource = Me.DsetApoio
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
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.fraItem)
        Me.Name = "frmAberturaSinistro"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 572)
        Me.Controls.Add(Me.PanelControl3)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(800, 550)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sinistro"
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
        Me.GroupControl21.PerformLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        Me.GroupControl23.PerformLayout()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl22.ResumeLayout(False)
        Me.GroupControl22.PerformLayout()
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
        Me.GroupControl28.PerformLayout()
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
        Me.XtraTabPage6.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
