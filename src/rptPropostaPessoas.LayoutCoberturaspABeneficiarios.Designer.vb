Partial Public Class rptPropostaPessoas
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'XrTableCell132
        '
        Me.XrTableCell132.Text = "Nº"
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell67.CanGrow = False
        Me.XrTableCell67.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.itenspessoas_coberturasp.valorsegurado", "")})
        Me.XrTableCell67.Dpi = 254.0!
        Me.XrTableCell67.Location = New System.Drawing.Point(1132, 0)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Size = New System.Drawing.Size(392, 35)
        Me.XrTableCell67.StylePriority.UseBorders = False
        Me.XrTableCell67.StylePriority.UseTextAlignment = False
        Me.XrTableCell67.Text = "XrTableCell67"
        Me.XrTableCell67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell133
        '
        Me.XrTableCell133.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell133.CanGrow = False
        Me.XrTableCell133.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.itenspessoas_coberturasp.contribuicao", "")})
        Me.XrTableCell133.Dpi = 254.0!
        Me.XrTableCell133.Location = New System.Drawing.Point(1524, 0)
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.Size = New System.Drawing.Size(370, 35)
        Me.XrTableCell133.StylePriority.UseBorders = False
        Me.XrTableCell133.StylePriority.UseTextAlignment = False
        Me.XrTableCell133.Text = "FORMA"
        Me.XrTableCell133.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.GroupHeader3.Dpi = 254.0!
        Me.GroupHeader3.Height = 35
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrTable12
        '
        Me.XrTable12.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable12.Dpi = 254.0!
        Me.XrTable12.Location = New System.Drawing.Point(0, 0)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow33})
        Me.XrTable12.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable12.StylePriority.UseBackColor = False
        Me.XrTable12.StylePriority.UseBorders = False
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell93, Me.XrTableCell66, Me.XrTableCell131})
        Me.XrTableRow33.Dpi = 254.0!
        Me.XrTableRow33.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow33.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow33.StylePriority.UseFont = False
        Me.XrTableRow33.StylePriority.UsePadding = False
        Me.XrTableRow33.StylePriority.UseTextAlignment = False
        Me.XrTableRow33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell93
        '
        Me.XrTableCell93.CanGrow = False
        Me.XrTableCell93.Dpi = 254.0!
        Me.XrTableCell93.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell93.Name = "XrTableCell93"
        Me.XrTableCell93.Size = New System.Drawing.Size(1132, 35)
        Me.XrTableCell93.Text = "COBERTURAS CONTRATADAS"
        '
        'XrTableCell66
        '
        Me.XrTableCell66.CanGrow = False
        Me.XrTableCell66.Dpi = 254.0!
        Me.XrTableCell66.Location = New System.Drawing.Point(1132, 0)
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Size = New System.Drawing.Size(392, 35)
        Me.XrTableCell66.StylePriority.UseTextAlignment = False
        Me.XrTableCell66.Text = "VALOR SEGURADO"
        Me.XrTableCell66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell131
        '
        Me.XrTableCell131.CanGrow = False
        Me.XrTableCell131.Dpi = 254.0!
        Me.XrTableCell131.Location = New System.Drawing.Point(1524, 0)
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.Size = New System.Drawing.Size(370, 35)
        Me.XrTableCell131.StylePriority.UseTextAlignment = False
        Me.XrTableCell131.Text = "VALOR DA CONTRIBUIÇÃO"
        Me.XrTableCell131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DetailReport10
        '
        Me.DetailReport10.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail11, Me.GroupHeader4})
        Me.DetailReport10.DataMember = "itenspessoas.itenspessoas_clausulasp"
        Me.DetailReport10.DataSource = Me.DsSeguro1
        Me.DetailReport10.Dpi = 254.0!
        Me.DetailReport10.Level = 1
        Me.DetailReport10.Name = "DetailReport10"
        Me.DetailReport10.PrintOnEmptyDataSource = False
        '
        'Detail11
        '
        Me.Detail11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11})
        Me.Detail11.Dpi = 254.0!
        Me.Detail11.Height = 35
        Me.Detail11.Name = "Detail11"
        '
        'XrTable11
        '
        Me.XrTable11.Dpi = 254.0!
        Me.XrTable11.Location = New System.Drawing.Point(0, 0)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25})
        Me.XrTable11.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable11.StylePriority.UsePadding = False
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell91})
        Me.XrTableRow25.Dpi = 254.0!
        Me.XrTableRow25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow25.StylePriority.UseBorders = False
        Me.XrTableRow25.StylePriority.UseFont = False
        Me.XrTableRow25.StylePriority.UseTextAlignment = False
        Me.XrTableRow25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell91
        '
        Me.XrTableCell91.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.itenspessoas_clausulasp.descricao", "")})
        Me.XrTableCell91.Dpi = 254.0!
        Me.XrTableCell91.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell91.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell91.Multiline = True
        Me.XrTableCell91.Name = "XrTableCell91"
        Me.XrTableCell91.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableCell91.StylePriority.UseFont = False
        Me.XrTableCell91.Text = "XrTableCell87"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable15})
        Me.GroupHeader4.Dpi = 254.0!
        Me.GroupHeader4.Height = 35
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'XrTable15
        '
        Me.XrTable15.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable15.Dpi = 254.0!
        Me.XrTable15.Location = New System.Drawing.Point(0, 0)
        Me.XrTable15.Name = "XrTable15"
        Me.XrTable15.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow35})
        Me.XrTable15.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable15.StylePriority.UseBackColor = False
        Me.XrTable15.StylePriority.UseBorders = False
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell134})
        Me.XrTableRow35.Dpi = 254.0!
        Me.XrTableRow35.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow35.StylePriority.UseFont = False
        Me.XrTableRow35.StylePriority.UseTextAlignment = False
        Me.XrTableRow35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell134
        '
        Me.XrTableCell134.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell134.CanGrow = False
        Me.XrTableCell134.Dpi = 254.0!
        Me.XrTableCell134.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell134.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell134.Name = "XrTableCell134"
        Me.XrTableCell134.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell134.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableCell134.StylePriority.UseBorders = False
        Me.XrTableCell134.StylePriority.UseFont = False
        Me.XrTableCell134.StylePriority.UsePadding = False
        Me.XrTableCell134.StylePriority.UseTextAlignment = False
        Me.XrTableCell134.Text = "CLÁUSULAS CONTRATADAS"
        Me.XrTableCell134.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'DetailReport11
        '
        Me.DetailReport11.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail12, Me.GroupHeader5})
        Me.DetailReport11.DataMember = "itenspessoas.itenspessoas_dependentes"
        Me.DetailReport11.Dpi = 254.0!
        Me.DetailReport11.Level = 2
        Me.DetailReport11.Name = "DetailReport11"
        Me.DetailReport11.PrintOnEmptyDataSource = False
        '
        'Detail12
        '
        Me.Detail12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable16})
        Me.Detail12.Dpi = 254.0!
        Me.Detail12.Height = 35
        Me.Detail12.Name = "Detail12"
        '
        'XrTable16
        '
        Me.XrTable16.Dpi = 254.0!
        Me.XrTable16.Location = New System.Drawing.Point(0, 0)
        Me.XrTable16.Name = "XrTable16"
        Me.XrTable16.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable16.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow24})
        Me.XrTable16.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable16.StylePriority.UsePadding = False
        Me.XrTable16.StylePriority.UseTextAlignment = False
        Me.XrTable16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell148, Me.XrTableCell144, Me.XrTableCell137, Me.XrTableCell147, Me.XrTableCell145, Me.XrTableCell146, Me.XrTableCell90})
        Me.XrTableRow24.Dpi = 254.0!
        Me.XrTableRow24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow24.StylePriority.UseBorders = False
        Me.XrTableRow24.StylePriority.UseFont = False
        Me.XrTableRow24.StylePriority.UseTextAlignment = False
        Me.XrTableRow24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell148
        '
        Me.XrTableCell148.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_dependentes.relacao", "")})
        Me.XrTableCell148.Dpi = 254.0!
        Me.XrTableCell148.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell148.Name = "XrTableCell148"
        Me.XrTableCell148.Size = New System.Drawing.Size(222, 35)
        Me.XrTableCell148.StylePriority.UseTextAlignment = False
        Me.XrTableCell148.Text = "XrTableCell148"
        Me.XrTableCell148.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell144
        '
        Me.XrTableCell144.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_dependentes.dependente", "")})
        Me.XrTableCell144.Dpi = 254.0!
        Me.XrTableCell144.Location = New System.Drawing.Point(222, 0)
        Me.XrTableCell144.Multiline = True
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.Size = New System.Drawing.Size(582, 35)
        Me.XrTableCell144.StylePriority.UseTextAlignment = False
        Me.XrTableCell144.Text = "XrTableCell144"
        Me.XrTableCell144.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell137
        '
        Me.XrTableCell137.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_dependentes.nascimento", "")})
        Me.XrTableCell137.Dpi = 254.0!
        Me.XrTableCell137.Location = New System.Drawing.Point(804, 0)
        Me.XrTableCell137.Name = "XrTableCell137"
        Me.XrTableCell137.Size = New System.Drawing.Size(253, 35)
        Me.XrTableCell137.StylePriority.UseTextAlignment = False
        Me.XrTableCell137.Text = "XrTableCell137"
        Me.XrTableCell137.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell147
        '
        Me.XrTableCell147.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_dependentes.sexo", "")})
        Me.XrTableCell147.Dpi = 254.0!
        Me.XrTableCell147.Location = New System.Drawing.Point(1057, 0)
        Me.XrTableCell147.Name = "XrTableCell147"
        Me.XrTableCell147.Size = New System.Drawing.Size(234, 35)
        Me.XrTableCell147.StylePriority.UseTextAlignment = False
        Me.XrTableCell147.Text = "XrTableCell147"
        Me.XrTableCell147.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell145
        '
        Me.XrTableCell145.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_dependentes.ecivil", "")})
        Me.XrTableCell145.Dpi = 254.0!
        Me.XrTableCell145.Location = New System.Drawing.Point(1291, 0)
        Me.XrTableCell145.Name = "XrTableCell145"
        Me.XrTableCell145.Size = New System.Drawing.Size(212, 35)
        Me.XrTableCell145.StylePriority.UseTextAlignment = False
        Me.XrTableCell145.Text = "XrTableCell145"
        Me.XrTableCell145.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell146
        '
        Me.XrTableCell146.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_dependentes.dtinclusao", "")})
        Me.XrTableCell146.Dpi = 254.0!
        Me.XrTableCell146.Location = New System.Drawing.Point(1503, 0)
        Me.XrTableCell146.Name = "XrTableCell146"
        Me.XrTableCell146.Size = New System.Drawing.Size(192, 35)
        Me.XrTableCell146.StylePriority.UseTextAlignment = False
        Me.XrTableCell146.Text = "XrTableCell146"
        Me.XrTableCell146.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell90
        '
        Me.XrTableCell90.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_dependentes.dtiniciovig", "")})
        Me.XrTableCell90.Dpi = 254.0!
        Me.XrTableCell90.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell90.Location = New System.Drawing.Point(1695, 0)
        Me.XrTableCell90.Multiline = True
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.Size = New System.Drawing.Size(199, 35)
        Me.XrTableCell90.StylePriority.UseFont = False
        Me.XrTableCell90.StylePriority.UseTextAlignment = False
        Me.XrTableCell90.Text = "XrTableCell87"
        Me.XrTableCell90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable17})
        Me.GroupHeader5.Dpi = 254.0!
        Me.GroupHeader5.Height = 75
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'XrTable17
        '
        Me.XrTable17.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable17.Dpi = 254.0!
        Me.XrTable17.Location = New System.Drawing.Point(0, 0)
        Me.XrTable17.Name = "XrTable17"
        Me.XrTable17.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21, Me.XrTableRow32})
        Me.XrTable17.Size = New System.Drawing.Size(1894, 75)
        Me.XrTable17.StylePriority.UseBackColor = False
        Me.XrTable17.StylePriority.UseBorders = False
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell136})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow21.Size = New System.Drawing.Size(1894, 40)
        Me.XrTableRow21.StylePriority.UseBorders = False
        Me.XrTableRow21.StylePriority.UseFont = False
        Me.XrTableRow21.StylePriority.UsePadding = False
        Me.XrTableRow21.StylePriority.UseTextAlignment = False
        Me.XrTableRow21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell136
        '
        Me.XrTableCell136.CanGrow = False
        Me.XrTableCell136.Dpi = 254.0!
        Me.XrTableCell136.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell136.Name = "XrTableCell136"
        Me.XrTableCell136.Size = New System.Drawing.Size(1894, 40)
        Me.XrTableCell136.Text = "DEPENDENTES"
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell138, Me.XrTableCell101, Me.XrTableCell104, Me.XrTableCell95, Me.XrTableCell99, Me.XrTableCell135, Me.XrTableCell92})
        Me.XrTableRow32.Dpi = 254.0!
        Me.XrTableRow32.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow32.StylePriority.UseFont = False
        Me.XrTableRow32.StylePriority.UseTextAlignment = False
        Me.XrTableRow32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell138
        '
        Me.XrTableCell138.CanGrow = False
        Me.XrTableCell138.Dpi = 254.0!
        Me.XrTableCell138.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.Size = New System.Drawing.Size(222, 35)
        Me.XrTableCell138.Text = "RELAÇÃO"
        '
        'XrTableCell101
        '
        Me.XrTableCell101.CanGrow = False
        Me.XrTableCell101.Dpi = 254.0!
        Me.XrTableCell101.Location = New System.Drawing.Point(222, 0)
        Me.XrTableCell101.Name = "XrTableCell101"
        Me.XrTableCell101.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell101.Size = New System.Drawing.Size(582, 35)
        Me.XrTableCell101.StylePriority.UsePadding = False
        Me.XrTableCell101.StylePriority.UseTextAlignment = False
        Me.XrTableCell101.Text = "NOME"
        Me.XrTableCell101.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell104
        '
        Me.XrTableCell104.CanGrow = False
        Me.XrTableCell104.Dpi = 254.0!
        Me.XrTableCell104.Location = New System.Drawing.Point(804, 0)
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Size = New System.Drawing.Size(253, 35)
        Me.XrTableCell104.Text = "NASCIMENTO"
        '
        'XrTableCell95
        '
        Me.XrTableCell95.CanGrow = False
        Me.XrTableCell95.Dpi = 254.0!
        Me.XrTableCell95.Location = New System.Drawing.Point(1057, 0)
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.Size = New System.Drawing.Size(234, 35)
        Me.XrTableCell95.Text = "SEXO"
        '
        'XrTableCell99
        '
        Me.XrTableCell99.CanGrow = False
        Me.XrTableCell99.Dpi = 254.0!
        Me.XrTableCell99.Location = New System.Drawing.Point(1291, 0)
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Size = New System.Drawing.Size(212, 35)
        Me.XrTableCell99.Text = "E. CIVIL"
        '
        'XrTableCell135
        '
        Me.XrTableCell135.CanGrow = False
        Me.XrTableCell135.Dpi = 254.0!
        Me.XrTableCell135.Location = New System.Drawing.Point(1503, 0)
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.Size = New System.Drawing.Size(192, 35)
        Me.XrTableCell135.Text = "DT. INCLUSÃO"
        '
        'XrTableCell92
        '
        Me.XrTableCell92.CanGrow = False
        Me.XrTableCell92.Dpi = 254.0!
        Me.XrTableCell92.Location = New System.Drawing.Point(1695, 0)
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.Size = New System.Drawing.Size(199, 35)
        Me.XrTableCell92.Text = "DT. INÍCIO"
        '
        'DetailReport12
        '
        Me.DetailReport12.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail13, Me.GroupHeader6})
        Me.DetailReport12.DataMember = "itenspessoas.itenspessoas_alteracoes"
        Me.DetailReport12.Dpi = 254.0!
        Me.DetailReport12.Level = 3
        Me.DetailReport12.Name = "DetailReport12"
        Me.DetailReport12.PrintOnEmptyDataSource = False
        '
        'Detail13
        '
        Me.Detail13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable20})
        Me.Detail13.Dpi = 254.0!
        Me.Detail13.Height = 35
        Me.Detail13.Name = "Detail13"
        '
        'XrTable20
        '
        Me.XrTable20.Dpi = 254.0!
        Me.XrTable20.Location = New System.Drawing.Point(0, 0)
        Me.XrTable20.Name = "XrTable20"
        Me.XrTable20.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable20.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow39})
        Me.XrTable20.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable20.StylePriority.UsePadding = False
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell86, Me.XrTableCell143})
        Me.XrTableRow39.Dpi = 254.0!
        Me.XrTableRow39.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow39.StylePriority.UseBorders = False
        Me.XrTableRow39.StylePriority.UseFont = False
        Me.XrTableRow39.StylePriority.UseTextAlignment = False
        Me.XrTableRow39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell86
        '
        Me.XrTableCell86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_alteracoes.datamovimento", "")})
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Size = New System.Drawing.Size(222, 35)
        Me.XrTableCell86.StylePriority.UseTextAlignment = False
        Me.XrTableCell86.Text = "XrTableCell86"
        Me.XrTableCell86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell143
        '
        Me.XrTableCell143.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsSeguro1, "itenspessoas.itenspessoas_alteracoes.descricaomovimento", "")})
        Me.XrTableCell143.Dpi = 254.0!
        Me.XrTableCell143.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell143.Location = New System.Drawing.Point(222, 0)
        Me.XrTableCell143.Multiline = True
        Me.XrTableCell143.Name = "XrTableCell143"
        Me.XrTableCell143.Size = New System.Drawing.Size(1672, 35)
        Me.XrTableCell143.StylePriority.UseFont = False
        Me.XrTableCell143.Text = "XrTableCell143"
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable19})
        Me.GroupHeader6.Dpi = 254.0!
        Me.GroupHeader6.Height = 71
        Me.GroupHeader6.Name = "GroupHeader6"
        '
        'XrTable19
        '
        Me.XrTable19.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable19.Dpi = 254.0!
        Me.XrTable19.Location = New System.Drawing.Point(0, 0)
        Me.XrTable19.Name = "XrTable19"
        Me.XrTable19.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow37, Me.XrTableRow23})
        Me.XrTable19.Size = New System.Drawing.Size(1894, 71)
        Me.XrTable19.StylePriority.UseBackColor = False
        Me.XrTable19.StylePriority.UseBorders = False
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell94})
        Me.XrTableRow37.Dpi = 254.0!
        Me.XrTableRow37.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow37.StylePriority.UseFont = False
        Me.XrTableRow37.StylePriority.UseTextAlignment = False
        Me.XrTableRow37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell94
        '
        Me.XrTableCell94.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell94.CanGrow = False
        Me.XrTableCell94.Dpi = 254.0!
        Me.XrTableCell94.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell94.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell94.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableCell94.StylePriority.UseBorders = False
        Me.XrTableCell94.StylePriority.UseFont = False
        Me.XrTableCell94.StylePriority.UsePadding = False
        Me.XrTableCell94.StylePriority.UseTextAlignment = False
        Me.XrTableCell94.Text = "ALTERAÇÕES"
        Me.XrTableCell94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell97, Me.XrTableCell88})
        Me.XrTableRow23.Dpi = 254.0!
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(1894, 36)
        Me.XrTableRow23.StylePriority.UseTextAlignment = False
        Me.XrTableRow23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell97
        '
        Me.XrTableCell97.CanGrow = False
        Me.XrTableCell97.Dpi = 254.0!
        Me.XrTableCell97.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell97.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell97.Size = New System.Drawing.Size(222, 36)
        Me.XrTableCell97.StylePriority.UseFont = False
        Me.XrTableCell97.StylePriority.UsePadding = False
        Me.XrTableCell97.StylePriority.UseTextAlignment = False
        Me.XrTableCell97.Text = "DATA"
        Me.XrTableCell97.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell88
        '
        Me.XrTableCell88.CanGrow = False
        Me.XrTableCell88.Dpi = 254.0!
        Me.XrTableCell88.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell88.Location = New System.Drawing.Point(222, 0)
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell88.Size = New System.Drawing.Size(1672, 36)
        Me.XrTableCell88.StylePriority.UseFont = False
        Me.XrTableCell88.StylePriority.UsePadding = False
        Me.XrTableCell88.Text = "DESCRIÇÃO"
        '
        'DetailReport13
        '
        Me.DetailReport13.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail14, Me.GroupHeader7})
        Me.DetailReport13.DataMember = "itenspessoas.itenspessoas_beneficiarios"
        Me.DetailReport13.DataSource = Me.DsSeguro1
        Me.DetailReport13.Dpi = 254.0!
        Me.DetailReport13.Level = 4
        Me.DetailReport13.Name = "DetailReport13"
        Me.DetailReport13.PrintOnEmptyDataSource = False
        '
        'Detail14
        '
        Me.Detail14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable22})
        Me.Detail14.Dpi = 254.0!
        Me.Detail14.Height = 35
        Me.Detail14.Name = "Detail14"
        '
        'XrTable22
        '
        Me.XrTable22.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable22.BackColor = System.Drawing.Color.Transparent
        Me.XrTable22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable22.Dpi = 254.0!
        Me.XrTable22.Location = New System.Drawing.Point(0, 0)
        Me.XrTable22.Name = "XrTable22"
        Me.XrTable22.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow30})
        Me.XrTable22.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable22.StylePriority.UseBackColor = False
    End Sub

End Class
