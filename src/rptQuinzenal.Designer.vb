<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptQuinzenal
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
        Me.tabDetalhe = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblTitulo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNome = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDataHora = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.cellGrupo = New DevExpress.XtraReports.UI.XRTableCell
        Me.C01 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C02 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C03 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C04 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C05 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C06 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C07 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C08 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C09 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.C15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell101 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell104 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell109 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tabTipo = New DevExpress.XtraReports.UI.XRTableCell
        Me.DsRelatorios1 = New dsRelatorios
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 45
        Me.Detail.Name = "Detail"
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 190
        Me.PageHeader.Name = "PageHeader"
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 40
        Me.PageFooter.Name = "PageFooter"
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabDetalhe})
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitulo, Me.lblNome, Me.lblDataHora, Me.XrPageInfo1, Me.XrTable1})
        Me.lblTitulo.Dpi = 254.0!
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(2770, 55)
        Me.lblTitulo.Text = "Relatório de Contas a Pagar - Posição Quinzenal"
        Me.lblTitulo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblNome.Dpi = 254.0!
        Me.lblNome.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblNome.Location = New System.Drawing.Point(0, 55)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(2320, 42)
        Me.lblNome.Text = "nome"
        Me.lblNome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblDataHora.Dpi = 254.0!
        Me.lblDataHora.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.lblDataHora.Location = New System.Drawing.Point(2320, 55)
        Me.lblDataHora.Name = "lblDataHora"
        Me.lblDataHora.Size = New System.Drawing.Size(370, 42)
        Me.lblDataHora.Text = ""
        Me.lblDataHora.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.XrPageInfo1.Location = New System.Drawing.Point(2690, 55)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Size = New System.Drawing.Size(80, 42)
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Location = New System.Drawing.Point(0, 105)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(2771, 80)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellGrupo, Me.C01, Me.C02, Me.C03, Me.C04, Me.C05, Me.C06, Me.C07, Me.C08, Me.C09, Me.C10, Me.C11, Me.C12, Me.C13, Me.C14, Me.C15, Me.XrTableCell17, Me.XrTableCell18})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(2771, 80)
        Me.cellGrupo.Multiline = True
        Me.cellGrupo.Name = "cellGrupo"
        Me.cellGrupo.Size = New System.Drawing.Size(330, 80)
        Me.cellGrupo.Text = "Grupo/Conta"
        Me.cellGrupo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C01.Multiline = True
        Me.C01.Name = "C01"
        Me.C01.Size = New System.Drawing.Size(150, 80)
        Me.C01.Text = "C01"
        Me.C01.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C02.Multiline = True
        Me.C02.Name = "C02"
        Me.C02.Size = New System.Drawing.Size(150, 80)
        Me.C02.Text = "C02"
        Me.C02.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C03.Multiline = True
        Me.C03.Name = "C03"
        Me.C03.Size = New System.Drawing.Size(150, 80)
        Me.C03.Text = "C03"
        Me.C03.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C04.Multiline = True
        Me.C04.Name = "C04"
        Me.C04.Size = New System.Drawing.Size(150, 80)
        Me.C04.Text = "C04"
        Me.C04.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C05.Multiline = True
        Me.C05.Name = "C05"
        Me.C05.Size = New System.Drawing.Size(150, 80)
        Me.C05.Text = "C05"
        Me.C05.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C06.Multiline = True
        Me.C06.Name = "C06"
        Me.C06.Size = New System.Drawing.Size(150, 80)
        Me.C06.Text = "C06"
        Me.C06.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C07.Multiline = True
        Me.C07.Name = "C07"
        Me.C07.Size = New System.Drawing.Size(150, 80)
        Me.C07.Text = "C07"
        Me.C07.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C08.Multiline = True
        Me.C08.Name = "C08"
        Me.C08.Size = New System.Drawing.Size(150, 80)
        Me.C08.Text = "C08"
        Me.C08.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C09.Multiline = True
        Me.C09.Name = "C09"
        Me.C09.Size = New System.Drawing.Size(150, 80)
        Me.C09.Text = "C09"
        Me.C09.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C10.Multiline = True
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(150, 80)
        Me.C10.Text = "C10"
        Me.C10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C11.Multiline = True
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(150, 80)
        Me.C11.Text = "C11"
        Me.C11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C12.Multiline = True
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(150, 80)
        Me.C12.Text = "C12"
        Me.C12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C13.Multiline = True
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(150, 80)
        Me.C13.Text = "C13"
        Me.C13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C14.Multiline = True
        Me.C14.Name = "C14"
        Me.C14.Size = New System.Drawing.Size(150, 80)
        Me.C14.Text = "C14"
        Me.C14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.C15.Multiline = True
        Me.C15.Name = "C15"
        Me.C15.Size = New System.Drawing.Size(150, 80)
        Me.C15.Text = "C15"
        Me.C15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell17.Multiline = True
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Size = New System.Drawing.Size(190, 80)
        Me.XrTableCell17.Text = "TOTAL"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell18.Multiline = True
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Size = New System.Drawing.Size(1, 80)
        Me.XrTableCell18.Text = ""
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.tabDetalhe.Dpi = 254.0!
        Me.tabDetalhe.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.tabDetalhe.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tabDetalhe.Location = New System.Drawing.Point(0, 0)
        Me.tabDetalhe.Name = "tabDetalhe"
        Me.tabDetalhe.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.tabDetalhe.Size = New System.Drawing.Size(2771, 45)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell101, Me.XrTableCell102, Me.XrTableCell103, Me.XrTableCell104, Me.XrTableCell105, Me.XrTableCell106, Me.XrTableCell107, Me.XrTableCell108, Me.XrTableCell109, Me.XrTableCell110, Me.XrTableCell111, Me.XrTableCell112, Me.XrTableCell113, Me.XrTableCell114, Me.XrTableCell115, Me.XrTableCell116, Me.XrTableCell117, Me.tabTipo})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(2771, 45)
        Me.XrTableCell101.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.grupo", "")})
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Size = New System.Drawing.Size(330, 45)
        Me.XrTableCell101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell102.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col1", "")})
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell102.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell103.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col2", "")})
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell104.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col3", "")})
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell104.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell105.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col4", "")})
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell105.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell106.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col5", "")})
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell106.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell107.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col6", "")})
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell107.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell108.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col7", "")})
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell108.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell109.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col8", "")})
        Me.XrTableCell109.Name = "XrTableCell109"
        Me.XrTableCell109.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell109.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell110.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col9", "")})
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell110.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell111.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col10", "")})
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell112.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col11", "")})
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell112.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell113.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col12", "")})
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell113.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell114.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col13", "")})
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell114.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell115.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col14", "")})
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell115.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell116.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.col15", "")})
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Size = New System.Drawing.Size(150, 45)
        Me.XrTableCell116.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell117.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.total", "")})
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.Size = New System.Drawing.Size(190, 45)
        Me.XrTableCell117.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.tabTipo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "semanal.tipo", "")})
        Me.tabTipo.Name = "tabTipo"
        Me.tabTipo.Size = New System.Drawing.Size(1, 45)
        Me.tabTipo.Visible = False
        Me.tabTipo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataMember = "semanal"
        Me.DataSource = Me.DsRelatorios1
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2101
        Me.PageWidth = 2969
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents tabDetalhe As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTitulo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDataHora As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents cellGrupo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C01 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C02 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C03 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C04 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C05 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C06 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C07 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C08 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C09 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents C15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell101 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell102 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell103 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell104 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell105 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell106 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell107 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell108 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell109 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell110 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell111 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell112 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell113 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell114 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell115 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell116 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell117 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tabTipo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DsRelatorios1 As dsRelatorios
End Class
