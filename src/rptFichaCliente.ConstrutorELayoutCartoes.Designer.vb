<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptFichaCliente
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine
        Me.XrTable20 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.Cartoes = New DevExpress.XtraReports.UI.DetailReportBand
        Me.Detail7 = New DevExpress.XtraReports.UI.DetailBand
        Me.GroupHeader7 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter7 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine
        Me.XrTable25 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable24 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable22 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable21 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Cartoes})
        Me.Cartoes.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.GroupHeader7, Me.Detail7, Me.GroupFooter7})
        Me.Cartoes.DataMember = "cartoescliente"
        Me.Cartoes.Dpi = 254.0!
        Me.Cartoes.Level = 0
        Me.Cartoes.Name = "Cartoes"
        Me.GroupHeader7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo, Me.XrLabel45, Me.XrLabel46, Me.XrLine13, Me.XrLabel47, Me.XrLabel48, Me.XrLabel50, Me.XrLabel51, Me.XrLine14})
        Me.GroupHeader7.Dpi = 254.0!
        Me.GroupHeader7.Height = 280
        Me.GroupHeader7.Name = "GroupHeader7"
        Me.Detail7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable20, Me.XrTable21, Me.XrTable22, Me.XrTable24})
        Me.Detail7.Dpi = 254.0!
        Me.Detail7.Height = 45
        Me.Detail7.Name = "Detail7"
        Me.GroupFooter7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine8, Me.XrLabel53, Me.XrTable25, Me.XrLabel12, Me.XrLabel15, Me.XrLine15})
        Me.GroupFooter7.Dpi = 254.0!
        Me.GroupFooter7.Height = 120
        Me.GroupFooter7.Name = "GroupFooter7"
        Me.pctLogo.Dpi = 254.0!
        Me.pctLogo.Location = New System.Drawing.Point(1513, 0)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.Size = New System.Drawing.Size(380, 190)
        Me.XrLabel45.Dpi = 254.0!
        Me.XrLabel45.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Size = New System.Drawing.Size(1500, 60)
        Me.XrLabel45.Text = "FICHA DO CLIENTE"
        Me.XrLabel46.Dpi = 254.0!
        Me.XrLabel46.Location = New System.Drawing.Point(0, 70)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Size = New System.Drawing.Size(1500, 50)
        Me.XrLabel46.Text = "CARTÕES"
        Me.XrLine13.Dpi = 254.0!
        Me.XrLine13.Location = New System.Drawing.Point(0, 190)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.Size = New System.Drawing.Size(1900, 20)
        Me.XrLabel47.Dpi = 254.0!
        Me.XrLabel47.Location = New System.Drawing.Point(0, 215)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Size = New System.Drawing.Size(500, 50)
        Me.XrLabel47.Text = "BANDEIRA"
        Me.XrLabel48.Dpi = 254.0!
        Me.XrLabel48.Location = New System.Drawing.Point(500, 215)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Size = New System.Drawing.Size(500, 50)
        Me.XrLabel48.Text = "Nº CARTÃO"
        Me.XrLabel50.Dpi = 254.0!
        Me.XrLabel50.Location = New System.Drawing.Point(1000, 215)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Size = New System.Drawing.Size(300, 50)
        Me.XrLabel50.Text = "VALIDADE"
        Me.XrLabel51.Dpi = 254.0!
        Me.XrLabel51.Location = New System.Drawing.Point(1300, 215)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Size = New System.Drawing.Size(600, 50)
        Me.XrLabel51.Text = "OBSERVAÇÕES"
        Me.XrLine14.Dpi = 254.0!
        Me.XrLine14.Location = New System.Drawing.Point(0, 265)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.Size = New System.Drawing.Size(1900, 10)
        Me.XrTable20.Dpi = 254.0!
        Me.XrTable20.Location = New System.Drawing.Point(0, 0)
        Me.XrTable20.Name = "XrTable20"
        Me.XrTable20.Size = New System.Drawing.Size(500, 40)
        Me.XrTable20.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20})
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Size = New System.Drawing.Size(500, 40)
        Me.XrTableCell20.Text = ""
        Me.XrTableCell20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoescliente.descricao", "")})
        Me.XrTable21.Dpi = 254.0!
        Me.XrTable21.Location = New System.Drawing.Point(500, 0)
        Me.XrTable21.Name = "XrTable21"
        Me.XrTable21.Size = New System.Drawing.Size(500, 40)
        Me.XrTable21.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21})
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Size = New System.Drawing.Size(500, 40)
        Me.XrTableCell21.Text = ""
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoescliente.ncartao", "")})
        Me.XrTable22.Dpi = 254.0!
        Me.XrTable22.Location = New System.Drawing.Point(1000, 0)
        Me.XrTable22.Name = "XrTable22"
        Me.XrTable22.Size = New System.Drawing.Size(300, 40)
        Me.XrTable22.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22})
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22})
        Me.XrTableRow22.Dpi = 254.0!
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableCell22.Dpi = 254.0!
        Me.XrTableCell22.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Size = New System.Drawing.Size(300, 40)
        Me.XrTableCell22.Text = ""
        Me.XrTableCell22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoescliente.validade", "")})
        Me.XrTable24.Dpi = 254.0!
        Me.XrTable24.Location = New System.Drawing.Point(1300, 0)
        Me.XrTable24.Name = "XrTable24"
        Me.XrTable24.Size = New System.Drawing.Size(600, 40)
        Me.XrTable24.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow24})
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableCell24.Dpi = 254.0!
        Me.XrTableCell24.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Size = New System.Drawing.Size(600, 40)
        Me.XrTableCell24.Text = ""
        Me.XrTableCell24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cartoescliente.obs", "")})
        Me.XrLine8.Dpi = 254.0!
        Me.XrLine8.Location = New System.Drawing.Point(0, 0)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.Size = New System.Drawing.Size(1900, 10)
        Me.XrLabel53.Dpi = 254.0!
        Me.XrLabel53.Location = New System.Drawing.Point(0, 20)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Size = New System.Drawing.Size(250, 45)
        Me.XrLabel53.Text = "CLIENTE:"
        Me.XrTable25.Dpi = 254.0!
        Me.XrTable25.Location = New System.Drawing.Point(1100, 20)
        Me.XrTable25.Name = "XrTable25"
        Me.XrTable25.Size = New System.Drawing.Size(400, 45)
        Me.XrTable25.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25})
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25})
        Me.XrTableRow25.Dpi = 254.0!
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableCell25.Dpi = 254.0!
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Size = New System.Drawing.Size(400, 45)
        Me.XrTableCell25.Text = ""
        Me.XrTableCell25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.cpf", "")})
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Location = New System.Drawing.Point(250, 20)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Size = New System.Drawing.Size(850, 45)
        Me.XrLabel12.Text = ""
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Location = New System.Drawing.Point(1500, 20)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Size = New System.Drawing.Size(400, 45)
        Me.XrLabel15.Text = ""
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.nome", "")})
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "clientes.cnpj", "")})
        Me.DataMember = "clientes"
        Me.XrLine15.Dpi = 254.0!
        Me.XrLine15.Location = New System.Drawing.Point(0, 100)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.Size = New System.Drawing.Size(1900, 10)
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 99)
        Me.PageHeight = 2794
        Me.PageWidth = 2159
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Name = "rptFichaCliente"
    End Sub
End Class
