Partial Public Class rptAvisoSinistroAuto
    Inherits DevExpress.XtraReports.UI.XtraReport

    ' OBSERVAÇÃO: O procedimento a seguir é exigido pelo Criador do Relatório
    'Pode ser modificado usando o Criador do Relatório
    'NÃO o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.XrTableRow26.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow26.StylePriority.UseBackColor = False
        Me.XrTableRow26.StylePriority.UseFont = False
        Me.XrTableRow26.StylePriority.UseTextAlignment = False
        Me.XrTableRow26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell64.Dpi = 254.0!
        Me.XrTableCell64.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell64.Size = New System.Drawing.Size(940, 30)
        Me.XrTableCell64.StylePriority.UsePadding = False
        Me.XrTableCell64.Text = "Fones da Oficina"
        Me.XrTableCell71.Dpi = 254.0!
        Me.XrTableCell71.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell71.Size = New System.Drawing.Size(1018, 30)
        Me.XrTableCell71.StylePriority.UsePadding = False
        Me.XrTableCell71.Text = "Email da Oficina"
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell97, Me.XrTableCell100})
        Me.XrTableRow27.Dpi = 254.0!
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableCell97.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.fonesoficina", "")})
        Me.XrTableCell97.Dpi = 254.0!
        Me.XrTableCell97.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell97.Size = New System.Drawing.Size(940, 51)
        Me.XrTableCell97.StylePriority.UsePadding = False
        Me.XrTableCell97.Text = "XrTableCell97"
        Me.XrTableCell100.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.emailoficina", "")})
        Me.XrTableCell100.Dpi = 254.0!
        Me.XrTableCell100.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell100.Size = New System.Drawing.Size(1018, 51)
        Me.XrTableCell100.StylePriority.UsePadding = False
        Me.XrTableCell100.Text = "XrTableCell100"
        Me.XrTable4.Borders = (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left)))
        Me.XrTable4.Dpi = 254.0!
        Me.XrTable4.Location = New System.Drawing.Point(0, 804)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow12, Me.XrTableRow14, Me.XrTableRow20, Me.XrTableRow15})
        Me.XrTable4.Size = New System.Drawing.Size(1958, 321)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTableRow18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell62, Me.XrTableCell67})
        Me.XrTableRow18.Dpi = 254.0!
        Me.XrTableRow18.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow18.StylePriority.UseBackColor = False
        Me.XrTableRow18.StylePriority.UseFont = False
        Me.XrTableRow18.StylePriority.UseTextAlignment = False
        Me.XrTableRow18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell62.Dpi = 254.0!
        Me.XrTableCell62.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell62.Size = New System.Drawing.Size(1676, 30)
        Me.XrTableCell62.StylePriority.UsePadding = False
        Me.XrTableCell62.StylePriority.UseTextAlignment = False
        Me.XrTableCell62.Text = "Nome do Condutor"
        Me.XrTableCell62.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell67.Dpi = 254.0!
        Me.XrTableCell67.Location = New System.Drawing.Point(1676, 0)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Size = New System.Drawing.Size(282, 30)
        Me.XrTableCell67.Text = "Relação com o Segurado"
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell69, Me.XrTableCell73})
        Me.XrTableRow19.Dpi = 254.0!
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(1958, 50)
        Me.XrTableRow19.StylePriority.UseTextAlignment = False
        Me.XrTableRow19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell69.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.nomecondutor", "")})
        Me.XrTableCell69.Dpi = 254.0!
        Me.XrTableCell69.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 254.0!)
        Me.XrTableCell69.Size = New System.Drawing.Size(1676, 50)
        Me.XrTableCell69.StylePriority.UsePadding = False
        Me.XrTableCell69.StylePriority.UseTextAlignment = False
        Me.XrTableCell69.Text = "XrTableCell40"
        Me.XrTableCell69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell73.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.relacaosegurado", "")})
        Me.XrTableCell73.Dpi = 254.0!
        Me.XrTableCell73.Location = New System.Drawing.Point(1676, 0)
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Size = New System.Drawing.Size(282, 50)
        Me.XrTableCell73.Text = "XrTableCell45"
        Me.XrTableRow16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54, Me.XrTableCell55, Me.XrTableCell56, Me.XrTableCell57})
        Me.XrTableRow16.Dpi = 254.0!
        Me.XrTableRow16.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow16.StylePriority.UseBackColor = False
        Me.XrTableRow16.StylePriority.UseFont = False
        Me.XrTableRow16.StylePriority.UseTextAlignment = False
        Me.XrTableRow16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell52.Dpi = 254.0!
        Me.XrTableCell52.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Size = New System.Drawing.Size(360, 30)
        Me.XrTableCell52.Text = "Número CNH"
        Me.XrTableCell53.Dpi = 254.0!
        Me.XrTableCell53.Location = New System.Drawing.Point(360, 0)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Size = New System.Drawing.Size(280, 30)
        Me.XrTableCell53.Text = "Validade CNH"
        Me.XrTableCell54.Dpi = 254.0!
        Me.XrTableCell54.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Size = New System.Drawing.Size(300, 30)
        Me.XrTableCell54.Text = "Categoria CNH"
        Me.XrTableCell55.Dpi = 254.0!
        Me.XrTableCell55.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Size = New System.Drawing.Size(457, 30)
        Me.XrTableCell55.Text = "Nascimento"
        Me.XrTableCell56.Dpi = 254.0!
        Me.XrTableCell56.Location = New System.Drawing.Point(1397, 0)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Size = New System.Drawing.Size(279, 30)
        Me.XrTableCell56.Text = "Estado Civil"
        Me.XrTableCell57.Dpi = 254.0!
        Me.XrTableCell57.Location = New System.Drawing.Point(1676, 0)
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Size = New System.Drawing.Size(282, 30)
        Me.XrTableCell57.Text = "Sexo"
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell58, Me.XrTableCell59, Me.XrTableCell60, Me.XrTableCell61, Me.XrTableCell74, Me.XrTableCell75})
        Me.XrTableRow17.Dpi = 254.0!
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(1958, 50)
        Me.XrTableRow17.StylePriority.UseTextAlignment = False
        Me.XrTableRow17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell58.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numerocnh", "")})
        Me.XrTableCell58.Dpi = 254.0!
        Me.XrTableCell58.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Size = New System.Drawing.Size(360, 50)
        Me.XrTableCell58.Text = "XrTableCell58"
        Me.XrTableCell59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.validadecnh", "")})
        Me.XrTableCell59.Dpi = 254.0!
        Me.XrTableCell59.Location = New System.Drawing.Point(360, 0)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Size = New System.Drawing.Size(280, 50)
        Me.XrTableCell59.Text = "XrTableCell59"
        Me.XrTableCell60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.categoriacnh", "")})
        Me.XrTableCell60.Dpi = 254.0!
        Me.XrTableCell60.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Size = New System.Drawing.Size(300, 50)
        Me.XrTableCell60.Text = "XrTableCell60"
        Me.XrTableCell61.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.nascimento", "")})
        Me.XrTableCell61.Dpi = 254.0!
        Me.XrTableCell61.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Size = New System.Drawing.Size(457, 50)
        Me.XrTableCell61.Text = "XrTableCell61"
        Me.XrTableCell74.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.estadocivil", "")})
        Me.XrTableCell74.Dpi = 254.0!
        Me.XrTableCell74.Location = New System.Drawing.Point(1397, 0)
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Size = New System.Drawing.Size(279, 50)
        Me.XrTableCell74.Text = "XrTableCell74"
        Me.XrTableCell75.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.sexo", "")})
        Me.XrTableCell75.Dpi = 254.0!
        Me.XrTableCell75.Location = New System.Drawing.Point(1676, 0)
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Size = New System.Drawing.Size(282, 50)
        Me.XrTableCell75.Text = "XrTableCell75"
        Me.XrTableRow12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell47, Me.XrTableCell49, Me.XrTableCell50, Me.XrTableCell76, Me.XrTableCell83})
        Me.XrTableRow12.Dpi = 254.0!
        Me.XrTableRow12.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow12.StylePriority.UseBackColor = False
        Me.XrTableRow12.StylePriority.UseFont = False
        Me.XrTableRow12.StylePriority.UseTextAlignment = False
        Me.XrTableRow12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell47.Dpi = 254.0!
        Me.XrTableCell47.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Size = New System.Drawing.Size(361, 30)
        Me.XrTableCell47.Text = "CPF"
        Me.XrTableCell49.Dpi = 254.0!
        Me.XrTableCell49.Location = New System.Drawing.Point(361, 0)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Size = New System.Drawing.Size(279, 30)
        Me.XrTableCell49.Text = "RG"
        Me.XrTableCell50.Dpi = 254.0!
        Me.XrTableCell50.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Size = New System.Drawing.Size(300, 30)
        Me.XrTableCell50.Text = "Emissão RG"
        Me.XrTableCell76.Dpi = 254.0!
        Me.XrTableCell76.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.Size = New System.Drawing.Size(330, 30)
        Me.XrTableCell76.Text = "Orgão Emissor RG"
        Me.XrTableCell83.Dpi = 254.0!
        Me.XrTableCell83.Location = New System.Drawing.Point(1270, 0)
        Me.XrTableCell83.Name = "XrTableCell83"
        Me.XrTableCell83.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell83.Size = New System.Drawing.Size(688, 30)
        Me.XrTableCell83.StylePriority.UsePadding = False
        Me.XrTableCell83.StylePriority.UseTextAlignment = False
        Me.XrTableCell83.Text = "Fones do Condutor"
        Me.XrTableCell83.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell85, Me.XrTableCell86, Me.XrTableCell87, Me.XrTableCell102, Me.XrTableCell103})
        Me.XrTableRow14.Dpi = 254.0!
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(1958, 50)
        Me.XrTableRow14.StylePriority.UseTextAlignment = False
        Me.XrTableRow14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell85.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.mskcpf", "")})
        Me.XrTableCell85.Dpi = 254.0!
        Me.XrTableCell85.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell85.Name = "XrTableCell85"
        Me.XrTableCell85.Size = New System.Drawing.Size(361, 50)
        Me.XrTableCell85.Text = "XrTableCell85"
        Me.XrTableCell86.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numdoc", "")})
        Me.XrTableCell86.Dpi = 254.0!
        Me.XrTableCell86.Location = New System.Drawing.Point(361, 0)
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Size = New System.Drawing.Size(279, 50)
        Me.XrTableCell86.Text = "XrTableCell86"
        Me.XrTableCell87.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.emissaorg", "")})
        Me.XrTableCell87.Dpi = 254.0!
        Me.XrTableCell87.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.Size = New System.Drawing.Size(300, 50)
        Me.XrTableCell87.Text = "XrTableCell87"
        Me.XrTableCell102.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.orgaorg", "")})
        Me.XrTableCell102.Dpi = 254.0!
        Me.XrTableCell102.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Size = New System.Drawing.Size(330, 50)
        Me.XrTableCell102.Text = "XrTableCell102"
        Me.XrTableCell103.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.fonescondutor", "")})
        Me.XrTableCell103.Dpi = 254.0!
        Me.XrTableCell103.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell103.Location = New System.Drawing.Point(1270, 0)
        Me.XrTableCell103.Multiline = True
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell103.Size = New System.Drawing.Size(688, 50)
        Me.XrTableCell103.StylePriority.UseFont = False
        Me.XrTableCell103.StylePriority.UsePadding = False
        Me.XrTableCell103.StylePriority.UseTextAlignment = False
        Me.XrTableCell103.Text = "XrTableCell103"
        Me.XrTableCell103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableRow20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell110})
        Me.XrTableRow20.Dpi = 254.0!
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow20.StylePriority.UseBackColor = False
        Me.XrTableRow20.StylePriority.UseTextAlignment = False
        Me.XrTableRow20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell110.Dpi = 254.0!
        Me.XrTableCell110.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell110.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell110.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableCell110.StylePriority.UseFont = False
        Me.XrTableCell110.StylePriority.UsePadding = False
        Me.XrTableCell110.Text = "Endereço Condutor"
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell105})
        Me.XrTableRow15.Dpi = 254.0!
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableCell105.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.endcondutor", "")})
        Me.XrTableCell105.Dpi = 254.0!
        Me.XrTableCell105.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.XrTableCell105.Size = New System.Drawing.Size(1958, 51)
        Me.XrTableCell105.StylePriority.UsePadding = False
        Me.XrTableCell105.StylePriority.UseTextAlignment = False
        Me.XrTableCell105.Text = "XrTableCell105"
        Me.XrTableCell105.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTable2.Borders = (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left)))
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Location = New System.Drawing.Point(0, 328)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow6, Me.XrTableRow9, Me.XrTableRow32, Me.XrTableRow34, Me.XrTableRow33, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow13})
        Me.XrTable2.Size = New System.Drawing.Size(1958, 400)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTableRow7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29})
        Me.XrTableRow7.Dpi = 254.0!
        Me.XrTableRow7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow7.StylePriority.UseBackColor = False
        Me.XrTableRow7.StylePriority.UseFont = False
        Me.XrTableRow7.StylePriority.UseTextAlignment = False
        Me.XrTableRow7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell25.Dpi = 254.0!
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Size = New System.Drawing.Size(360, 30)
        Me.XrTableCell25.Text = "Data do Aviso"
        Me.XrTableCell26.Dpi = 254.0!
        Me.XrTableCell26.Location = New System.Drawing.Point(360, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Size = New System.Drawing.Size(280, 30)
        Me.XrTableCell26.Text = "Número do Aviso"
        Me.XrTableCell27.Dpi = 254.0!
        Me.XrTableCell27.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Size = New System.Drawing.Size(300, 30)
        Me.XrTableCell27.Text = "Número da Vistoria"
        Me.XrTableCell28.Dpi = 254.0!
        Me.XrTableCell28.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Size = New System.Drawing.Size(457, 30)
        Me.XrTableCell28.Text = "Natureza do Sinistro"
        Me.XrTableCell29.Dpi = 254.0!
        Me.XrTableCell29.Location = New System.Drawing.Point(1397, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Size = New System.Drawing.Size(561, 30)
        Me.XrTableCell29.Text = "Status do Processo"
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36})
        Me.XrTableRow8.Dpi = 254.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(1958, 50)
        Me.XrTableRow8.StylePriority.UseTextAlignment = False
        Me.XrTableRow8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.dataaviso", "")})
        Me.XrTableCell32.Dpi = 254.0!
        Me.XrTableCell32.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Size = New System.Drawing.Size(360, 50)
        Me.XrTableCell32.Text = "XrTableCell1"
        Me.XrTableCell33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numeroaviso", "")})
        Me.XrTableCell33.Dpi = 254.0!
        Me.XrTableCell33.Location = New System.Drawing.Point(360, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Size = New System.Drawing.Size(280, 50)
        Me.XrTableCell33.Text = "XrTableCell2"
        Me.XrTableCell34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.numerovistoria", "")})
        Me.XrTableCell34.Dpi = 254.0!
        Me.XrTableCell34.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Size = New System.Drawing.Size(300, 50)
        Me.XrTableCell34.Text = "XrTableCell3"
        Me.XrTableCell35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.naturezasinistro", "")})
        Me.XrTableCell35.Dpi = 254.0!
        Me.XrTableCell35.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Size = New System.Drawing.Size(457, 50)
        Me.XrTableCell35.Text = "XrTableCell5"
        Me.XrTableCell36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cabec.statusprocesso", "")})
        Me.XrTableCell36.Dpi = 254.0!
        Me.XrTableCell36.Location = New System.Drawing.Point(1397, 0)
        Me.XrTableCell36.Multiline = True
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Size = New System.Drawing.Size(561, 50)
        Me.XrTableCell36.Text = "XrTableCell6"
        Me.XrTableRow6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell37, Me.XrTableCell41, Me.XrTableCell38})
        Me.XrTableRow6.Dpi = 254.0!
        Me.XrTableRow6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(1958, 30)
        Me.XrTableRow6.StylePriority.UseBackColor = False
        Me.XrTableRow6.StylePriority.UseFont = False
        Me.XrTableRow6.StylePriority.UseTextAlignment = False
        Me.XrTableRow6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell24.Dpi = 254.0!
        Me.XrTableCell24.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Size = New System.Drawing.Size(360, 30)
        Me.XrTableCell24.Text = "Data do Sinistro"
        Me.XrTableCell30.Dpi = 254.0!
        Me.XrTableCell30.Location = New System.Drawing.Point(360, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Size = New System.Drawing.Size(280, 30)
        Me.XrTableCell30.Text = "Hora do Sinistro"
        Me.XrTableCell31.Dpi = 254.0!
        Me.XrTableCell31.Location = New System.Drawing.Point(640, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Size = New System.Drawing.Size(300, 30)
        Me.XrTableCell31.Text = "Número do BO"
        Me.XrTableCell37.Dpi = 254.0!
        Me.XrTableCell37.Location = New System.Drawing.Point(940, 0)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Size = New System.Drawing.Size(457, 30)
        Me.XrTableCell37.Text = "Local do BO"
        Me.XrTableCell41.Dpi = 254.0!
        Me.XrTableCell41.Location = New System.Drawing.Point(1397, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Size = New System.Drawing.Size(279, 30)
        Me.XrTableCell41.Text = "Culpado"
        Me.XrTableCell38.Dpi = 254.0!
        Me.XrTableCell38.Location = New System.Drawing.Point(1676, 0)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Size = New System.Drawing.Size(282, 30)
        Me.XrTableCell38.Text = "Veículo Guinchado"

    End Sub

End Class
