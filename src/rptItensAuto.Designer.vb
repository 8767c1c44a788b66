<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptItensAuto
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
        Me.lblCab0 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab5 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab6 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab8 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab10 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCab11 = New DevExpress.XtraReports.UI.XRLabel
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblitem = New DevExpress.XtraReports.UI.XRLabel
        Me.lbldescricao = New DevExpress.XtraReports.UI.XRLabel
        Me.lblano = New DevExpress.XtraReports.UI.XRLabel
        Me.lblzero = New DevExpress.XtraReports.UI.XRLabel
        Me.lblportas = New DevExpress.XtraReports.UI.XRLabel
        Me.lblcombustivel = New DevExpress.XtraReports.UI.XRLabel
        Me.lblbonus = New DevExpress.XtraReports.UI.XRLabel
        Me.lblplaca = New DevExpress.XtraReports.UI.XRLabel
        Me.lblchassi = New DevExpress.XtraReports.UI.XRLabel
        Me.lblblindado = New DevExpress.XtraReports.UI.XRLabel
        Me.lblkitgas = New DevExpress.XtraReports.UI.XRLabel
        Me.lblrastreador = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.DsDevSeguros1 = New CydeVel.dsDevSeguros
        CType(Me.DsDevSeguros1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTitulo.Text = ""
        Me.lblDataHora.Location = New System.Drawing.Point(1440, 60)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Size = New System.Drawing.Size(400, 45)
        Me.lblDataHora.Text = ""
        Me.pgiPagina.Location = New System.Drawing.Point(1840, 60)
        Me.pgiPagina.Name = "pgiPagina"
        Me.pgiPagina.Size = New System.Drawing.Size(60, 45)
        Me.lblCab0.Location = New System.Drawing.Point(0, 170)
        Me.lblCab0.Name = "lblCab0"
        Me.lblCab0.Size = New System.Drawing.Size(100, 45)
        Me.lblCab0.Text = "Item"
        Me.lblCab1.Location = New System.Drawing.Point(100, 170)
        Me.lblCab1.Name = "lblCab1"
        Me.lblCab1.Size = New System.Drawing.Size(500, 45)
        Me.lblCab1.Text = "Descrição"
        Me.lblCab2.Location = New System.Drawing.Point(600, 170)
        Me.lblCab2.Name = "lblCab2"
        Me.lblCab2.Size = New System.Drawing.Size(180, 45)
        Me.lblCab2.Text = "Ano"
        Me.lblCab3.Location = New System.Drawing.Point(780, 170)
        Me.lblCab3.Name = "lblCab3"
        Me.lblCab3.Size = New System.Drawing.Size(80, 45)
        Me.lblCab3.Text = "0 km"
        Me.lblCab4.Location = New System.Drawing.Point(860, 170)
        Me.lblCab4.Name = "lblCab4"
        Me.lblCab4.Size = New System.Drawing.Size(100, 45)
        Me.lblCab4.Text = "Portas"
        Me.lblCab5.Location = New System.Drawing.Point(960, 170)
        Me.lblCab5.Name = "lblCab5"
        Me.lblCab5.Size = New System.Drawing.Size(200, 45)
        Me.lblCab5.Text = "Combustível"
        Me.lblCab6.Location = New System.Drawing.Point(1160, 170)
        Me.lblCab6.Name = "lblCab6"
        Me.lblCab6.Size = New System.Drawing.Size(100, 45)
        Me.lblCab6.Text = "Bônus"
        Me.lblCab7.Location = New System.Drawing.Point(1260, 170)
        Me.lblCab7.Name = "lblCab7"
        Me.lblCab7.Size = New System.Drawing.Size(180, 45)
        Me.lblCab7.Text = "Placa"
        Me.lblCab8.Location = New System.Drawing.Point(1440, 170)
        Me.lblCab8.Name = "lblCab8"
        Me.lblCab8.Size = New System.Drawing.Size(300, 45)
        Me.lblCab8.Text = "Chassi"
        Me.lblCab9.Location = New System.Drawing.Point(1740, 170)
        Me.lblCab9.Name = "lblCab9"
        Me.lblCab9.Size = New System.Drawing.Size(80, 45)
        Me.lblCab9.Text = "Blind."
        Me.lblCab10.Location = New System.Drawing.Point(1820, 170)
        Me.lblCab10.Name = "lblCab10"
        Me.lblCab10.Size = New System.Drawing.Size(140, 45)
        Me.lblCab10.Text = "Kit gás"
        Me.lblCab11.Location = New System.Drawing.Point(1960, 170)
        Me.lblCab11.Name = "lblCab11"
        Me.lblCab11.Size = New System.Drawing.Size(200, 45)
        Me.lblCab11.Text = "Rastreador"
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.lblCorretora, Me.lblTitulo, Me.lblDataHora, Me.pgiPagina, Me.lblCab0, Me.lblCab1, Me.lblCab2, Me.lblCab3, Me.lblCab4, Me.lblCab5, Me.lblCab6, Me.lblCab7, Me.lblCab8, Me.lblCab9, Me.lblCab10, Me.lblCab11})
        Me.PageHeader.Height = 320
        Me.PageHeader.Name = "PageHeader"
        Me.lblitem.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.item", "")})
        Me.lblitem.Location = New System.Drawing.Point(0, 0)
        Me.lblitem.Name = "lblitem"
        Me.lblitem.Size = New System.Drawing.Size(100, 45)
        Me.lbldescricao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.descricao", "")})
        Me.lbldescricao.Location = New System.Drawing.Point(100, 0)
        Me.lbldescricao.Name = "lbldescricao"
        Me.lbldescricao.Size = New System.Drawing.Size(500, 45)
        Me.lblano.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.ano", "")})
        Me.lblano.Location = New System.Drawing.Point(600, 0)
        Me.lblano.Name = "lblano"
        Me.lblano.Size = New System.Drawing.Size(180, 45)
        Me.lblzero.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.zero", "")})
        Me.lblzero.Location = New System.Drawing.Point(780, 0)
        Me.lblzero.Name = "lblzero"
        Me.lblzero.Size = New System.Drawing.Size(80, 45)
        Me.lblportas.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.portas", "")})
        Me.lblportas.Location = New System.Drawing.Point(860, 0)
        Me.lblportas.Name = "lblportas"
        Me.lblportas.Size = New System.Drawing.Size(100, 45)
        Me.lblcombustivel.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.combustivel", "")})
        Me.lblcombustivel.Location = New System.Drawing.Point(960, 0)
        Me.lblcombustivel.Name = "lblcombustivel"
        Me.lblcombustivel.Size = New System.Drawing.Size(200, 45)
        Me.lblbonus.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.bonus", "")})
        Me.lblbonus.Location = New System.Drawing.Point(1160, 0)
        Me.lblbonus.Name = "lblbonus"
        Me.lblbonus.Size = New System.Drawing.Size(100, 45)
        Me.lblplaca.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.placa", "")})
        Me.lblplaca.Location = New System.Drawing.Point(1260, 0)
        Me.lblplaca.Name = "lblplaca"
        Me.lblplaca.Size = New System.Drawing.Size(180, 45)
        Me.lblchassi.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.chassi", "")})
        Me.lblchassi.Location = New System.Drawing.Point(1440, 0)
        Me.lblchassi.Name = "lblchassi"
        Me.lblchassi.Size = New System.Drawing.Size(300, 45)
        Me.lblblindado.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.blindado", "")})
        Me.lblblindado.Location = New System.Drawing.Point(1740, 0)
        Me.lblblindado.Name = "lblblindado"
        Me.lblblindado.Size = New System.Drawing.Size(80, 45)
        Me.lblkitgas.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.kitgas", "")})
        Me.lblkitgas.Location = New System.Drawing.Point(1820, 0)
        Me.lblkitgas.Name = "lblkitgas"
        Me.lblkitgas.Size = New System.Drawing.Size(140, 45)
        Me.lblrastreador.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens_auto.rastreador", "")})
        Me.lblrastreador.Location = New System.Drawing.Point(1960, 0)
        Me.lblrastreador.Name = "lblrastreador"
        Me.lblrastreador.Size = New System.Drawing.Size(200, 45)
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblitem, Me.lbldescricao, Me.lblano, Me.lblzero, Me.lblportas, Me.lblcombustivel, Me.lblbonus, Me.lblplaca, Me.lblchassi, Me.lblblindado, Me.lblkitgas, Me.lblrastreador})
        Me.Detail.Height = 50
        Me.Detail.Name = "Detail"
        Me.PageFooter.Height = 50
        Me.PageFooter.Name = "PageFooter"
        Me.DsDevSeguros1.DataSetName = "dsDevSeguros"
        Me.DsDevSeguros1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.PageHeader, Me.Detail, Me.PageFooter})
        Me.DataMember = "itens_auto"
        Me.DataSource = Me.DsDevSeguros1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Landscape = True
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me.DsDevSeguros1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblCorretora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pgiPagina As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblCab0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCab11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblitem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbldescricao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblano As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblzero As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblportas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblcombustivel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblbonus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblplaca As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblchassi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblblindado As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblkitgas As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblrastreador As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents DsDevSeguros1 As CydeVel.dsDevSeguros
End Class
