Partial Public Class rptAvisoSinistroAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'DsSinistro1
        '
        Me.DsSinistro1.DataSetName = "dsSinistro"
        Me.DsSinistro1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.GroupHeader2})
        Me.DetailReport1.DataMember = "sinistro_terceiros"
        Me.DetailReport1.DataSource = Me.DsSinistro1
        Me.DetailReport1.Dpi = 254.0!
        Me.DetailReport1.Level = 1
        Me.DetailReport1.Name = "DetailReport1"
        Me.DetailReport1.PrintOnEmptyDataSource = False
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.Detail2.Dpi = 254.0!
        Me.Detail2.Height = 437
        Me.Detail2.Name = "Detail2"
        '
        'XrTable9
        '
        Me.XrTable9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable9.Dpi = 254.0!
        Me.XrTable9.Location = New System.Drawing.Point(0, 11)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21, Me.XrTableRow30, Me.XrTableRow41, Me.XrTableRow42, Me.XrTableRow40, Me.XrTableRow39, Me.XrTableRow38, Me.XrTableRow36, Me.XrTableRow29, Me.XrTableRow35})
        Me.XrTable9.Size = New System.Drawing.Size(1958, 405)
        Me.XrTable9.StylePriority.UseBorders = False
        '
        'XrTableRow21
        '
        Me.XrTableRow21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell104, Me.XrTableCell107, Me.XrTableCell108})
        Me.XrTableRow21.Dpi = 254.0!
        Me.XrTableRow21.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow21.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow21.StylePriority.UseBackColor = False
        Me.XrTableRow21.StylePriority.UseBorders = False
        Me.XrTableRow21.StylePriority.UseFont = False
        Me.XrTableRow21.StylePriority.UsePadding = False
        Me.XrTableRow21.StylePriority.UseTextAlignment = False
        Me.XrTableRow21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell104
        '
        Me.XrTableCell104.Dpi = 254.0!
        Me.XrTableCell104.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Size = New System.Drawing.Size(650, 30)
        Me.XrTableCell104.Text = "Nome"
        '
        'XrTableCell107
        '
        Me.XrTableCell107.Dpi = 254.0!
        Me.XrTableCell107.Location = New System.Drawing.Point(650, 0)
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.Size = New System.Drawing.Size(650, 30)
        Me.XrTableCell107.Text = "Veículo"
        '
        'XrTableCell108
        '
        Me.XrTableCell108.Dpi = 254.0!
        Me.XrTableCell108.Location = New System.Drawing.Point(1300, 0)
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Size = New System.Drawing.Size(658, 30)
        Me.XrTableCell108.Text = "Fones"
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell90, Me.XrTableCell92, Me.XrTableCell94})
        Me.XrTableRow30.Dpi = 254.0!
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableRow30.StylePriority.UseTextAlignment = False
        Me.XrTableRow30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell90
        '
        Me.XrTableCell90.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.nome", "")})
        Me.XrTableCell90.Dpi = 254.0!
        Me.XrTableCell90.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell90.Size = New System.Drawing.Size(650, 51)
        Me.XrTableCell90.StylePriority.UsePadding = False
        Me.XrTableCell90.StylePriority.UseTextAlignment = False
        Me.XrTableCell90.Text = "XrTableCell58"
        Me.XrTableCell90.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell92
        '
        Me.XrTableCell92.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.veiculo", "")})
        Me.XrTableCell92.Dpi = 254.0!
        Me.XrTableCell92.Location = New System.Drawing.Point(650, 0)
        Me.XrTableCell92.Name = "XrTableCell92"
        Me.XrTableCell92.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell92.Size = New System.Drawing.Size(650, 51)
        Me.XrTableCell92.StylePriority.UsePadding = False
        Me.XrTableCell92.StylePriority.UseTextAlignment = False
        Me.XrTableCell92.Text = "XrTableCell61"
        Me.XrTableCell92.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell94
        '
        Me.XrTableCell94.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.fones", "")})
        Me.XrTableCell94.Dpi = 254.0!
        Me.XrTableCell94.Location = New System.Drawing.Point(1300, 0)
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell94.Size = New System.Drawing.Size(658, 51)
        Me.XrTableCell94.StylePriority.UsePadding = False
        Me.XrTableCell94.StylePriority.UseTextAlignment = False
        Me.XrTableCell94.Text = "XrTableCell74"
        Me.XrTableCell94.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow41
        '
        Me.XrTableRow41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell111, Me.XrTableCell112, Me.XrTableCell113})
        Me.XrTableRow41.Dpi = 254.0!
        Me.XrTableRow41.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow41.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow41.StylePriority.UseBackColor = False
        Me.XrTableRow41.StylePriority.UseFont = False
        Me.XrTableRow41.StylePriority.UsePadding = False
        '
        'XrTableCell111
        '
        Me.XrTableCell111.Dpi = 254.0!
        Me.XrTableCell111.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.Size = New System.Drawing.Size(650, 30)
        Me.XrTableCell111.StylePriority.UseTextAlignment = False
        Me.XrTableCell111.Text = "Seguradora"
        Me.XrTableCell111.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell112
        '
        Me.XrTableCell112.Dpi = 254.0!
        Me.XrTableCell112.Location = New System.Drawing.Point(650, 0)
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.Size = New System.Drawing.Size(650, 30)
        Me.XrTableCell112.StylePriority.UseTextAlignment = False
        Me.XrTableCell112.Text = "Aviso de Sinistro"
        Me.XrTableCell112.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell113
        '
        Me.XrTableCell113.Dpi = 254.0!
        Me.XrTableCell113.Location = New System.Drawing.Point(1300, 0)
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.Size = New System.Drawing.Size(658, 30)
        Me.XrTableCell113.StylePriority.UseTextAlignment = False
        Me.XrTableCell113.Text = "Status do Processo"
        Me.XrTableCell113.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow42
        '
        Me.XrTableRow42.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell117, Me.XrTableCell118, Me.XrTableCell120})
        Me.XrTableRow42.Dpi = 254.0!
        Me.XrTableRow42.Name = "XrTableRow42"
        Me.XrTableRow42.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableRow42.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableRow42.StylePriority.UsePadding = False
        '
        'XrTableCell117
        '
        Me.XrTableCell117.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.seguradora", "")})
        Me.XrTableCell117.Dpi = 254.0!
        Me.XrTableCell117.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.Size = New System.Drawing.Size(650, 51)
        Me.XrTableCell117.StylePriority.UseTextAlignment = False
        Me.XrTableCell117.Text = "XrTableCell117"
        Me.XrTableCell117.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell118
        '
        Me.XrTableCell118.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.aviso", "")})
        Me.XrTableCell118.Dpi = 254.0!
        Me.XrTableCell118.Location = New System.Drawing.Point(650, 0)
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.Size = New System.Drawing.Size(650, 51)
        Me.XrTableCell118.StylePriority.UseTextAlignment = False
        Me.XrTableCell118.Text = "XrTableCell118"
        Me.XrTableCell118.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell120
        '
        Me.XrTableCell120.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.status", "")})
        Me.XrTableCell120.Dpi = 254.0!
        Me.XrTableCell120.Location = New System.Drawing.Point(1300, 0)
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.Size = New System.Drawing.Size(658, 51)
        Me.XrTableCell120.StylePriority.UseTextAlignment = False
        Me.XrTableCell120.Text = "XrTableCell120"
        Me.XrTableCell120.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow40
        '
        Me.XrTableRow40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell127})
        Me.XrTableRow40.Dpi = 254.0!
        Me.XrTableRow40.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow40.StylePriority.UseBackColor = False
        Me.XrTableRow40.StylePriority.UseFont = False
        Me.XrTableRow40.StylePriority.UseTextAlignment = False
        Me.XrTableRow40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell127
        '
        Me.XrTableCell127.Dpi = 254.0!
        Me.XrTableCell127.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell127.Name = "XrTableCell127"
        Me.XrTableCell127.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell127.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableCell127.StylePriority.UsePadding = False
        Me.XrTableCell127.Text = "Descrição do Sinistro Relatada pelo Terceiro"
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell123})
        Me.XrTableRow39.Dpi = 254.0!
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableRow39.StylePriority.UseTextAlignment = False
        Me.XrTableRow39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell123
        '
        Me.XrTableCell123.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.descricao", "")})
        Me.XrTableCell123.Dpi = 254.0!
        Me.XrTableCell123.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell123.Multiline = True
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell123.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableCell123.StylePriority.UsePadding = False
        Me.XrTableCell123.Text = "XrTableCell123"
        '
        'XrTableRow38
        '
        Me.XrTableRow38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell119})
        Me.XrTableRow38.Dpi = 254.0!
        Me.XrTableRow38.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow38.StylePriority.UseBackColor = False
        Me.XrTableRow38.StylePriority.UseFont = False
        Me.XrTableRow38.StylePriority.UseTextAlignment = False
        Me.XrTableRow38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell119
        '
        Me.XrTableCell119.Dpi = 254.0!
        Me.XrTableCell119.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell119.Name = "XrTableCell119"
        Me.XrTableCell119.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell119.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableCell119.StylePriority.UsePadding = False
        Me.XrTableCell119.Text = "Danos ao Terceiro"
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell115})
        Me.XrTableRow36.Dpi = 254.0!
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableRow36.StylePriority.UseTextAlignment = False
        Me.XrTableRow36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell115
        '
        Me.XrTableCell115.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.danos", "")})
        Me.XrTableCell115.Dpi = 254.0!
        Me.XrTableCell115.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell115.Multiline = True
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell115.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableCell115.StylePriority.UsePadding = False
        Me.XrTableCell115.Text = "XrTableCell115"
        '
        'XrTableRow29
        '
        Me.XrTableRow29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell80})
        Me.XrTableRow29.Dpi = 254.0!
        Me.XrTableRow29.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow29.StylePriority.UseBackColor = False
        Me.XrTableRow29.StylePriority.UseFont = False
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Dpi = 254.0!
        Me.XrTableCell80.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell80.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableCell80.StylePriority.UsePadding = False
        Me.XrTableCell80.StylePriority.UseTextAlignment = False
        Me.XrTableCell80.Text = "Oficina do Terceiro"
        Me.XrTableCell80.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell81})
        Me.XrTableRow35.Dpi = 254.0!
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Size = New System.Drawing.Size(1958, 51)
        '
        'XrTableCell81
        '
        Me.XrTableCell81.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sinistro_terceiros.oficina", "")})
        Me.XrTableCell81.Dpi = 254.0!
        Me.XrTableCell81.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell81.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell81.Multiline = True
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell81.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableCell81.StylePriority.UseFont = False
        Me.XrTableCell81.StylePriority.UsePadding = False
        Me.XrTableCell81.StylePriority.UseTextAlignment = False
        Me.XrTableCell81.Text = "XrTableCell81"
        Me.XrTableCell81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel6})
        Me.GroupHeader2.Dpi = 254.0!
        Me.GroupHeader2.Height = 75
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrPanel6
        '
        Me.XrPanel6.BackColor = System.Drawing.Color.Silver
        Me.XrPanel6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6})
        Me.XrPanel6.Dpi = 254.0!
        Me.XrPanel6.Location = New System.Drawing.Point(0, 32)
        Me.XrPanel6.Name = "XrPanel6"
        Me.XrPanel6.Size = New System.Drawing.Size(450, 43)
        Me.XrPanel6.StylePriority.UseBackColor = False
        Me.XrPanel6.StylePriority.UseBorders = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.ForeColor = System.Drawing.Color.Black
        Me.XrLabel6.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(455, 42)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "TERCEIROS"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'rptAvisoSinistroAuto
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.DetailReport, Me.DetailReport1})
        Me.DataMember = "cabec"
        Me.DataSource = Me.DsSinistro1
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridSize = New System.Drawing.Size(4, 4)
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 99, 99)
        Me.PageHeight = 2794
        Me.PageWidth = 2159
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "8.3"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSinistro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
