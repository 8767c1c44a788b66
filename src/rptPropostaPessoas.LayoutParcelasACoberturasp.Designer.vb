Partial Class rptPropostaPessoas
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTA: o procedimento a seguir è richiesto da Progettazione Report XtraReport
    'Può essere modificato in Progettazione report. 
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.XrTableCell54.CanGrow = False
        Me.XrTableCell54.Dpi = 254.0!
        Me.XrTableCell54.Location = New System.Drawing.Point(1345, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Size = New System.Drawing.Size(549, 30)
        Me.XrTableCell54.Text = "FORMA"
        '
        'DetailReport4
        '
        Me.DetailReport4.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail5, Me.GroupHeader10})
        Me.DetailReport4.DataMember = "comissoespessoas"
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
        Me.Detail5.Height = 35
        Me.Detail5.Name = "Detail5"
        Me.Detail5.PrintOnEmptyDataSource = False
        '
        'XrTable7
        '
        Me.XrTable7.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Dpi = 254.0!
        Me.XrTable7.Location = New System.Drawing.Point(0, 0)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17})
        Me.XrTable7.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable7.StylePriority.UseBackColor = False
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.BackColor = System.Drawing.Color.Transparent
        Me.XrTableRow17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell63, Me.XrTableCell65, Me.XrTableCell72})
        Me.XrTableRow17.Dpi = 254.0!
        Me.XrTableRow17.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow17.StylePriority.UseBackColor = False
        Me.XrTableRow17.StylePriority.UseBorders = False
        Me.XrTableRow17.StylePriority.UseFont = False
        Me.XrTableRow17.StylePriority.UseTextAlignment = False
        Me.XrTableRow17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell63
        '
        Me.XrTableCell63.CanGrow = False
        Me.XrTableCell63.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoespessoas.parcela", "")})
        Me.XrTableCell63.Dpi = 254.0!
        Me.XrTableCell63.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Size = New System.Drawing.Size(444, 35)
        Me.XrTableCell63.Text = "XrTableCell63"
        '
        'XrTableCell65
        '
        Me.XrTableCell65.CanGrow = False
        Me.XrTableCell65.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoespessoas.vencimento", "")})
        Me.XrTableCell65.Dpi = 254.0!
        Me.XrTableCell65.Location = New System.Drawing.Point(444, 0)
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.Size = New System.Drawing.Size(625, 35)
        Me.XrTableCell65.Text = "XrTableCell65"
        '
        'XrTableCell72
        '
        Me.XrTableCell72.CanGrow = False
        Me.XrTableCell72.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "comissoespessoas.valor", "")})
        Me.XrTableCell72.Dpi = 254.0!
        Me.XrTableCell72.Location = New System.Drawing.Point(1069, 0)
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Size = New System.Drawing.Size(825, 35)
        Me.XrTableCell72.Text = "XrTableCell72"
        '
        'GroupHeader10
        '
        Me.GroupHeader10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable28})
        Me.GroupHeader10.Dpi = 254.0!
        Me.GroupHeader10.Height = 120
        Me.GroupHeader10.Name = "GroupHeader10"
        '
        'XrTable28
        '
        Me.XrTable28.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable28.Dpi = 254.0!
        Me.XrTable28.Location = New System.Drawing.Point(0, 45)
        Me.XrTable28.Name = "XrTable28"
        Me.XrTable28.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow50, Me.XrTableRow51})
        Me.XrTable28.Size = New System.Drawing.Size(1894, 75)
        Me.XrTable28.StylePriority.UseBackColor = False
        Me.XrTable28.StylePriority.UseBorders = False
        '
        'XrTableRow50
        '
        Me.XrTableRow50.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27})
        Me.XrTableRow50.Dpi = 254.0!
        Me.XrTableRow50.Name = "XrTableRow50"
        Me.XrTableRow50.Size = New System.Drawing.Size(1894, 45)
        '
        'XrTableCell27
        '
        Me.XrTableCell27.CanGrow = False
        Me.XrTableCell27.Dpi = 254.0!
        Me.XrTableCell27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell27.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Size = New System.Drawing.Size(1894, 45)
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "COMISSÃO"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow51
        '
        Me.XrTableRow51.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.XrTableCell51, Me.XrTableCell55})
        Me.XrTableRow51.Dpi = 254.0!
        Me.XrTableRow51.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow51.Name = "XrTableRow51"
        Me.XrTableRow51.Size = New System.Drawing.Size(1894, 30)
        Me.XrTableRow51.StylePriority.UseFont = False
        Me.XrTableRow51.StylePriority.UseTextAlignment = False
        Me.XrTableRow51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell29
        '
        Me.XrTableCell29.CanGrow = False
        Me.XrTableCell29.Dpi = 254.0!
        Me.XrTableCell29.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Size = New System.Drawing.Size(444, 30)
        Me.XrTableCell29.Text = "Nº"
        '
        'XrTableCell51
        '
        Me.XrTableCell51.CanGrow = False
        Me.XrTableCell51.Dpi = 254.0!
        Me.XrTableCell51.Location = New System.Drawing.Point(444, 0)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Size = New System.Drawing.Size(624, 30)
        Me.XrTableCell51.Text = "VENCIMENTO"
        '
        'XrTableCell55
        '
        Me.XrTableCell55.CanGrow = False
        Me.XrTableCell55.Dpi = 254.0!
        Me.XrTableCell55.Location = New System.Drawing.Point(1068, 0)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Size = New System.Drawing.Size(826, 30)
        Me.XrTableCell55.Text = "VALOR"
        '
        'DetailReport6
        '
        Me.DetailReport6.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail7, Me.GroupHeader2})
        Me.DetailReport6.DataMember = "extraproposta"
        Me.DetailReport6.DataSource = Me.DsSeguro1
        Me.DetailReport6.Dpi = 254.0!
        Me.DetailReport6.Level = 5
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
        Me.XrTable9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.DetailReport7.Level = 6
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
        Me.XrTableCell85.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
        Me.XrTableCell87.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableCell87.StylePriority.UseFont = False
        Me.XrTableCell87.Text = "XrTableCell87"
        '
        'DetailReport8
        '
        Me.DetailReport8.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail9, Me.DetailReport9, Me.DetailReport10, Me.DetailReport11, Me.DetailReport12, Me.DetailReport13, Me.DetailReport14, Me.DetailReport15})
        Me.DetailReport8.DataMember = "itenspessoas"
        Me.DetailReport8.DataSource = Me.DsSeguro1
        Me.DetailReport8.Dpi = 254.0!
        Me.DetailReport8.Level = 7
        Me.DetailReport8.Name = "DetailReport8"
        Me.DetailReport8.PrintOnEmptyDataSource = False
        '
        'Detail9
        '
        Me.Detail9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable21})
        Me.Detail9.Dpi = 254.0!
        Me.Detail9.Height = 205
        Me.Detail9.Name = "Detail9"
        '
        'XrTable21
        '
        Me.XrTable21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable21.Dpi = 254.0!
        Me.XrTable21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable21.Location = New System.Drawing.Point(0, 45)
        Me.XrTable21.Name = "XrTable21"
        Me.XrTable21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTable21.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow45, Me.XrTableRow38, Me.XrTableRow40, Me.XrTableRow1})
        Me.XrTable21.Size = New System.Drawing.Size(1894, 160)
        Me.XrTable21.StylePriority.UseBorders = False
        Me.XrTable21.StylePriority.UseFont = False
        Me.XrTable21.StylePriority.UsePadding = False
        Me.XrTable21.StylePriority.UseTextAlignment = False
        Me.XrTable21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow45
        '
        Me.XrTableRow45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell187, Me.XrTableCell1, Me.XrTableCell191})
        Me.XrTableRow45.Dpi = 254.0!
        Me.XrTableRow45.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow45.StylePriority.UseBackColor = False
        Me.XrTableRow45.StylePriority.UseFont = False
        '
        'XrTableCell187
        '
        Me.XrTableCell187.Dpi = 254.0!
        Me.XrTableCell187.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell187.Name = "XrTableCell187"
        Me.XrTableCell187.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell187.Size = New System.Drawing.Size(1410, 35)
        Me.XrTableCell187.StylePriority.UsePadding = False
        Me.XrTableCell187.StylePriority.UseTextAlignment = False
        Me.XrTableCell187.Text = "TITULAR"
        Me.XrTableCell187.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Location = New System.Drawing.Point(1410, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Size = New System.Drawing.Size(262, 35)
        Me.XrTableCell1.Text = "SEXO"
        '
        'XrTableCell191
        '
        Me.XrTableCell191.Dpi = 254.0!
        Me.XrTableCell191.Location = New System.Drawing.Point(1672, 0)
        Me.XrTableCell191.Name = "XrTableCell191"
        Me.XrTableCell191.Size = New System.Drawing.Size(222, 35)
        Me.XrTableCell191.Text = "NASCIMENTO"
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell98, Me.XrTableCell142, Me.XrTableCell149})
        Me.XrTableRow38.Dpi = 254.0!
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Size = New System.Drawing.Size(1894, 45)
        '
        'XrTableCell98
        '
        Me.XrTableCell98.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.titular", "")})
        Me.XrTableCell98.Dpi = 254.0!
        Me.XrTableCell98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell98.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell98.Multiline = True
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell98.Size = New System.Drawing.Size(1410, 45)
        Me.XrTableCell98.StylePriority.UseFont = False
        Me.XrTableCell98.StylePriority.UsePadding = False
        Me.XrTableCell98.StylePriority.UseTextAlignment = False
        Me.XrTableCell98.Text = "XrTableCell98"
        Me.XrTableCell98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell142
        '
        Me.XrTableCell142.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.sexo", "")})
        Me.XrTableCell142.Dpi = 254.0!
        Me.XrTableCell142.Location = New System.Drawing.Point(1410, 0)
        Me.XrTableCell142.Name = "XrTableCell142"
        Me.XrTableCell142.Size = New System.Drawing.Size(262, 45)
        Me.XrTableCell142.Text = "XrTableCell142"
        '
        'XrTableCell149
        '
        Me.XrTableCell149.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.nascimento", "")})
        Me.XrTableCell149.Dpi = 254.0!
        Me.XrTableCell149.Location = New System.Drawing.Point(1672, 0)
        Me.XrTableCell149.Name = "XrTableCell149"
        Me.XrTableCell149.Size = New System.Drawing.Size(222, 45)
        Me.XrTableCell149.Text = "XrTableCell149"
        '
        'XrTableRow40
        '
        Me.XrTableRow40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell150, Me.XrTableCell151, Me.XrTableCell152, Me.XrTableCell153, Me.XrTableCell155})
        Me.XrTableRow40.Dpi = 254.0!
        Me.XrTableRow40.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow40.StylePriority.UseBackColor = False
        Me.XrTableRow40.StylePriority.UseFont = False
        '
        'XrTableCell150
        '
        Me.XrTableCell150.Dpi = 254.0!
        Me.XrTableCell150.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell150.Name = "XrTableCell150"
        Me.XrTableCell150.Size = New System.Drawing.Size(286, 35)
        Me.XrTableCell150.Text = "ESTADO CIVIL"
        '
        'XrTableCell151
        '
        Me.XrTableCell151.Dpi = 254.0!
        Me.XrTableCell151.Location = New System.Drawing.Point(286, 0)
        Me.XrTableCell151.Name = "XrTableCell151"
        Me.XrTableCell151.Size = New System.Drawing.Size(243, 35)
        Me.XrTableCell151.Text = "DT. INCLUSÃO"
        '
        'XrTableCell152
        '
        Me.XrTableCell152.Dpi = 254.0!
        Me.XrTableCell152.Location = New System.Drawing.Point(529, 0)
        Me.XrTableCell152.Name = "XrTableCell152"
        Me.XrTableCell152.Size = New System.Drawing.Size(254, 35)
        Me.XrTableCell152.Text = "DT. INÍCIO"
        '
        'XrTableCell153
        '
        Me.XrTableCell153.Dpi = 254.0!
        Me.XrTableCell153.Location = New System.Drawing.Point(783, 0)
        Me.XrTableCell153.Name = "XrTableCell153"
        Me.XrTableCell153.Size = New System.Drawing.Size(349, 35)
        Me.XrTableCell153.Text = "C.I."
        '
        'XrTableCell155
        '
        Me.XrTableCell155.Dpi = 254.0!
        Me.XrTableCell155.Location = New System.Drawing.Point(1132, 0)
        Me.XrTableCell155.Name = "XrTableCell155"
        Me.XrTableCell155.Size = New System.Drawing.Size(762, 35)
        Me.XrTableCell155.Text = "NOME DA MÃE"
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell62, Me.XrTableCell64})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(1894, 45)
        '
        'XrTableCell59
        '
        Me.XrTableCell59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.ecivil", "")})
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Size = New System.Drawing.Size(287, 45)
        Me.XrTableCell59.Text = "XrTableCell59"
        '
        'XrTableCell60
        '
        Me.XrTableCell60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.dtinclusao", "")})
        Me.XrTableCell60.Dpi = 254.0!
        Me.XrTableCell60.Location = New System.Drawing.Point(287, 0)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Size = New System.Drawing.Size(242, 45)
        Me.XrTableCell60.Text = "XrTableCell60"
        '
        'XrTableCell61
        '
        Me.XrTableCell61.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.dtinicio", "")})
        Me.XrTableCell61.Dpi = 254.0!
        Me.XrTableCell61.Location = New System.Drawing.Point(529, 0)
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Size = New System.Drawing.Size(254, 45)
        Me.XrTableCell61.Text = "XrTableCell61"
        '
        'XrTableCell62
        '
        Me.XrTableCell62.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.ci", "")})
        Me.XrTableCell62.Dpi = 254.0!
        Me.XrTableCell62.Location = New System.Drawing.Point(783, 0)
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Size = New System.Drawing.Size(349, 45)
        Me.XrTableCell62.Text = "XrTableCell62"
        '
        'XrTableCell64
        '
        Me.XrTableCell64.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.mae", "")})
        Me.XrTableCell64.Dpi = 254.0!
        Me.XrTableCell64.Location = New System.Drawing.Point(1132, 0)
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Size = New System.Drawing.Size(762, 45)
        Me.XrTableCell64.Text = "XrTableCell64"
        '
        'DetailReport9
        '
        Me.DetailReport9.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail10, Me.GroupHeader3})
        Me.DetailReport9.DataMember = "itenspessoas.itenspessoas_coberturasp"
        Me.DetailReport9.DataSource = Me.DsSeguro1
        Me.DetailReport9.Dpi = 254.0!
        Me.DetailReport9.Name = "DetailReport9"
        Me.DetailReport9.PrintOnEmptyDataSource = False
        '
        'Detail10
        '
        Me.Detail10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable13})
        Me.Detail10.Dpi = 254.0!
        Me.Detail10.Height = 35
        Me.Detail10.Name = "Detail10"
        '
        'XrTable13
        '
        Me.XrTable13.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTable13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable13.Dpi = 254.0!
        Me.XrTable13.Location = New System.Drawing.Point(0, 0)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow34})
        Me.XrTable13.Size = New System.Drawing.Size(1894, 35)
        Me.XrTable13.StylePriority.UseBackColor = False
        Me.XrTable13.StylePriority.UseBorders = False
        '
        'XrTableRow34
        '
        Me.XrTableRow34.BackColor = System.Drawing.Color.White
        Me.XrTableRow34.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell132, Me.XrTableCell67, Me.XrTableCell133})
        Me.XrTableRow34.Dpi = 254.0!
        Me.XrTableRow34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow34.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow34.StylePriority.UseBackColor = False
        Me.XrTableRow34.StylePriority.UseBorders = False
        Me.XrTableRow34.StylePriority.UseFont = False
        Me.XrTableRow34.StylePriority.UsePadding = False
        Me.XrTableRow34.StylePriority.UseTextAlignment = False
        Me.XrTableRow34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell132
        '
        Me.XrTableCell132.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell132.CanGrow = False
        Me.XrTableCell132.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itenspessoas.itenspessoas_coberturasp.descricao", "")})
        Me.XrTableCell132.Dpi = 254.0!
        Me.XrTableCell132.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell132.Name = "XrTableCell132"
        Me.XrTableCell132.Size = New System.Drawing.Size(1132, 35)
        Me.XrTableCell132.StylePriority.UseBorders = False
    End Sub

End Class
