Partial Public Class rptPropostaRE
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.XrTableCell59.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell59.Size = New System.Drawing.Size(1121, 35)
        Me.XrTableCell59.StylePriority.UsePadding = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        Me.XrTableCell59.Text = "BANCO"
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.Height = 120
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable6
        '
        Me.XrTable6.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable6.Dpi = 254.0!
        Me.XrTable6.Location = New System.Drawing.Point(0, 45)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10, Me.XrTableRow2})
        Me.XrTable6.Size = New System.Drawing.Size(1894, 75)
        Me.XrTable6.StylePriority.UseBackColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell50})
        Me.XrTableRow10.Dpi = 254.0!
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(1894, 45)
        '
        'XrTableCell50
        '
        Me.XrTableCell50.CanGrow = False
        Me.XrTableCell50.Dpi = 254.0!
        Me.XrTableCell50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell50.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Size = New System.Drawing.Size(1894, 45)
        Me.XrTableCell50.StylePriority.UseFont = False
        Me.XrTableCell50.StylePriority.UseTextAlignment = False
        Me.XrTableCell50.Text = "PARCELAS DO SEGURO"
        Me.XrTableCell50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell53, Me.XrTableCell56, Me.XrTableCell4, Me.XrTableCell54, Me.XrTableCell51})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(1894, 30)
        Me.XrTableRow2.StylePriority.UseFont = False
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell53
        '
        Me.XrTableCell53.CanGrow = False
        Me.XrTableCell53.Dpi = 254.0!
        Me.XrTableCell53.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Size = New System.Drawing.Size(116, 30)
        Me.XrTableCell53.Text = "Nº"
        '
        'XrTableCell56
        '
        Me.XrTableCell56.CanGrow = False
        Me.XrTableCell56.Dpi = 254.0!
        Me.XrTableCell56.Location = New System.Drawing.Point(116, 0)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Size = New System.Drawing.Size(221, 30)
        Me.XrTableCell56.Text = "VENCIMENTO"
        '
        'XrTableCell4
        '
        Me.XrTableCell4.CanGrow = False
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Location = New System.Drawing.Point(337, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Size = New System.Drawing.Size(182, 30)
        Me.XrTableCell4.Text = "VALOR"
        '
        'XrTableCell54
        '
        Me.XrTableCell54.CanGrow = False
        Me.XrTableCell54.Dpi = 254.0!
        Me.XrTableCell54.Location = New System.Drawing.Point(519, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Size = New System.Drawing.Size(254, 30)
        Me.XrTableCell54.Text = "FORMA"
        '
        'XrTableCell51
        '
        Me.XrTableCell51.CanGrow = False
        Me.XrTableCell51.Dpi = 254.0!
        Me.XrTableCell51.Location = New System.Drawing.Point(773, 0)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell51.Size = New System.Drawing.Size(1121, 30)
        Me.XrTableCell51.StylePriority.UsePadding = False
        Me.XrTableCell51.StylePriority.UseTextAlignment = False
        Me.XrTableCell51.Text = "DETALHES"
        Me.XrTableCell51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'DetailReport4
        '
        Me.DetailReport4.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail5})
        Me.DetailReport4.DataMember = "premios"
        Me.DetailReport4.DataSource = Me.DsSeguro1
        Me.DetailReport4.Dpi = 254.0!
        Me.DetailReport4.Level = 4
        Me.DetailReport4.Name = "DetailReport4"
        Me.DetailReport4.PrintOnEmptyDataSource = False
        '
        'Detail5
        '
        Me.Detail5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7})
        Me.Detail5.Dpi = 254.0!
        Me.Detail5.Height = 155
        Me.Detail5.Name = "Detail5"
        Me.Detail5.PrintOnEmptyDataSource = False
        '
        'XrTable7
        '
        Me.XrTable7.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable7.Dpi = 254.0!
        Me.XrTable7.Location = New System.Drawing.Point(0, 45)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow16, Me.XrTableRow17})
        Me.XrTable7.Size = New System.Drawing.Size(1894, 110)
        Me.XrTable7.StylePriority.UseBackColor = False
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(1894, 45)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Size = New System.Drawing.Size(1894, 45)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "PRÊMIOS DO SEGURO"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell64, Me.XrTableCell66, Me.XrTableCell68, Me.XrTableCell69, Me.XrTableCell70})
        Me.XrTableRow16.Dpi = 254.0!
        Me.XrTableRow16.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(1894, 30)
        Me.XrTableRow16.StylePriority.UseFont = False
        Me.XrTableRow16.StylePriority.UseTextAlignment = False
        Me.XrTableRow16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell64
        '
        Me.XrTableCell64.CanGrow = False
        Me.XrTableCell64.Dpi = 254.0!
        Me.XrTableCell64.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell64.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Size = New System.Drawing.Size(378, 30)
        Me.XrTableCell64.StylePriority.UseFont = False
        Me.XrTableCell64.Text = "PRÊMIO LÍQUIDO"
        '
        'XrTableCell66
        '
        Me.XrTableCell66.CanGrow = False
        Me.XrTableCell66.Dpi = 254.0!
        Me.XrTableCell66.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell66.Location = New System.Drawing.Point(378, 0)
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Size = New System.Drawing.Size(378, 30)
        Me.XrTableCell66.StylePriority.UseFont = False
        Me.XrTableCell66.Text = "CUSTO DE APÓLICE"
        '
        'XrTableCell68
        '
        Me.XrTableCell68.CanGrow = False
        Me.XrTableCell68.Dpi = 254.0!
        Me.XrTableCell68.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell68.Location = New System.Drawing.Point(756, 0)
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Size = New System.Drawing.Size(378, 30)
        Me.XrTableCell68.StylePriority.UseFont = False
        Me.XrTableCell68.Text = "ADICIONAL FRACIONAMENTO"
        '
        'XrTableCell69
        '
        Me.XrTableCell69.CanGrow = False
        Me.XrTableCell69.Dpi = 254.0!
        Me.XrTableCell69.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell69.Location = New System.Drawing.Point(1134, 0)
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Size = New System.Drawing.Size(378, 30)
        Me.XrTableCell69.StylePriority.UseFont = False
        Me.XrTableCell69.Text = "IOF"
        '
        'XrTableCell70
        '
        Me.XrTableCell70.CanGrow = False
        Me.XrTableCell70.Dpi = 254.0!
        Me.XrTableCell70.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell70.Location = New System.Drawing.Point(1512, 0)
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.Size = New System.Drawing.Size(382, 30)
        Me.XrTableCell70.StylePriority.UseFont = False
        Me.XrTableCell70.Text = "PRÊMIO TOTAL"
        '
        'XrTableRow17
        '
        Me.XrTableRow17.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell63, Me.XrTableCell65, Me.XrTableCell67, Me.XrTableCell71, Me.XrTableCell72})
        Me.XrTableRow17.Dpi = 254.0!
        Me.XrTableRow17.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow17.StylePriority.UseBackColor = False
        Me.XrTableRow17.StylePriority.UseFont = False
        Me.XrTableRow17.StylePriority.UseTextAlignment = False
        Me.XrTableRow17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell63
        '
        Me.XrTableCell63.CanGrow = False
        Me.XrTableCell63.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.premioliquido", "")})
        Me.XrTableCell63.Dpi = 254.0!
        Me.XrTableCell63.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell63.Text = "XrTableCell63"
        '
        'XrTableCell65
        '
        Me.XrTableCell65.CanGrow = False
        Me.XrTableCell65.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.ca", "")})
        Me.XrTableCell65.Dpi = 254.0!
        Me.XrTableCell65.Location = New System.Drawing.Point(378, 0)
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell65.Text = "XrTableCell65"
        '
        'XrTableCell67
        '
        Me.XrTableCell67.CanGrow = False
        Me.XrTableCell67.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.adicional", "")})
        Me.XrTableCell67.Dpi = 254.0!
        Me.XrTableCell67.Location = New System.Drawing.Point(756, 0)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell67.Text = "XrTableCell67"
        '
        'XrTableCell71
        '
        Me.XrTableCell71.CanGrow = False
        Me.XrTableCell71.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.iof", "")})
        Me.XrTableCell71.Dpi = 254.0!
        Me.XrTableCell71.Location = New System.Drawing.Point(1134, 0)
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell71.Text = "XrTableCell71"
        '
        'XrTableCell72
        '
        Me.XrTableCell72.CanGrow = False
        Me.XrTableCell72.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "premios.premiototal", "")})
        Me.XrTableCell72.Dpi = 254.0!
        Me.XrTableCell72.Location = New System.Drawing.Point(1512, 0)
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Size = New System.Drawing.Size(382, 35)
        Me.XrTableCell72.Text = "XrTableCell72"
        '
        'DetailReport5
        '
        Me.DetailReport5.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail6})
        Me.DetailReport5.DataMember = "comissoes"
        Me.DetailReport5.DataSource = Me.DsSeguro1
        Me.DetailReport5.Dpi = 254.0!
        Me.DetailReport5.Level = 5
        Me.DetailReport5.Name = "DetailReport5"
        Me.DetailReport5.PrintOnEmptyDataSource = False
        '
        'Detail6
        '
        Me.Detail6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.Detail6.Dpi = 254.0!
        Me.Detail6.Height = 65
        Me.Detail6.Name = "Detail6"
        Me.Detail6.PrintOnEmptyDataSource = False
        '
        'XrTable8
        '
        Me.XrTable8.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable8.Dpi = 254.0!
        Me.XrTable8.Location = New System.Drawing.Point(0, 0)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19, Me.XrTableRow20})
        Me.XrTable8.Size = New System.Drawing.Size(1894, 65)
        Me.XrTable8.StylePriority.UseBackColor = False
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell74, Me.XrTableCell75, Me.XrTableCell76, Me.XrTableCell77, Me.XrTableCell78})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(1894, 30)
        Me.XrTableRow19.StylePriority.UseBorders = False
        Me.XrTableRow19.StylePriority.UseFont = False
        Me.XrTableRow19.StylePriority.UseTextAlignment = False
        Me.XrTableRow19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell74
        '
        Me.XrTableCell74.CanGrow = False
        Me.XrTableCell74.Dpi = 254.0!
        Me.XrTableCell74.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell74.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Size = New System.Drawing.Size(378, 30)
        Me.XrTableCell74.StylePriority.UseFont = False
        Me.XrTableCell74.Text = "DESCONTO DO CORRETOR"
        '
        'XrTableCell75
        '
        Me.XrTableCell75.CanGrow = False
        Me.XrTableCell75.Dpi = 254.0!
        Me.XrTableCell75.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell75.Location = New System.Drawing.Point(378, 0)
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Size = New System.Drawing.Size(378, 30)
        Me.XrTableCell75.StylePriority.UseFont = False
        Me.XrTableCell75.Text = "COMISSÃO TRABALHADA"
        '
        'XrTableCell76
        '
        Me.XrTableCell76.CanGrow = False
        Me.XrTableCell76.Dpi = 254.0!
        Me.XrTableCell76.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell76.Location = New System.Drawing.Point(756, 0)
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.Size = New System.Drawing.Size(378, 30)
        Me.XrTableCell76.StylePriority.UseFont = False
        Me.XrTableCell76.Text = "IMPOSTO RETIDO"
        '
        'XrTableCell77
        '
        Me.XrTableCell77.CanGrow = False
        Me.XrTableCell77.Dpi = 254.0!
        Me.XrTableCell77.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell77.Location = New System.Drawing.Point(1134, 0)
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.Size = New System.Drawing.Size(378, 30)
        Me.XrTableCell77.StylePriority.UseFont = False
        Me.XrTableCell77.Text = "QTD. PARCELAS COMISSÃO"
        '
        'XrTableCell78
        '
        Me.XrTableCell78.CanGrow = False
        Me.XrTableCell78.Dpi = 254.0!
        Me.XrTableCell78.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell78.Location = New System.Drawing.Point(1512, 0)
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.Size = New System.Drawing.Size(382, 30)
        Me.XrTableCell78.StylePriority.UseFont = False
        Me.XrTableCell78.Text = "COMISSÃO TOTAL LÍQUIDA"
        '
        'XrTableRow20
        '
        Me.XrTableRow20.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell79, Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.XrTableCell83})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow20.StylePriority.UseBackColor = False
        Me.XrTableRow20.StylePriority.UseFont = False
        Me.XrTableRow20.StylePriority.UseTextAlignment = False
        Me.XrTableRow20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell79
        '
        Me.XrTableCell79.CanGrow = False
        Me.XrTableCell79.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoes.desccorretor", "")})
        Me.XrTableCell79.Dpi = 254.0!
        Me.XrTableCell79.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell79.Text = "XrTableCell63"
        '
        'XrTableCell80
        '
        Me.XrTableCell80.CanGrow = False
        Me.XrTableCell80.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoes.comissaotrab", "")})
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.Location = New System.Drawing.Point(378, 0)
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell80.Text = "XrTableCell65"
        '
        'XrTableCell81
        '
        Me.XrTableCell81.CanGrow = False
        Me.XrTableCell81.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoes.impostoretido", "")})
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Location = New System.Drawing.Point(756, 0)
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell81.Text = "XrTableCell67"
        '
        'XrTableCell82
        '
        Me.XrTableCell82.CanGrow = False
        Me.XrTableCell82.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoes.qtdparccomissao", "")})
        Me.XrTableCell82.Dpi = 254.0!
        Me.XrTableCell82.Location = New System.Drawing.Point(1134, 0)
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell82.Text = "XrTableCell71"
        '
        'XrTableCell83
        '
        Me.XrTableCell83.CanGrow = False
        Me.XrTableCell83.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoes.comissaototal", "")})
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Location = New System.Drawing.Point(1512, 0)
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Size = New System.Drawing.Size(382, 35)
        Me.XrTableCell83.Text = "XrTableCell72"
        '
        'DetailReport6
        '
        Me.DetailReport6.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail7, Me.GroupHeader2})
        Me.DetailReport6.DataMember = "extraproposta"
        Me.DetailReport6.DataSource = Me.DsSeguro1
        Me.DetailReport6.Dpi = 254.0!
        Me.DetailReport6.Level = 6
        Me.DetailReport6.Name = "DetailReport6"
        Me.DetailReport6.PrintOnEmptyDataSource = False
        '
        'Detail7
        '
        Me.Detail7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10})
        Me.Detail7.Dpi = 254.0!
        Me.Detail7.Height = 35
        Me.Detail7.Name = "Detail7"
        '
        'XrTable10
        '
        Me.XrTable10.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable10.Dpi = 254.0!
        Me.XrTable10.Location = New System.Drawing.Point(0, 0)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22})
        Me.XrTable10.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable10.StylePriority.UseBackColor = False
        Me.XrTable10.StylePriority.UseBorders = False
        '
        'XrTableRow22
        '
        Me.XrTableRow22.BackColor = System.Drawing.Color.White
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell84, Me.XrTableCell89})
        Me.XrTableRow22.Dpi = 254.0!
        Me.XrTableRow22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow22.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow22.StylePriority.UseBackColor = False
        Me.XrTableRow22.StylePriority.UseFont = False
        Me.XrTableRow22.StylePriority.UsePadding = False
        Me.XrTableRow22.StylePriority.UseTextAlignment = False
        Me.XrTableRow22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell84
        '
        Me.XrTableCell84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableCell84.CanGrow = False
        Me.XrTableCell84.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "extraproposta.literal", "")})
        Me.XrTableCell84.Dpi = 254.0!
        Me.XrTableCell84.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell84.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Size = New System.Drawing.Size(378, 35)
        Me.XrTableCell84.StylePriority.UseBackColor = False
        Me.XrTableCell84.StylePriority.UseFont = False
        Me.XrTableCell84.Text = "Nº"
        '
        'XrTableCell89
        '
        Me.XrTableCell89.CanGrow = False
        Me.XrTableCell89.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "extraproposta.descricao", "")})
        Me.XrTableCell89.Dpi = 254.0!
        Me.XrTableCell89.Location = New System.Drawing.Point(378, 0)
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.Size = New System.Drawing.Size(1516, 35)
        Me.XrTableCell89.Text = "FORMA"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.Height = 90
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrTable9
        '
        Me.XrTable9.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable9.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable9.Dpi = 254.0!
        Me.XrTable9.Location = New System.Drawing.Point(0, 45)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18})
        Me.XrTable9.Size = New System.Drawing.Size(1894, 45)
        Me.XrTable9.StylePriority.UseBackColor = False
        Me.XrTable9.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell73})
        Me.XrTableRow18.Dpi = 254.0!
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(1894, 45)
        '
        'XrTableCell73
        '
        Me.XrTableCell73.CanGrow = False
        Me.XrTableCell73.Dpi = 254.0!
        Me.XrTableCell73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell73.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Size = New System.Drawing.Size(1894, 45)
        Me.XrTableCell73.StylePriority.UseFont = False
        Me.XrTableCell73.StylePriority.UseTextAlignment = False
        Me.XrTableCell73.Text = "CAMPOS EXTRAS DA PROPOSTA"
        Me.XrTableCell73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DetailReport7
        '
        Me.DetailReport7.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail8})
        Me.DetailReport7.DataMember = "obsproposta"
        Me.DetailReport7.DataSource = Me.DsSeguro1
        Me.DetailReport7.Dpi = 254.0!
        Me.DetailReport7.Level = 7
        Me.DetailReport7.Name = "DetailReport7"
        Me.DetailReport7.PrintOnEmptyDataSource = False
        '
        'Detail8
        '
        Me.Detail8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable18})
        Me.Detail8.Dpi = 254.0!
        Me.Detail8.Height = 125
        Me.Detail8.Name = "Detail8"
        '
        'XrTable18
        '
        Me.XrTable18.Dpi = 254.0!
        Me.XrTable18.Location = New System.Drawing.Point(0, 45)
        Me.XrTable18.Name = "XrTable18"
        Me.XrTable18.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTable18.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26, Me.XrTableRow36})
        Me.XrTable18.Size = New System.Drawing.Size(1894, 80)
        Me.XrTable18.StylePriority.UsePadding = False
        '
        'XrTableRow26
        '
        Me.XrTableRow26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow26.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell85})
        Me.XrTableRow26.Dpi = 254.0!
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(1894, 45)
        Me.XrTableRow26.StylePriority.UseBackColor = False
        Me.XrTableRow26.StylePriority.UseBorders = False
        '
        'XrTableCell85
        '
        Me.XrTableCell85.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell85.Dpi = 254.0!
        Me.XrTableCell85.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell85.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell85.Multiline = True
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.Size = New System.Drawing.Size(1894, 45)
        Me.XrTableCell85.StylePriority.UseBorders = False
        Me.XrTableCell85.StylePriority.UseFont = False
        Me.XrTableCell85.StylePriority.UseTextAlignment = False
        Me.XrTableCell85.Text = "OBSERVAÇÕES DA PROPOSTA"
        Me.XrTableCell85.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell87})
        Me.XrTableRow36.Dpi = 254.0!
        Me.XrTableRow36.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow36.StylePriority.UseBorders = False
        Me.XrTableRow36.StylePriority.UseFont = False
        Me.XrTableRow36.StylePriority.UseTextAlignment = False
        Me.XrTableRow36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell87
        '
        Me.XrTableCell87.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "obsproposta.descricao", "")})
        Me.XrTableCell87.Dpi = 254.0!
        Me.XrTableCell87.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell87.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell87.Multiline = True
        Me.XrTableCell87.Name = "XrTableCell87"
    End Sub

End Class
