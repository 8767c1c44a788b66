<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptReciboApolice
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
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel
        Me.pgiPagina = New DevExpress.XtraReports.UI.XRPageInfo
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCapNome = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNome = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTable1Row1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCapSeguradora = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSeguradora = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCapRamo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblRamo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCapApolice = New DevExpress.XtraReports.UI.XRLabel
        Me.lblApolice = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCapProposta = New DevExpress.XtraReports.UI.XRLabel
        Me.lblProposta = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCapVigencia = New DevExpress.XtraReports.UI.XRLabel
        Me.lblVigencia = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCapDescricao = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDescricao = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblObs = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCidade = New DevExpress.XtraReports.UI.XRLabel
        Me.lblData = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTable2Row1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2Row2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.DsRenovacoes1 = New CydeVel.dsRenovacoes
        CType(Me.DsRenovacoes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pctLogo.Location = New System.Drawing.Point(0, 0)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.Size = New System.Drawing.Size(400, 150)
        Me.lblCorretora.Location = New System.Drawing.Point(420, 0)
        Me.lblCorretora.Name = "lblCorretora"
        Me.lblCorretora.Size = New System.Drawing.Size(1000, 45)
        Me.lblCorretora.Text = ""
        Me.lblDataHora.Location = New System.Drawing.Point(1440, 60)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Size = New System.Drawing.Size(400, 45)
        Me.lblDataHora.Text = ""
        Me.pgiPagina.Location = New System.Drawing.Point(1840, 60)
        Me.pgiPagina.Name = "pgiPagina"
        Me.pgiPagina.Size = New System.Drawing.Size(60, 45)
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.lblCorretora, Me.lblDataHora, Me.pgiPagina})
        Me.PageHeader.Height = 210
        Me.PageHeader.Name = "PageHeader"
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(1900, 45)
        Me.lblTitulo.Text = ""
        Me.lblCapNome.Location = New System.Drawing.Point(0, 80)
        Me.lblCapNome.Name = "lblCapNome"
        Me.lblCapNome.Size = New System.Drawing.Size(300, 45)
        Me.lblCapNome.Text = "Segurado:"
        Me.lblNome.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.nome", "")})
        Me.lblNome.Location = New System.Drawing.Point(300, 80)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(1600, 45)
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Size = New System.Drawing.Size(300, 50)
        Me.XrTableCell4.Text = "CPF"
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.cpf", "")})
        Me.XrTableCell3.Location = New System.Drawing.Point(300, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Size = New System.Drawing.Size(600, 50)
        Me.XrTable1Row1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell3})
        Me.XrTable1Row1.Name = "XrTable1Row1"
        Me.XrTable1Row1.Size = New System.Drawing.Size(900, 50)
        Me.XrTable1.Location = New System.Drawing.Point(0, 130)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTable1Row1})
        Me.XrTable1.Size = New System.Drawing.Size(900, 50)
        Me.lblCapSeguradora.Location = New System.Drawing.Point(0, 180)
        Me.lblCapSeguradora.Name = "lblCapSeguradora"
        Me.lblCapSeguradora.Size = New System.Drawing.Size(300, 45)
        Me.lblCapSeguradora.Text = "Seguradora:"
        Me.lblSeguradora.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.seguradora", "")})
        Me.lblSeguradora.Location = New System.Drawing.Point(300, 180)
        Me.lblSeguradora.Name = "lblSeguradora"
        Me.lblSeguradora.Size = New System.Drawing.Size(700, 45)
        Me.lblCapRamo.Location = New System.Drawing.Point(1050, 180)
        Me.lblCapRamo.Name = "lblCapRamo"
        Me.lblCapRamo.Size = New System.Drawing.Size(200, 45)
        Me.lblCapRamo.Text = "Ramo:"
        Me.lblRamo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.ramo", "")})
        Me.lblRamo.Location = New System.Drawing.Point(1250, 180)
        Me.lblRamo.Name = "lblRamo"
        Me.lblRamo.Size = New System.Drawing.Size(650, 45)
        Me.lblCapApolice.Location = New System.Drawing.Point(0, 230)
        Me.lblCapApolice.Name = "lblCapApolice"
        Me.lblCapApolice.Size = New System.Drawing.Size(300, 45)
        Me.lblCapApolice.Text = "Apólice:"
        Me.lblApolice.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.apolice", "")})
        Me.lblApolice.Location = New System.Drawing.Point(300, 230)
        Me.lblApolice.Name = "lblApolice"
        Me.lblApolice.Size = New System.Drawing.Size(700, 45)
        Me.lblCapProposta.Location = New System.Drawing.Point(1050, 230)
        Me.lblCapProposta.Name = "lblCapProposta"
        Me.lblCapProposta.Size = New System.Drawing.Size(200, 45)
        Me.lblCapProposta.Text = "Proposta:"
        Me.lblProposta.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.proposta", "")})
        Me.lblProposta.Location = New System.Drawing.Point(1250, 230)
        Me.lblProposta.Name = "lblProposta"
        Me.lblProposta.Size = New System.Drawing.Size(650, 45)
        Me.lblCapVigencia.Location = New System.Drawing.Point(0, 280)
        Me.lblCapVigencia.Name = "lblCapVigencia"
        Me.lblCapVigencia.Size = New System.Drawing.Size(300, 45)
        Me.lblCapVigencia.Text = "Vigência:"
        Me.lblVigencia.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.vigencia", "")})
        Me.lblVigencia.Location = New System.Drawing.Point(300, 280)
        Me.lblVigencia.Name = "lblVigencia"
        Me.lblVigencia.Size = New System.Drawing.Size(1600, 45)
        Me.lblCapDescricao.Location = New System.Drawing.Point(0, 330)
        Me.lblCapDescricao.Name = "lblCapDescricao"
        Me.lblCapDescricao.Size = New System.Drawing.Size(300, 45)
        Me.lblCapDescricao.Text = "Descrição:"
        Me.lblDescricao.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.descricao", "")})
        Me.lblDescricao.Location = New System.Drawing.Point(300, 330)
        Me.lblDescricao.Name = "lblDescricao"
        Me.lblDescricao.Size = New System.Drawing.Size(1600, 45)
        Me.XrLabel1.Location = New System.Drawing.Point(0, 380)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Size = New System.Drawing.Size(1900, 45)
        Me.XrLabel1.Text = ""
        Me.lblObs.Location = New System.Drawing.Point(0, 480)
        Me.lblObs.Name = "lblObs"
        Me.lblObs.Size = New System.Drawing.Size(1900, 45)
        Me.lblObs.Text = ""
        Me.lblCidade.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.cidade", "")})
        Me.lblCidade.Location = New System.Drawing.Point(0, 630)
        Me.lblCidade.Name = "lblCidade"
        Me.lblCidade.Size = New System.Drawing.Size(600, 45)
        Me.lblData.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.data", "")})
        Me.lblData.Location = New System.Drawing.Point(650, 630)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(400, 45)
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Size = New System.Drawing.Size(900, 50)
        Me.XrTableCell21.Text = ""
        Me.XrTableCell25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.nomeassina", "")})
        Me.XrTableCell25.Location = New System.Drawing.Point(900, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Size = New System.Drawing.Size(600, 50)
        Me.XrTable2Row1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell25})
        Me.XrTable2Row1.Name = "XrTable2Row1"
        Me.XrTable2Row1.Size = New System.Drawing.Size(1500, 50)
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Size = New System.Drawing.Size(900, 50)
        Me.XrTableCell23.Text = ""
        Me.XrTableCell24.Location = New System.Drawing.Point(900, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Size = New System.Drawing.Size(150, 50)
        Me.XrTableCell24.Text = "RG"
        Me.XrTableCell22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "reciboapolice.rg", "")})
        Me.XrTableCell22.Location = New System.Drawing.Point(1050, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Size = New System.Drawing.Size(450, 50)
        Me.XrTable2Row2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell22})
        Me.XrTable2Row2.Name = "XrTable2Row2"
        Me.XrTable2Row2.Size = New System.Drawing.Size(1500, 50)
        Me.XrTable2.Location = New System.Drawing.Point(0, 730)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTable2Row1, Me.XrTable2Row2})
        Me.XrTable2.Size = New System.Drawing.Size(1500, 100)
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo, Me.lblCapNome, Me.lblNome, Me.XrTable1, Me.lblCapSeguradora, Me.lblSeguradora, Me.lblCapRamo, Me.lblRamo, Me.lblCapApolice, Me.lblApolice, Me.lblCapProposta, Me.lblProposta, Me.lblCapVigencia, Me.lblVigencia, Me.lblCapDescricao, Me.lblDescricao, Me.XrLabel1, Me.lblObs, Me.lblCidade, Me.lblData, Me.XrTable2})
        Me.Detail.Height = 780
        Me.Detail.Name = "Detail"
        Me.PageFooter.Height = 50
        Me.PageFooter.Name = "PageFooter"
        Me.DsRenovacoes1.DataSetName = "dsRenovacoes"
        Me.DsRenovacoes1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.PageHeader, Me.Detail, Me.PageFooter})
        Me.DataMember = "reciboapolice"
        Me.DataSource = Me.DsRenovacoes1
        Me.Dpi = 254.0!
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me.DsRenovacoes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblCorretora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pgiPagina As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapNome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable1Row1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblCapSeguradora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSeguradora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapRamo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRamo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapApolice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblApolice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapProposta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProposta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapVigencia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVigencia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCapDescricao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDescricao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObs As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCidade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTable2Row1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2Row2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents DsRenovacoes1 As CydeVel.dsRenovacoes
End Class
