<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptGrupoMovimento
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
        Me.lbloperacao = New DevExpress.XtraReports.UI.XRLabel
        Me.lbldtoperacao = New DevExpress.XtraReports.UI.XRLabel
        Me.lbltipo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblnome = New DevExpress.XtraReports.UI.XRLabel
        Me.lblnascimento = New DevExpress.XtraReports.UI.XRLabel
        Me.lblidade = New DevExpress.XtraReports.UI.XRLabel
        Me.lblecivil = New DevExpress.XtraReports.UI.XRLabel
        Me.lblsexo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblvigencia = New DevExpress.XtraReports.UI.XRLabel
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
        Me.lblCab0.Size = New System.Drawing.Size(200, 45)
        Me.lblCab0.Text = "Operação"
        Me.lblCab1.Location = New System.Drawing.Point(200, 170)
        Me.lblCab1.Name = "lblCab1"
        Me.lblCab1.Size = New System.Drawing.Size(200, 45)
        Me.lblCab1.Text = "Data"
        Me.lblCab2.Location = New System.Drawing.Point(400, 170)
        Me.lblCab2.Name = "lblCab2"
        Me.lblCab2.Size = New System.Drawing.Size(120, 45)
        Me.lblCab2.Text = "Tipo"
        Me.lblCab3.Location = New System.Drawing.Point(520, 170)
        Me.lblCab3.Name = "lblCab3"
        Me.lblCab3.Size = New System.Drawing.Size(560, 45)
        Me.lblCab3.Text = "Nome"
        Me.lblCab4.Location = New System.Drawing.Point(1080, 170)
        Me.lblCab4.Name = "lblCab4"
        Me.lblCab4.Size = New System.Drawing.Size(200, 45)
        Me.lblCab4.Text = "Nascimento"
        Me.lblCab5.Location = New System.Drawing.Point(1280, 170)
        Me.lblCab5.Name = "lblCab5"
        Me.lblCab5.Size = New System.Drawing.Size(100, 45)
        Me.lblCab5.Text = "Idade"
        Me.lblCab6.Location = New System.Drawing.Point(1380, 170)
        Me.lblCab6.Name = "lblCab6"
        Me.lblCab6.Size = New System.Drawing.Size(200, 45)
        Me.lblCab6.Text = "Est. civil"
        Me.lblCab7.Location = New System.Drawing.Point(1580, 170)
        Me.lblCab7.Name = "lblCab7"
        Me.lblCab7.Size = New System.Drawing.Size(80, 45)
        Me.lblCab7.Text = "Sexo"
        Me.lblCab8.Location = New System.Drawing.Point(1660, 170)
        Me.lblCab8.Name = "lblCab8"
        Me.lblCab8.Size = New System.Drawing.Size(250, 45)
        Me.lblCab8.Text = "Vigência"
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.lblCorretora, Me.lblTitulo, Me.lblDataHora, Me.pgiPagina, Me.lblCab0, Me.lblCab1, Me.lblCab2, Me.lblCab3, Me.lblCab4, Me.lblCab5, Me.lblCab6, Me.lblCab7, Me.lblCab8})
        Me.PageHeader.Height = 320
        Me.PageHeader.Name = "PageHeader"
        Me.lbloperacao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.operacao", "")})
        Me.lbloperacao.Location = New System.Drawing.Point(0, 0)
        Me.lbloperacao.Name = "lbloperacao"
        Me.lbloperacao.Size = New System.Drawing.Size(200, 45)
        Me.lbldtoperacao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.dtoperacao", "")})
        Me.lbldtoperacao.Location = New System.Drawing.Point(200, 0)
        Me.lbldtoperacao.Name = "lbldtoperacao"
        Me.lbldtoperacao.Size = New System.Drawing.Size(200, 45)
        Me.lbltipo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.tipo", "")})
        Me.lbltipo.Location = New System.Drawing.Point(400, 0)
        Me.lbltipo.Name = "lbltipo"
        Me.lbltipo.Size = New System.Drawing.Size(120, 45)
        Me.lblnome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.nome", "")})
        Me.lblnome.Location = New System.Drawing.Point(520, 0)
        Me.lblnome.Name = "lblnome"
        Me.lblnome.Size = New System.Drawing.Size(560, 45)
        Me.lblnascimento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.nascimento", "")})
        Me.lblnascimento.Location = New System.Drawing.Point(1080, 0)
        Me.lblnascimento.Name = "lblnascimento"
        Me.lblnascimento.Size = New System.Drawing.Size(200, 45)
        Me.lblidade.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.idade", "")})
        Me.lblidade.Location = New System.Drawing.Point(1280, 0)
        Me.lblidade.Name = "lblidade"
        Me.lblidade.Size = New System.Drawing.Size(100, 45)
        Me.lblecivil.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.ecivil", "")})
        Me.lblecivil.Location = New System.Drawing.Point(1380, 0)
        Me.lblecivil.Name = "lblecivil"
        Me.lblecivil.Size = New System.Drawing.Size(200, 45)
        Me.lblsexo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.sexo", "")})
        Me.lblsexo.Location = New System.Drawing.Point(1580, 0)
        Me.lblsexo.Name = "lblsexo"
        Me.lblsexo.Size = New System.Drawing.Size(80, 45)
        Me.lblvigencia.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "grupo_movimento.vigencia", "")})
        Me.lblvigencia.Location = New System.Drawing.Point(1660, 0)
        Me.lblvigencia.Name = "lblvigencia"
        Me.lblvigencia.Size = New System.Drawing.Size(250, 45)
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lbloperacao, Me.lbldtoperacao, Me.lbltipo, Me.lblnome, Me.lblnascimento, Me.lblidade, Me.lblecivil, Me.lblsexo, Me.lblvigencia})
        Me.Detail.Height = 50
        Me.Detail.Name = "Detail"
        Me.PageFooter.Height = 50
        Me.PageFooter.Name = "PageFooter"
        Me.DsDevSeguros1.DataSetName = "dsDevSeguros"
        Me.DsDevSeguros1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.PageHeader, Me.Detail, Me.PageFooter})
        Me.DataMember = "grupo_movimento"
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
    Friend WithEvents lbloperacao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbldtoperacao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbltipo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblnome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblnascimento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblidade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblecivil As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblsexo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblvigencia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents DsDevSeguros1 As CydeVel.dsDevSeguros
End Class
