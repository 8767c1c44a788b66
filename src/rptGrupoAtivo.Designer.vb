<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGrupoAtivo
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lbltipo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblnome = New DevExpress.XtraReports.UI.XRLabel
        Me.lblnascimento = New DevExpress.XtraReports.UI.XRLabel
        Me.lblidade = New DevExpress.XtraReports.UI.XRLabel
        Me.lblecivil = New DevExpress.XtraReports.UI.XRLabel
        Me.lblsexo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblinclusao = New DevExpress.XtraReports.UI.XRLabel
        Me.lblinicio = New DevExpress.XtraReports.UI.XRLabel
        Me.lblcontribuicao = New DevExpress.XtraReports.UI.XRLabel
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
        Me.lblCab0.Size = New System.Drawing.Size(120, 45)
        Me.lblCab0.Text = "Tipo"
        Me.lblCab1.Location = New System.Drawing.Point(120, 170)
        Me.lblCab1.Name = "lblCab1"
        Me.lblCab1.Size = New System.Drawing.Size(600, 45)
        Me.lblCab1.Text = "Nome"
        Me.lblCab2.Location = New System.Drawing.Point(720, 170)
        Me.lblCab2.Name = "lblCab2"
        Me.lblCab2.Size = New System.Drawing.Size(200, 45)
        Me.lblCab2.Text = "Nascimento"
        Me.lblCab3.Location = New System.Drawing.Point(920, 170)
        Me.lblCab3.Name = "lblCab3"
        Me.lblCab3.Size = New System.Drawing.Size(100, 45)
        Me.lblCab3.Text = "Idade"
        Me.lblCab4.Location = New System.Drawing.Point(1020, 170)
        Me.lblCab4.Name = "lblCab4"
        Me.lblCab4.Size = New System.Drawing.Size(200, 45)
        Me.lblCab4.Text = "Est. civil"
        Me.lblCab5.Location = New System.Drawing.Point(1220, 170)
        Me.lblCab5.Name = "lblCab5"
        Me.lblCab5.Size = New System.Drawing.Size(80, 45)
        Me.lblCab5.Text = "Sexo"
        Me.lblCab6.Location = New System.Drawing.Point(1300, 170)
        Me.lblCab6.Name = "lblCab6"
        Me.lblCab6.Size = New System.Drawing.Size(200, 45)
        Me.lblCab6.Text = "Inclusão"
        Me.lblCab7.Location = New System.Drawing.Point(1500, 170)
        Me.lblCab7.Name = "lblCab7"
        Me.lblCab7.Size = New System.Drawing.Size(200, 45)
        Me.lblCab7.Text = "Início"
        Me.lblCab8.Location = New System.Drawing.Point(1700, 170)
        Me.lblCab8.Name = "lblCab8"
        Me.lblCab8.Size = New System.Drawing.Size(200, 45)
        Me.lblCab8.Text = "Contribuição"
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.lblCorretora, Me.lblTitulo, Me.lblDataHora, Me.pgiPagina, Me.lblCab0, Me.lblCab1, Me.lblCab2, Me.lblCab3, Me.lblCab4, Me.lblCab5, Me.lblCab6, Me.lblCab7, Me.lblCab8})
        Me.PageHeader.Height = 320
        Me.PageHeader.Name = "PageHeader"
        Me.lbltipo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.tipo", "")})
        Me.lbltipo.Location = New System.Drawing.Point(0, 0)
        Me.lbltipo.Name = "lbltipo"
        Me.lbltipo.Size = New System.Drawing.Size(120, 45)
        Me.lblnome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.nome", "")})
        Me.lblnome.Location = New System.Drawing.Point(120, 0)
        Me.lblnome.Name = "lblnome"
        Me.lblnome.Size = New System.Drawing.Size(600, 45)
        Me.lblnascimento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.nascimento", "")})
        Me.lblnascimento.Location = New System.Drawing.Point(720, 0)
        Me.lblnascimento.Name = "lblnascimento"
        Me.lblnascimento.Size = New System.Drawing.Size(200, 45)
        Me.lblidade.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.idade", "")})
        Me.lblidade.Location = New System.Drawing.Point(920, 0)
        Me.lblidade.Name = "lblidade"
        Me.lblidade.Size = New System.Drawing.Size(100, 45)
        Me.lblecivil.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.ecivil", "")})
        Me.lblecivil.Location = New System.Drawing.Point(1020, 0)
        Me.lblecivil.Name = "lblecivil"
        Me.lblecivil.Size = New System.Drawing.Size(200, 45)
        Me.lblsexo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.sexo", "")})
        Me.lblsexo.Location = New System.Drawing.Point(1220, 0)
        Me.lblsexo.Name = "lblsexo"
        Me.lblsexo.Size = New System.Drawing.Size(80, 45)
        Me.lblinclusao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.inclusao", "")})
        Me.lblinclusao.Location = New System.Drawing.Point(1300, 0)
        Me.lblinclusao.Name = "lblinclusao"
        Me.lblinclusao.Size = New System.Drawing.Size(200, 45)
        Me.lblinicio.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.inicio", "")})
        Me.lblinicio.Location = New System.Drawing.Point(1500, 0)
        Me.lblinicio.Name = "lblinicio"
        Me.lblinicio.Size = New System.Drawing.Size(200, 45)
        Me.lblcontribuicao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_ativo.contribuicao", "")})
        Me.lblcontribuicao.Location = New System.Drawing.Point(1700, 0)
        Me.lblcontribuicao.Name = "lblcontribuicao"
        Me.lblcontribuicao.Size = New System.Drawing.Size(200, 45)
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lbltipo, Me.lblnome, Me.lblnascimento, Me.lblidade, Me.lblecivil, Me.lblsexo, Me.lblinclusao, Me.lblinicio, Me.lblcontribuicao})
        Me.Detail.Height = 50
        Me.Detail.Name = "Detail"
        Me.PageFooter.Height = 50
        Me.PageFooter.Name = "PageFooter"
        Me.DsDevSeguros1.DataSetName = "dsDevSeguros"
        Me.DsDevSeguros1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.PageHeader, Me.Detail, Me.PageFooter})
        Me.DataMember = "grupo_ativo"
        Me.DataSource = Me.DsDevSeguros1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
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
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lbltipo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblnome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblnascimento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblidade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblecivil As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblsexo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblinclusao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblinicio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblcontribuicao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents DsDevSeguros1 As CydeVel.dsDevSeguros
End Class
