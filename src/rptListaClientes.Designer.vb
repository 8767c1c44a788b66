<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptlistaclientes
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.lblCorretora = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.lblCodcli = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNome = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStatus = New DevExpress.XtraReports.UI.XRLabel
        Me.lblProdutor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCpf = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNascimento = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDocumento = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOrgao = New DevExpress.XtraReports.UI.XRLabel
        Me.lblEmissao = New DevExpress.XtraReports.UI.XRLabel
        Me.lblEcivil = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSexo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLinha2 = New DevExpress.XtraReports.UI.XRLabel
        Me.DsRenovacoes1 = New CydeVel.dsRenovacoes
        CType(Me.DsRenovacoes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblCorretora.Dpi = 254.0!
        Me.lblCorretora.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorretora.Location = New System.Drawing.Point(0, 0)
        Me.lblCorretora.Name = "lblCorretora"
        Me.lblCorretora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCorretora.Size = New System.Drawing.Size(1600, 60)
        Me.lblCorretora.StylePriority.UseFont = False
        Me.lblCorretora.Text = "Corretora"
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitulo.Location = New System.Drawing.Point(0, 65)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitulo.Size = New System.Drawing.Size(1600, 60)
        Me.lblTitulo.StylePriority.UseFont = False
        Me.lblTitulo.Text = "Relação de Clientes"
        Me.lblDataHora.Dpi = 254.0!
        Me.lblDataHora.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataHora.Location = New System.Drawing.Point(1300, 160)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDataHora.Size = New System.Drawing.Size(520, 42)
        Me.lblDataHora.StylePriority.UseFont = False
        Me.lblDataHora.Text = "Data - Hora - Página:"
        Me.lblDataHora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(0, 190)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(150, 40)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Código"
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(150, 190)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(750, 40)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Nome / CPF-CNPJ"
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(900, 190)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(300, 40)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "Status"
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(1200, 190)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(400, 40)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Produtor"
        Me.pctLogo.Dpi = 254.0!
        Me.pctLogo.Location = New System.Drawing.Point(1651, 0)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.Size = New System.Drawing.Size(300, 150)
        Me.pctLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Location = New System.Drawing.Point(1820, 160)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Size = New System.Drawing.Size(74, 42)
        Me.lblCodcli.Dpi = 254.0!
        Me.lblCodcli.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.codcli", "")})
        Me.lblCodcli.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodcli.Location = New System.Drawing.Point(0, 0)
        Me.lblCodcli.Name = "lblCodcli"
        Me.lblCodcli.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCodcli.Size = New System.Drawing.Size(150, 40)
        Me.lblCodcli.StylePriority.UseFont = False
        Me.lblCodcli.Text = "codcli"
        Me.lblNome.Dpi = 254.0!
        Me.lblNome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.nome", "")})
        Me.lblNome.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.Location = New System.Drawing.Point(150, 0)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNome.Size = New System.Drawing.Size(750, 40)
        Me.lblNome.StylePriority.UseFont = False
        Me.lblNome.Text = "nome"
        Me.lblStatus.Dpi = 254.0!
        Me.lblStatus.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.status", "")})
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(900, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblStatus.Size = New System.Drawing.Size(300, 40)
        Me.lblStatus.StylePriority.UseFont = False
        Me.lblStatus.Text = "status"
        Me.lblProdutor.Dpi = 254.0!
        Me.lblProdutor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.produtor", "")})
        Me.lblProdutor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProdutor.Location = New System.Drawing.Point(1200, 0)
        Me.lblProdutor.Name = "lblProdutor"
        Me.lblProdutor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblProdutor.Size = New System.Drawing.Size(500, 40)
        Me.lblProdutor.StylePriority.UseFont = False
        Me.lblProdutor.Text = "produtor"
        Me.lblCpf.Dpi = 254.0!
        Me.lblCpf.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.cpf", "")})
        Me.lblCpf.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCpf.Location = New System.Drawing.Point(150, 40)
        Me.lblCpf.Name = "lblCpf"
        Me.lblCpf.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblCpf.Size = New System.Drawing.Size(350, 40)
        Me.lblCpf.StylePriority.UseFont = False
        Me.lblCpf.Text = "cpf"
        Me.lblNascimento.Dpi = 254.0!
        Me.lblNascimento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.nascimento", "")})
        Me.lblNascimento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNascimento.Location = New System.Drawing.Point(500, 40)
        Me.lblNascimento.Name = "lblNascimento"
        Me.lblNascimento.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblNascimento.Size = New System.Drawing.Size(250, 40)
        Me.lblNascimento.StylePriority.UseFont = False
        Me.lblNascimento.Text = "nascimento"
        Me.lblDocumento.Dpi = 254.0!
        Me.lblDocumento.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.documento", "")})
        Me.lblDocumento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocumento.Location = New System.Drawing.Point(750, 40)
        Me.lblDocumento.Name = "lblDocumento"
        Me.lblDocumento.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDocumento.Size = New System.Drawing.Size(450, 40)
        Me.lblDocumento.StylePriority.UseFont = False
        Me.lblDocumento.Text = "documento"
        Me.lblOrgao.Dpi = 254.0!
        Me.lblOrgao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.orgao", "")})
        Me.lblOrgao.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrgao.Location = New System.Drawing.Point(1200, 40)
        Me.lblOrgao.Name = "lblOrgao"
        Me.lblOrgao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblOrgao.Size = New System.Drawing.Size(200, 40)
        Me.lblOrgao.StylePriority.UseFont = False
        Me.lblOrgao.Text = "orgao"
        Me.lblEmissao.Dpi = 254.0!
        Me.lblEmissao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.emissao", "")})
        Me.lblEmissao.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmissao.Location = New System.Drawing.Point(1400, 40)
        Me.lblEmissao.Name = "lblEmissao"
        Me.lblEmissao.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblEmissao.Size = New System.Drawing.Size(200, 40)
        Me.lblEmissao.StylePriority.UseFont = False
        Me.lblEmissao.Text = "emissao"
        Me.lblEcivil.Dpi = 254.0!
        Me.lblEcivil.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.ecivil", "")})
        Me.lblEcivil.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEcivil.Location = New System.Drawing.Point(1600, 40)
        Me.lblEcivil.Name = "lblEcivil"
        Me.lblEcivil.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblEcivil.Size = New System.Drawing.Size(150, 40)
        Me.lblEcivil.StylePriority.UseFont = False
        Me.lblEcivil.Text = "ecivil"
        Me.lblSexo.Dpi = 254.0!
        Me.lblSexo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.sexo", "")})
        Me.lblSexo.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexo.Location = New System.Drawing.Point(1750, 40)
        Me.lblSexo.Name = "lblSexo"
        Me.lblSexo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblSexo.Size = New System.Drawing.Size(200, 40)
        Me.lblSexo.StylePriority.UseFont = False
        Me.lblSexo.Text = "sexo"
        Me.lblLinha2.Dpi = 254.0!
        Me.lblLinha2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.linha2", "")})
        Me.lblLinha2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinha2.Location = New System.Drawing.Point(150, 80)
        Me.lblLinha2.Name = "lblLinha2"
        Me.lblLinha2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblLinha2.Size = New System.Drawing.Size(1800, 40)
        Me.lblLinha2.StylePriority.UseFont = False
        Me.lblLinha2.Text = "linha2"
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCodcli, Me.lblNome, Me.lblStatus, Me.lblProdutor, Me.lblCpf, Me.lblNascimento, Me.lblDocumento, Me.lblOrgao, Me.lblEmissao, Me.lblEcivil, Me.lblSexo, Me.lblLinha2})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 130
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCorretora, Me.lblTitulo, Me.lblDataHora, Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.pctLogo, Me.XrPageInfo1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 230
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 60
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.DsRenovacoes1.DataSetName = "dsRenovacoes"
        Me.DsRenovacoes1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataMember = "clientes"
        Me.DataSource = Me.DsRenovacoes1
        Me.Dpi = 254.0!
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me.DsRenovacoes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblCorretora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblCodcli As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProdutor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCpf As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNascimento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDocumento As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOrgao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEmissao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEcivil As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSexo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLinha2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DsRenovacoes1 As CydeVel.dsRenovacoes
End Class
