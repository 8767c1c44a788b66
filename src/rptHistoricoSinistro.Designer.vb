<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptHistoricoSinistro
    Inherits DevExpress.XtraReports.UI.XtraReport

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
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblCorretora = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel
        Me.pgiPagina = New DevExpress.XtraReports.UI.XRPageInfo
        Me.lblNomeCliente = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAviso = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNumeroAviso = New DevExpress.XtraReports.UI.XRLabel
        Me.lblVistoria = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNumeroVistoria = New DevExpress.XtraReports.UI.XRLabel
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDataSinistro = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNatureza = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNaturezaSinistro = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStatus = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStatusProcesso = New DevExpress.XtraReports.UI.XRLabel
        Me.lblColData = New DevExpress.XtraReports.UI.XRLabel
        Me.lblColDescricao = New DevExpress.XtraReports.UI.XRLabel
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblDataHist = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDescricao = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.DsSinistro1 = New CydeVel.dsSinistro
        CType(Me.DsSinistro1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pctLogo.Location = New System.Drawing.Point(0, 0)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.Size = New System.Drawing.Size(400, 150)
        Me.lblCorretora.Location = New System.Drawing.Point(420, 0)
        Me.lblCorretora.Name = "lblCorretora"
        Me.lblCorretora.Size = New System.Drawing.Size(1000, 45)
        Me.lblCorretora.Text = ""
        Me.lblTitulo.Location = New System.Drawing.Point(420, 60)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(1000, 45)
        Me.lblTitulo.Text = "Histórico do Sinistro"
        Me.lblDataHora.Location = New System.Drawing.Point(1440, 60)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Size = New System.Drawing.Size(400, 45)
        Me.lblDataHora.Text = ""
        Me.pgiPagina.Location = New System.Drawing.Point(1840, 60)
        Me.pgiPagina.Name = "pgiPagina"
        Me.pgiPagina.Size = New System.Drawing.Size(60, 45)
        Me.lblNomeCliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.nomecliente", "")})
        Me.lblNomeCliente.Location = New System.Drawing.Point(0, 160)
        Me.lblNomeCliente.Name = "lblNomeCliente"
        Me.lblNomeCliente.Size = New System.Drawing.Size(1900, 45)
        Me.lblAviso.Location = New System.Drawing.Point(0, 210)
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.Size = New System.Drawing.Size(150, 45)
        Me.lblAviso.Text = "Aviso:"
        Me.lblNumeroAviso.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numeroaviso", "")})
        Me.lblNumeroAviso.Location = New System.Drawing.Point(150, 210)
        Me.lblNumeroAviso.Name = "lblNumeroAviso"
        Me.lblNumeroAviso.Size = New System.Drawing.Size(400, 45)
        Me.lblVistoria.Location = New System.Drawing.Point(600, 210)
        Me.lblVistoria.Name = "lblVistoria"
        Me.lblVistoria.Size = New System.Drawing.Size(150, 45)
        Me.lblVistoria.Text = "Vistoria:"
        Me.lblNumeroVistoria.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numerovistoria", "")})
        Me.lblNumeroVistoria.Location = New System.Drawing.Point(750, 210)
        Me.lblNumeroVistoria.Name = "lblNumeroVistoria"
        Me.lblNumeroVistoria.Size = New System.Drawing.Size(400, 45)
        Me.lblData.Location = New System.Drawing.Point(1200, 210)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(300, 45)
        Me.lblData.Text = "Data do sinistro:"
        Me.lblDataSinistro.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.datasinistro", "")})
        Me.lblDataSinistro.Location = New System.Drawing.Point(1500, 210)
        Me.lblDataSinistro.Name = "lblDataSinistro"
        Me.lblDataSinistro.Size = New System.Drawing.Size(300, 45)
        Me.lblNatureza.Location = New System.Drawing.Point(0, 260)
        Me.lblNatureza.Name = "lblNatureza"
        Me.lblNatureza.Size = New System.Drawing.Size(150, 45)
        Me.lblNatureza.Text = "Natureza:"
        Me.lblNaturezaSinistro.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.naturezasinistro", "")})
        Me.lblNaturezaSinistro.Location = New System.Drawing.Point(150, 260)
        Me.lblNaturezaSinistro.Name = "lblNaturezaSinistro"
        Me.lblNaturezaSinistro.Size = New System.Drawing.Size(700, 45)
        Me.lblStatus.Location = New System.Drawing.Point(900, 260)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(150, 45)
        Me.lblStatus.Text = "Status:"
        Me.lblStatusProcesso.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.statusprocesso", "")})
        Me.lblStatusProcesso.Location = New System.Drawing.Point(1050, 260)
        Me.lblStatusProcesso.Name = "lblStatusProcesso"
        Me.lblStatusProcesso.Size = New System.Drawing.Size(700, 45)
        Me.lblColData.Location = New System.Drawing.Point(0, 320)
        Me.lblColData.Name = "lblColData"
        Me.lblColData.Size = New System.Drawing.Size(300, 45)
        Me.lblColData.Text = "Data / Hora"
        Me.lblColDescricao.Location = New System.Drawing.Point(320, 320)
        Me.lblColDescricao.Name = "lblColDescricao"
        Me.lblColDescricao.Size = New System.Drawing.Size(1500, 45)
        Me.lblColDescricao.Text = "Ocorrência"
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.lblCorretora, Me.lblTitulo, Me.lblDataHora, Me.pgiPagina, Me.lblNomeCliente, Me.lblAviso, Me.lblNumeroAviso, Me.lblVistoria, Me.lblNumeroVistoria, Me.lblData, Me.lblDataSinistro, Me.lblNatureza, Me.lblNaturezaSinistro, Me.lblStatus, Me.lblStatusProcesso, Me.lblColData, Me.lblColDescricao})
        Me.PageHeader.Height = 470
        Me.PageHeader.Name = "PageHeader"
        Me.lblDataHist.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_historico.data", "")})
        Me.lblDataHist.Location = New System.Drawing.Point(0, 0)
        Me.lblDataHist.Name = "lblDataHist"
        Me.lblDataHist.Size = New System.Drawing.Size(300, 45)
        Me.lblDescricao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_historico.descricao", "")})
        Me.lblDescricao.Location = New System.Drawing.Point(320, 0)
        Me.lblDescricao.Name = "lblDescricao"
        Me.lblDescricao.Size = New System.Drawing.Size(1580, 45)
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDataHist, Me.lblDescricao})
        Me.Detail.Height = 50
        Me.Detail.Name = "Detail"
        Me.PageFooter.Height = 50
        Me.PageFooter.Name = "PageFooter"
        Me.DsSinistro1.DataSetName = "dsSinistro"
        Me.DsSinistro1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.PageHeader, Me.Detail, Me.PageFooter})
        Me.DataMember = "sinistro_historico"
        Me.DataSource = Me.DsSinistro1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me.DsSinistro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblCorretora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pgiPagina As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblNomeCliente As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAviso As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumeroAviso As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVistoria As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNumeroVistoria As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataSinistro As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNatureza As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaturezaSinistro As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStatusProcesso As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblColData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblColDescricao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblDataHist As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescricao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents DsSinistro1 As CydeVel.dsSinistro
End Class
