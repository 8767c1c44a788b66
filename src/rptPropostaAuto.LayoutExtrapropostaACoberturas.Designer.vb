Partial Public Class rptPropostaAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'XrTable9
        '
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
        Me.XrTableCell87.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableCell87.StylePriority.UseFont = False
        Me.XrTableCell87.Text = "XrTableCell87"
        '
        'DetailReport8
        '
        Me.DetailReport8.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail9, Me.DetailReport9, Me.DetailReport10, Me.DetailReport11, Me.DetailReport12, Me.DetailReport13, Me.DetailReport14, Me.DetailReport15})
        Me.DetailReport8.DataMember = "itens"
        Me.DetailReport8.DataSource = Me.DsSeguro1
        Me.DetailReport8.Dpi = 254.0!
        Me.DetailReport8.Level = 8
        Me.DetailReport8.Name = "DetailReport8"
        Me.DetailReport8.PrintOnEmptyDataSource = False
        '
        'Detail9
        '
        Me.Detail9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable21})
        Me.Detail9.Dpi = 254.0!
        Me.Detail9.Height = 285
        Me.Detail9.Name = "Detail9"
        '
        'XrTable21
        '
        Me.XrTable21.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable21.Dpi = 254.0!
        Me.XrTable21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable21.Location = New System.Drawing.Point(0, 45)
        Me.XrTable21.Name = "XrTable21"
        Me.XrTable21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrTable21.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow45, Me.XrTableRow38, Me.XrTableRow40, Me.XrTableRow41, Me.XrTableRow43, Me.XrTableRow44})
        Me.XrTable21.Size = New System.Drawing.Size(1894, 240)
        Me.XrTable21.StylePriority.UseBorders = False
        Me.XrTable21.StylePriority.UseFont = False
        Me.XrTable21.StylePriority.UsePadding = False
        Me.XrTable21.StylePriority.UseTextAlignment = False
        Me.XrTable21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow45
        '
        Me.XrTableRow45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell187, Me.XrTableCell190, Me.XrTableCell191})
        Me.XrTableRow45.Dpi = 254.0!
        Me.XrTableRow45.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow45.StylePriority.UseBackColor = False
        Me.XrTableRow45.StylePriority.UseFont = False
        '
        'XrTableCell187
        '
        Me.XrTableCell187.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.nitem", "")})
        Me.XrTableCell187.Dpi = 254.0!
        Me.XrTableCell187.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell187.Name = "XrTableCell187"
        Me.XrTableCell187.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell187.Size = New System.Drawing.Size(1408, 35)
        Me.XrTableCell187.StylePriority.UsePadding = False
        Me.XrTableCell187.StylePriority.UseTextAlignment = False
        Me.XrTableCell187.Text = "XrTableCell187"
        Me.XrTableCell187.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell190
        '
        Me.XrTableCell190.Dpi = 254.0!
        Me.XrTableCell190.Location = New System.Drawing.Point(1408, 0)
        Me.XrTableCell190.Name = "XrTableCell190"
        Me.XrTableCell190.Size = New System.Drawing.Size(159, 35)
        Me.XrTableCell190.Text = "PLACA"
        '
        'XrTableCell191
        '
        Me.XrTableCell191.Dpi = 254.0!
        Me.XrTableCell191.Location = New System.Drawing.Point(1567, 0)
        Me.XrTableCell191.Name = "XrTableCell191"
        Me.XrTableCell191.Size = New System.Drawing.Size(327, 35)
        Me.XrTableCell191.Text = "CHASSI"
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
        Me.XrTableCell98.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.descr", "")})
        Me.XrTableCell98.Dpi = 254.0!
        Me.XrTableCell98.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell98.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell98.Multiline = True
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell98.Size = New System.Drawing.Size(1408, 45)
        Me.XrTableCell98.StylePriority.UseFont = False
        Me.XrTableCell98.StylePriority.UsePadding = False
        Me.XrTableCell98.StylePriority.UseTextAlignment = False
        Me.XrTableCell98.Text = "XrTableCell98"
        Me.XrTableCell98.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell142
        '
        Me.XrTableCell142.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.placa", "")})
        Me.XrTableCell142.Dpi = 254.0!
        Me.XrTableCell142.Location = New System.Drawing.Point(1408, 0)
        Me.XrTableCell142.Name = "XrTableCell142"
        Me.XrTableCell142.Size = New System.Drawing.Size(159, 45)
        Me.XrTableCell142.Text = "XrTableCell142"
        '
        'XrTableCell149
        '
        Me.XrTableCell149.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.chassi", "")})
        Me.XrTableCell149.Dpi = 254.0!
        Me.XrTableCell149.Location = New System.Drawing.Point(1567, 0)
        Me.XrTableCell149.Name = "XrTableCell149"
        Me.XrTableCell149.Size = New System.Drawing.Size(327, 45)
        Me.XrTableCell149.Text = "XrTableCell149"
        '
        'XrTableRow40
        '
        Me.XrTableRow40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell150, Me.XrTableCell151, Me.XrTableCell152, Me.XrTableCell153, Me.XrTableCell154, Me.XrTableCell155, Me.XrTableCell156})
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
        Me.XrTableCell150.Size = New System.Drawing.Size(287, 35)
        Me.XrTableCell150.Text = "RENAVAM"
        '
        'XrTableCell151
        '
        Me.XrTableCell151.Dpi = 254.0!
        Me.XrTableCell151.Location = New System.Drawing.Point(287, 0)
        Me.XrTableCell151.Name = "XrTableCell151"
        Me.XrTableCell151.Size = New System.Drawing.Size(160, 35)
        Me.XrTableCell151.Text = "CL.BÔNUS"
        '
        'XrTableCell152
        '
        Me.XrTableCell152.Dpi = 254.0!
        Me.XrTableCell152.Location = New System.Drawing.Point(447, 0)
        Me.XrTableCell152.Name = "XrTableCell152"
        Me.XrTableCell152.Size = New System.Drawing.Size(338, 35)
        Me.XrTableCell152.Text = "C.I."
        '
        'XrTableCell153
        '
        Me.XrTableCell153.Dpi = 254.0!
        Me.XrTableCell153.Location = New System.Drawing.Point(785, 0)
        Me.XrTableCell153.Name = "XrTableCell153"
        Me.XrTableCell153.Size = New System.Drawing.Size(361, 35)
        Me.XrTableCell153.Text = "COMBUSTÍVEL"
        '
        'XrTableCell154
        '
        Me.XrTableCell154.Dpi = 254.0!
        Me.XrTableCell154.Location = New System.Drawing.Point(1146, 0)
        Me.XrTableCell154.Name = "XrTableCell154"
        Me.XrTableCell154.Size = New System.Drawing.Size(262, 35)
        Me.XrTableCell154.Text = "COR"
        '
        'XrTableCell155
        '
        Me.XrTableCell155.Dpi = 254.0!
        Me.XrTableCell155.Location = New System.Drawing.Point(1408, 0)
        Me.XrTableCell155.Name = "XrTableCell155"
        Me.XrTableCell155.Size = New System.Drawing.Size(159, 35)
        Me.XrTableCell155.Text = "PASS."
        '
        'XrTableCell156
        '
        Me.XrTableCell156.Dpi = 254.0!
        Me.XrTableCell156.Location = New System.Drawing.Point(1567, 0)
        Me.XrTableCell156.Name = "XrTableCell156"
        Me.XrTableCell156.Size = New System.Drawing.Size(327, 35)
        Me.XrTableCell156.Text = "UTILIZAÇÃO"
        '
        'XrTableRow41
        '
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell157, Me.XrTableCell158, Me.XrTableCell159, Me.XrTableCell160, Me.XrTableCell161, Me.XrTableCell162, Me.XrTableCell163})
        Me.XrTableRow41.Dpi = 254.0!
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Size = New System.Drawing.Size(1894, 45)
        '
        'XrTableCell157
        '
        Me.XrTableCell157.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.renavam", "")})
        Me.XrTableCell157.Dpi = 254.0!
        Me.XrTableCell157.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell157.Name = "XrTableCell157"
        Me.XrTableCell157.Size = New System.Drawing.Size(287, 45)
        Me.XrTableCell157.Text = "XrTableCell157"
        '
        'XrTableCell158
        '
        Me.XrTableCell158.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.bonus", "")})
        Me.XrTableCell158.Dpi = 254.0!
        Me.XrTableCell158.Location = New System.Drawing.Point(287, 0)
        Me.XrTableCell158.Name = "XrTableCell158"
        Me.XrTableCell158.Size = New System.Drawing.Size(160, 45)
        Me.XrTableCell158.Text = "XrTableCell158"
        '
        'XrTableCell159
        '
        Me.XrTableCell159.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.ci", "")})
        Me.XrTableCell159.Dpi = 254.0!
        Me.XrTableCell159.Location = New System.Drawing.Point(447, 0)
        Me.XrTableCell159.Name = "XrTableCell159"
        Me.XrTableCell159.Size = New System.Drawing.Size(338, 45)
        Me.XrTableCell159.Text = "XrTableCell159"
        '
        'XrTableCell160
        '
        Me.XrTableCell160.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.combustivel", "")})
        Me.XrTableCell160.Dpi = 254.0!
        Me.XrTableCell160.Location = New System.Drawing.Point(785, 0)
        Me.XrTableCell160.Name = "XrTableCell160"
        Me.XrTableCell160.Size = New System.Drawing.Size(361, 45)
        Me.XrTableCell160.Text = "XrTableCell160"
        '
        'XrTableCell161
        '
        Me.XrTableCell161.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.cor", "")})
        Me.XrTableCell161.Dpi = 254.0!
        Me.XrTableCell161.Location = New System.Drawing.Point(1146, 0)
        Me.XrTableCell161.Name = "XrTableCell161"
        Me.XrTableCell161.Size = New System.Drawing.Size(262, 45)
        Me.XrTableCell161.Text = "XrTableCell161"
        '
        'XrTableCell162
        '
        Me.XrTableCell162.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.passageiros", "")})
        Me.XrTableCell162.Dpi = 254.0!
        Me.XrTableCell162.Location = New System.Drawing.Point(1408, 0)
        Me.XrTableCell162.Name = "XrTableCell162"
        Me.XrTableCell162.Size = New System.Drawing.Size(159, 45)
        Me.XrTableCell162.Text = "XrTableCell162"
        '
        'XrTableCell163
        '
        Me.XrTableCell163.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.uso", "")})
        Me.XrTableCell163.Dpi = 254.0!
        Me.XrTableCell163.Location = New System.Drawing.Point(1567, 0)
        Me.XrTableCell163.Name = "XrTableCell163"
        Me.XrTableCell163.Size = New System.Drawing.Size(327, 45)
        Me.XrTableCell163.Text = "XrTableCell163"
        '
        'XrTableRow43
        '
        Me.XrTableRow43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow43.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell171, Me.XrTableCell172, Me.XrTableCell173, Me.XrTableCell174, Me.XrTableCell175, Me.XrTableCell176, Me.XrTableCell168})
        Me.XrTableRow43.Dpi = 254.0!
        Me.XrTableRow43.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow43.Name = "XrTableRow43"
        Me.XrTableRow43.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow43.StylePriority.UseBackColor = False
        Me.XrTableRow43.StylePriority.UseFont = False
        '
        'XrTableCell171
        '
        Me.XrTableCell171.Dpi = 254.0!
        Me.XrTableCell171.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell171.Name = "XrTableCell171"
        Me.XrTableCell171.Size = New System.Drawing.Size(287, 35)
        Me.XrTableCell171.Text = "TIPO FRANQUIA"
        '
        'XrTableCell172
        '
        Me.XrTableCell172.Dpi = 254.0!
        Me.XrTableCell172.Location = New System.Drawing.Point(287, 0)
        Me.XrTableCell172.Name = "XrTableCell172"
        Me.XrTableCell172.Size = New System.Drawing.Size(160, 35)
        Me.XrTableCell172.Text = "FRANQUIA"
        '
        'XrTableCell173
        '
        Me.XrTableCell173.Dpi = 254.0!
        Me.XrTableCell173.Location = New System.Drawing.Point(447, 0)
        Me.XrTableCell173.Name = "XrTableCell173"
        Me.XrTableCell173.Size = New System.Drawing.Size(338, 35)
        Me.XrTableCell173.Text = "KIT GÁS"
        '
        'XrTableCell174
        '
        Me.XrTableCell174.Dpi = 254.0!
        Me.XrTableCell174.Location = New System.Drawing.Point(785, 0)
        Me.XrTableCell174.Name = "XrTableCell174"
        Me.XrTableCell174.Size = New System.Drawing.Size(361, 35)
        Me.XrTableCell174.Text = "RASTREADOR"
        '
        'XrTableCell175
        '
        Me.XrTableCell175.Dpi = 254.0!
        Me.XrTableCell175.Location = New System.Drawing.Point(1146, 0)
        Me.XrTableCell175.Name = "XrTableCell175"
        Me.XrTableCell175.Size = New System.Drawing.Size(262, 35)
        Me.XrTableCell175.Text = "CAT. LICENCIAM."
        '
        'XrTableCell176
        '
        Me.XrTableCell176.Dpi = 254.0!
        Me.XrTableCell176.Location = New System.Drawing.Point(1408, 0)
        Me.XrTableCell176.Name = "XrTableCell176"
        Me.XrTableCell176.Size = New System.Drawing.Size(285, 35)
        Me.XrTableCell176.Text = "VEÍCULO BLINDADO"
        '
        'XrTableCell168
        '
        Me.XrTableCell168.Dpi = 254.0!
        Me.XrTableCell168.Location = New System.Drawing.Point(1693, 0)
        Me.XrTableCell168.Name = "XrTableCell168"
        Me.XrTableCell168.Size = New System.Drawing.Size(201, 35)
        Me.XrTableCell168.Text = "CÓDIGO FIPE"
        '
        'XrTableRow44
        '
        Me.XrTableRow44.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell178, Me.XrTableCell179, Me.XrTableCell180, Me.XrTableCell181, Me.XrTableCell182, Me.XrTableCell183, Me.XrTableCell169})
        Me.XrTableRow44.Dpi = 254.0!
        Me.XrTableRow44.Name = "XrTableRow44"
        Me.XrTableRow44.Size = New System.Drawing.Size(1894, 45)
        '
        'XrTableCell178
        '
        Me.XrTableCell178.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.tipofranquia", "")})
        Me.XrTableCell178.Dpi = 254.0!
        Me.XrTableCell178.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell178.Name = "XrTableCell178"
        Me.XrTableCell178.Size = New System.Drawing.Size(287, 45)
        Me.XrTableCell178.Text = "XrTableCell178"
        '
        'XrTableCell179
        '
        Me.XrTableCell179.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.vlfranquia", "")})
        Me.XrTableCell179.Dpi = 254.0!
        Me.XrTableCell179.Location = New System.Drawing.Point(287, 0)
        Me.XrTableCell179.Name = "XrTableCell179"
        Me.XrTableCell179.Size = New System.Drawing.Size(160, 45)
        Me.XrTableCell179.Text = "XrTableCell179"
        '
        'XrTableCell180
        '
        Me.XrTableCell180.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.kitgas", "")})
        Me.XrTableCell180.Dpi = 254.0!
        Me.XrTableCell180.Location = New System.Drawing.Point(447, 0)
        Me.XrTableCell180.Name = "XrTableCell180"
        Me.XrTableCell180.Size = New System.Drawing.Size(338, 45)
        Me.XrTableCell180.Text = "XrTableCell180"
        '
        'XrTableCell181
        '
        Me.XrTableCell181.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.rastreador", "")})
        Me.XrTableCell181.Dpi = 254.0!
        Me.XrTableCell181.Location = New System.Drawing.Point(785, 0)
        Me.XrTableCell181.Name = "XrTableCell181"
        Me.XrTableCell181.Size = New System.Drawing.Size(361, 45)
        Me.XrTableCell181.Text = "XrTableCell181"
        '
        'XrTableCell182
        '
        Me.XrTableCell182.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.licenciamento", "")})
        Me.XrTableCell182.Dpi = 254.0!
        Me.XrTableCell182.Location = New System.Drawing.Point(1146, 0)
        Me.XrTableCell182.Name = "XrTableCell182"
        Me.XrTableCell182.Size = New System.Drawing.Size(262, 45)
        Me.XrTableCell182.Text = "XrTableCell182"
        '
        'XrTableCell183
        '
        Me.XrTableCell183.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.blindado", "")})
        Me.XrTableCell183.Dpi = 254.0!
        Me.XrTableCell183.Location = New System.Drawing.Point(1408, 0)
        Me.XrTableCell183.Name = "XrTableCell183"
        Me.XrTableCell183.Size = New System.Drawing.Size(286, 45)
        Me.XrTableCell183.Text = "XrTableCell183"
        '
        'XrTableCell169
        '
        Me.XrTableCell169.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.codigofipe", "")})
        Me.XrTableCell169.Dpi = 254.0!
        Me.XrTableCell169.Location = New System.Drawing.Point(1694, 0)
        Me.XrTableCell169.Name = "XrTableCell169"
        Me.XrTableCell169.Size = New System.Drawing.Size(200, 45)
        Me.XrTableCell169.Text = "XrTableCell169"
        '
        'DetailReport9
        '
        Me.DetailReport9.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail10, Me.GroupHeader3})
        Me.DetailReport9.DataMember = "itens.itens_coberturas"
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
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell132, Me.XrTableCell133})
        Me.XrTableRow34.Dpi = 254.0!
        Me.XrTableRow34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow34.Size = New System.Drawing.Size(1894, 35)
        Me.XrTableRow34.StylePriority.UseBackColor = False
        Me.XrTableRow34.StylePriority.UseFont = False
        Me.XrTableRow34.StylePriority.UsePadding = False
        Me.XrTableRow34.StylePriority.UseTextAlignment = False
        Me.XrTableRow34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell132
        '
        Me.XrTableCell132.CanGrow = False
        Me.XrTableCell132.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.descricao", "")})
        Me.XrTableCell132.Dpi = 254.0!
        Me.XrTableCell132.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell132.Name = "XrTableCell132"
        Me.XrTableCell132.Size = New System.Drawing.Size(1407, 35)
        Me.XrTableCell132.Text = "Nº"
        '
        'XrTableCell133
        '
        Me.XrTableCell133.CanGrow = False
        Me.XrTableCell133.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "itens.itens_coberturas.valorsegurado", "")})
        Me.XrTableCell133.Dpi = 254.0!
        Me.XrTableCell133.Location = New System.Drawing.Point(1407, 0)
        Me.XrTableCell133.Name = "XrTableCell133"
        Me.XrTableCell133.Size = New System.Drawing.Size(487, 35)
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
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell93, Me.XrTableCell131})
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
        Me.XrTableCell93.Size = New System.Drawing.Size(1408, 35)
        Me.XrTableCell93.Text = "COBERTURAS CONTRATADAS"
        '
        'XrTableCell131
        '
        Me.XrTableCell131.CanGrow = False
        Me.XrTableCell131.Dpi = 254.0!
        Me.XrTableCell131.Location = New System.Drawing.Point(1408, 0)
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.Size = New System.Drawing.Size(486, 35)
        Me.XrTableCell131.StylePriority.UseTextAlignment = False
        Me.XrTableCell131.Text = "VALOR SEGURADO"
        Me.XrTableCell131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    End Sub

End Class
