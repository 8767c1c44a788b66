<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptEnvelope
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
        Me.PagTopo = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.pagRodape = New DevExpress.XtraReports.UI.PageFooterBand
        Me.pctLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.pctCarne = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblCarne = New DevExpress.XtraReports.UI.XRLabel
        Me.tabEndereco = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.celCliente = New DevExpress.XtraReports.UI.XRTableCell
        Me.celEndereco = New DevExpress.XtraReports.UI.XRTableCell
        Me.celBairro = New DevExpress.XtraReports.UI.XRTableCell
        Me.celCidade = New DevExpress.XtraReports.UI.XRTableCell
        Me.celCEP = New DevExpress.XtraReports.UI.XRTableCell
        Me.tabRodape = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.celCorretora = New DevExpress.XtraReports.UI.XRTableCell
        Me.celEndCorretora = New DevExpress.XtraReports.UI.XRTableCell
        Me.DsCarta1 = New CydeVel.dsCarta
        CType(Me.tabEndereco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabRodape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarta1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabEndereco, Me.pctCarne, Me.lblCarne})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 900
        Me.Detail.Name = "Detail"
        Me.PagTopo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pctLogo})
        Me.PagTopo.Dpi = 254.0!
        Me.PagTopo.Height = 160
        Me.PagTopo.Name = "PagTopo"
        Me.pagRodape.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tabRodape})
        Me.pagRodape.Dpi = 254.0!
        Me.pagRodape.Height = 110
        Me.pagRodape.Name = "pagRodape"
        Me.pctLogo.Dpi = 254.0!
        Me.pctLogo.Location = New System.Drawing.Point(0, 0)
        Me.pctLogo.Name = "pctLogo"
        Me.pctLogo.Size = New System.Drawing.Size(300, 150)
        Me.pctLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.pctCarne.Dpi = 254.0!
        Me.pctCarne.Image = My.Resources.Resources.Cifrao32
        Me.pctCarne.Location = New System.Drawing.Point(1000, 250)
        Me.pctCarne.Name = "pctCarne"
        Me.pctCarne.Size = New System.Drawing.Size(100, 100)
        Me.pctCarne.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.lblCarne.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Carne", "")})
        Me.lblCarne.Dpi = 254.0!
        Me.lblCarne.Location = New System.Drawing.Point(0, 0)
        Me.lblCarne.Name = "lblCarne"
        Me.lblCarne.Size = New System.Drawing.Size(5, 5)
        Me.lblCarne.Visible = False
        Me.tabEndereco.Dpi = 254.0!
        Me.tabEndereco.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabEndereco.Location = New System.Drawing.Point(500, 200)
        Me.tabEndereco.Name = "tabEndereco"
        Me.tabEndereco.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4})
        Me.tabEndereco.Size = New System.Drawing.Size(1100, 240)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCliente})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(1100, 60)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celEndereco})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(1100, 60)
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celBairro})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(1100, 60)
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCidade, Me.celCEP})
        Me.XrTableRow4.Dpi = 254.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(1100, 60)
        Me.celCliente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Cliente", "")})
        Me.celCliente.Dpi = 254.0!
        Me.celCliente.Name = "celCliente"
        Me.celCliente.Size = New System.Drawing.Size(1100, 60)
        Me.celEndereco.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Endereco", "")})
        Me.celEndereco.Dpi = 254.0!
        Me.celEndereco.Name = "celEndereco"
        Me.celEndereco.Size = New System.Drawing.Size(1100, 60)
        Me.celBairro.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Bairro", "")})
        Me.celBairro.Dpi = 254.0!
        Me.celBairro.Name = "celBairro"
        Me.celBairro.Size = New System.Drawing.Size(1100, 60)
        Me.celCidade.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.Cidade", "")})
        Me.celCidade.Dpi = 254.0!
        Me.celCidade.Name = "celCidade"
        Me.celCidade.Size = New System.Drawing.Size(800, 60)
        Me.celCEP.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Cartas.CEP", "")})
        Me.celCEP.Dpi = 254.0!
        Me.celCEP.Name = "celCEP"
        Me.celCEP.Size = New System.Drawing.Size(300, 60)
        Me.tabRodape.Dpi = 254.0!
        Me.tabRodape.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabRodape.Location = New System.Drawing.Point(0, 0)
        Me.tabRodape.Name = "tabRodape"
        Me.tabRodape.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6})
        Me.tabRodape.Size = New System.Drawing.Size(2000, 100)
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celCorretora})
        Me.XrTableRow5.Dpi = 254.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(2000, 50)
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.celEndCorretora})
        Me.XrTableRow6.Dpi = 254.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(2000, 50)
        Me.celCorretora.Dpi = 254.0!
        Me.celCorretora.Name = "celCorretora"
        Me.celCorretora.Size = New System.Drawing.Size(2000, 50)
        Me.celEndCorretora.Dpi = 254.0!
        Me.celEndCorretora.Name = "celEndCorretora"
        Me.celEndCorretora.Size = New System.Drawing.Size(2000, 50)
        Me.DsCarta1.DataSetName = "dsCarta"
        Me.DsCarta1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PagTopo, Me.pagRodape})
        Me.DataMember = "Cartas"
        Me.DataSource = Me.DsCarta1
        Me.Dpi = 254.0!
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me.tabEndereco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabRodape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarta1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PagTopo As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents pagRodape As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents pctLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents pctCarne As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblCarne As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents tabEndereco As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCliente As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celEndereco As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celBairro As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celCidade As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celCEP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tabRodape As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents celCorretora As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celEndCorretora As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DsCarta1 As CydeVel.dsCarta
End Class
