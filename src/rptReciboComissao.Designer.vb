<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptReciboComissao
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
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.lblCorretora = New DevExpress.XtraReports.UI.XRLabel
        Me.lblRecibo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblValor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTexto = New DevExpress.XtraReports.UI.XRLabel
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.lblProdutor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCPF = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.DsRenovacoes1 = New dsRenovacoes
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCorretora, Me.lblRecibo, Me.lblValor, Me.lblTexto, Me.lblData, Me.XrLine1, Me.lblProdutor, Me.lblCPF})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 800
        Me.Detail.Name = "Detail"
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDataHora, Me.XrPageInfo1})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 50
        Me.PageFooter.Name = "PageFooter"
        Me.lblCorretora.Dpi = 254.0!
        Me.lblCorretora.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblCorretora.Location = New System.Drawing.Point(0, 0)
        Me.lblCorretora.Name = "lblCorretora"
        Me.lblCorretora.Size = New System.Drawing.Size(1900, 60)
        Me.lblCorretora.Text = "corretora"
        Me.lblCorretora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblRecibo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.recibo", "")})
        Me.lblRecibo.Dpi = 254.0!
        Me.lblRecibo.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblRecibo.Location = New System.Drawing.Point(0, 120)
        Me.lblRecibo.Name = "lblRecibo"
        Me.lblRecibo.Size = New System.Drawing.Size(1300, 55)
        Me.lblRecibo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblValor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.valor", "")})
        Me.lblValor.Dpi = 254.0!
        Me.lblValor.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblValor.Location = New System.Drawing.Point(1300, 120)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Size = New System.Drawing.Size(600, 55)
        Me.lblValor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblTexto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.texto", "")})
        Me.lblTexto.Dpi = 254.0!
        Me.lblTexto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblTexto.Location = New System.Drawing.Point(0, 230)
        Me.lblTexto.Multiline = True
        Me.lblTexto.Name = "lblTexto"
        Me.lblTexto.Size = New System.Drawing.Size(1900, 200)
        Me.lblTexto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblData.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.data", "")})
        Me.lblData.Dpi = 254.0!
        Me.lblData.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblData.Location = New System.Drawing.Point(0, 480)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(1900, 50)
        Me.lblData.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.Location = New System.Drawing.Point(900, 650)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(1000, 5)
        Me.lblProdutor.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.produtor", "")})
        Me.lblProdutor.Dpi = 254.0!
        Me.lblProdutor.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblProdutor.Location = New System.Drawing.Point(900, 660)
        Me.lblProdutor.Name = "lblProdutor"
        Me.lblProdutor.Size = New System.Drawing.Size(1000, 50)
        Me.lblProdutor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblCPF.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "recibocomissao.cpf", "")})
        Me.lblCPF.Dpi = 254.0!
        Me.lblCPF.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblCPF.Location = New System.Drawing.Point(900, 710)
        Me.lblCPF.Name = "lblCPF"
        Me.lblCPF.Size = New System.Drawing.Size(1000, 50)
        Me.lblCPF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.lblDataHora.Dpi = 254.0!
        Me.lblDataHora.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.lblDataHora.Location = New System.Drawing.Point(1450, 0)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Size = New System.Drawing.Size(370, 42)
        Me.lblDataHora.Text = ""
        Me.lblDataHora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.XrPageInfo1.Location = New System.Drawing.Point(1820, 0)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Size = New System.Drawing.Size(80, 42)
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter})
        Me.DataMember = "recibocomissao"
        Me.DataSource = Me.DsRenovacoes1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblCorretora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRecibo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTexto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblProdutor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCPF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents DsRenovacoes1 As dsRenovacoes
End Class
