Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' The layout of the transfer-of-values voucher: the branch header, the transferred values (ctbLineas, four
''' per row by Columna/Fila), the banknotes (ctbBilletes, by currency), the remark and the signatures.
''' </summary>
Partial Class rptTransferenciaValores

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ColLineas As New TableGroup()
        Dim FilaLineas As New TableGroup()
        Dim ColBilletes As New TableGroup()
        Dim FilaBilletes As New TableGroup()
        Me.pageHeaderSection1 = New PageHeaderSection()
        Me.detail = New DetailSection()
        Me.ReportFooterSection1 = New ReportFooterSection()
        Me.PageFooterSection1 = New PageFooterSection()
        Me.pblogo1 = New PictureBox()
        Me.txtDatos = New TextBox()
        Me.TextBox72 = New TextBox()
        Me.TextBox73 = New TextBox()
        Me.TextBox74 = New TextBox()
        Me.ctbLineas = New Crosstab()
        Me.TextBox77 = New TextBox()
        Me.TextBox78 = New TextBox()
        Me.TextBox79 = New TextBox()
        Me.TextBox80 = New TextBox()
        Me.ctbBilletes = New Crosstab()
        Me.TextBox81 = New TextBox()
        Me.TextBox82 = New TextBox()
        Me.TextBox83 = New TextBox()
        Me.TextBox84 = New TextBox()
        Me.TextBox85 = New TextBox()
        Me.txtObservacion = New TextBox()
        Me.Shape1 = New Shape()
        Me.TextBox75 = New TextBox()
        Me.TextBox76 = New TextBox()
        Me.TextBox54 = New TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()

        Me.pageHeaderSection1.Height = New Unit(3.5R, UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New ReportItemBase() {Me.pblogo1, Me.txtDatos, Me.TextBox72, Me.TextBox73, Me.TextBox74})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pblogo1.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(0R, UnitType.Cm))
        Me.pblogo1.Name = "pblogo1"
        Me.pblogo1.Size = New SizeU(New Unit(6R, UnitType.Cm), New Unit(2R, UnitType.Cm))
        Me.txtDatos.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(2.1R, UnitType.Cm))
        Me.txtDatos.Name = "txtDatos"
        Me.txtDatos.Size = New SizeU(New Unit(9R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.txtDatos.Style.Font.Size = New Unit(8R, UnitType.Point)
        Me.txtDatos.Value = ""
        Me.TextBox72.Location = New PointU(New Unit(9.5R, UnitType.Cm), New Unit(0R, UnitType.Cm))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New SizeU(New Unit(8.5R, UnitType.Cm), New Unit(0.8R, UnitType.Cm))
        Me.TextBox72.Style.Font.Bold = True
        Me.TextBox72.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox72.Value = "TRANSFERENCIA DE VALORES"
        Me.TextBox73.Location = New PointU(New Unit(9.5R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New SizeU(New Unit(8.5R, UnitType.Cm), New Unit(0.6R, UnitType.Cm))
        Me.TextBox73.Value = "=""Nº "" + nro_transferencia"
        Me.TextBox74.Location = New PointU(New Unit(9.5R, UnitType.Cm), New Unit(1.7R, UnitType.Cm))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New SizeU(New Unit(8.5R, UnitType.Cm), New Unit(0.6R, UnitType.Cm))
        Me.TextBox74.Value = "=""Fecha: "" + Format(""{0:d}"", Proceso.fechahora)"

        Me.detail.Height = New Unit(4.5R, UnitType.Cm)
        Me.detail.Items.AddRange(New ReportItemBase() {Me.ctbLineas, Me.ctbBilletes, Me.txtObservacion})
        Me.detail.Name = "detail"

        Me.ctbLineas.Body.Columns.Add(New TableBodyColumn(New Unit(4.5R, UnitType.Cm)))
        Me.ctbLineas.Body.Rows.Add(New TableBodyRow(New Unit(0.5R, UnitType.Cm)))
        Me.ctbLineas.Body.Rows.Add(New TableBodyRow(New Unit(0.5R, UnitType.Cm)))
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.TextBox79)
        Me.ctbLineas.Body.SetCellContent(1, 0, Me.TextBox80)
        ColLineas.Groupings.AddRange(New Grouping() {New Grouping("=Columna")})
        ColLineas.Name = "Columna"
        ColLineas.ReportItem = Me.TextBox77
        ColLineas.Sortings.AddRange(New Sorting() {New Sorting("=Columna", SortDirection.Asc)})
        FilaLineas.Groupings.AddRange(New Grouping() {New Grouping("=tipo"), New Grouping("=Fila")})
        FilaLineas.Name = "Fila"
        FilaLineas.ReportItem = Me.TextBox78
        FilaLineas.Sortings.AddRange(New Sorting() {New Sorting("=Fila", SortDirection.Asc)})
        Me.ctbLineas.ColumnGroups.Add(ColLineas)
        Me.ctbLineas.RowGroups.Add(FilaLineas)
        Me.ctbLineas.Items.AddRange(New ReportItemBase() {Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80})
        Me.ctbLineas.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(0.1R, UnitType.Cm))
        Me.ctbLineas.Name = "ctbLineas"
        Me.ctbLineas.Size = New SizeU(New Unit(18R, UnitType.Cm), New Unit(1.5R, UnitType.Cm))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New SizeU(New Unit(4.5R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox77.Value = ""
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New SizeU(New Unit(2.5R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.TextBox78.Value = "=tipo"
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New SizeU(New Unit(4.5R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox79.Value = "=v_currency + "" "" + vComprobante"
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New SizeU(New Unit(4.5R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox80.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox80.Value = "=v_monedaSimbolo + Format(""{0:N2}"", total_importe)"

        Me.ctbBilletes.Body.Columns.Add(New TableBodyColumn(New Unit(4.5R, UnitType.Cm)))
        Me.ctbBilletes.Body.Rows.Add(New TableBodyRow(New Unit(0.5R, UnitType.Cm)))
        Me.ctbBilletes.Body.SetCellContent(0, 0, Me.TextBox83)
        ColBilletes.Groupings.AddRange(New Grouping() {New Grouping("=Columna")})
        ColBilletes.Name = "ColumnaB"
        ColBilletes.ReportItem = Me.TextBox81
        ColBilletes.Sortings.AddRange(New Sorting() {New Sorting("=Columna", SortDirection.Asc)})
        FilaBilletes.Groupings.AddRange(New Grouping() {New Grouping("=v_BaseOmonedaId"), New Grouping("=Fila")})
        FilaBilletes.Name = "FilaB"
        FilaBilletes.ReportItem = Me.TextBox82
        FilaBilletes.Sortings.AddRange(New Sorting() {New Sorting("=Fila", SortDirection.Asc)})
        Me.ctbBilletes.ColumnGroups.Add(ColBilletes)
        Me.ctbBilletes.RowGroups.Add(FilaBilletes)
        Me.ctbBilletes.Items.AddRange(New ReportItemBase() {Me.TextBox81, Me.TextBox82, Me.TextBox83})
        Me.ctbBilletes.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(1.8R, UnitType.Cm))
        Me.ctbBilletes.Name = "ctbBilletes"
        Me.ctbBilletes.Size = New SizeU(New Unit(18R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New SizeU(New Unit(4.5R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox81.Value = ""
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New SizeU(New Unit(2.5R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox82.Value = "=v_monedaBaseNombre"
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New SizeU(New Unit(4.5R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox83.Value = "=nro_serie + "" "" + v_monedaBaseSimbolo + Format(""{0:N2}"", denominacion)"

        Me.txtObservacion.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(3R, UnitType.Cm))
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Size = New SizeU(New Unit(18R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.txtObservacion.TextWrap = True
        Me.txtObservacion.Value = ""

        Me.ReportFooterSection1.Height = New Unit(2.5R, UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New ReportItemBase() {Me.Shape1, Me.TextBox75, Me.TextBox76, Me.TextBox84, Me.TextBox85})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.Shape1.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(0.1R, UnitType.Cm))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New SizeU(New Unit(18R, UnitType.Cm), New Unit(0.2R, UnitType.Cm))
        Me.TextBox75.Location = New PointU(New Unit(0.5R, UnitType.Cm), New Unit(1.5R, UnitType.Cm))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New SizeU(New Unit(6R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox75.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox75.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox75.Value = "Entregó"
        Me.TextBox76.Location = New PointU(New Unit(11.5R, UnitType.Cm), New Unit(1.5R, UnitType.Cm))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New SizeU(New Unit(6R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox76.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox76.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox76.Value = "Recibió"
        Me.TextBox84.Location = New PointU(New Unit(0.5R, UnitType.Cm), New Unit(2R, UnitType.Cm))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New SizeU(New Unit(6R, UnitType.Cm), New Unit(0.4R, UnitType.Cm))
        Me.TextBox84.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox84.Value = "Aclaración"
        Me.TextBox85.Location = New PointU(New Unit(11.5R, UnitType.Cm), New Unit(2R, UnitType.Cm))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New SizeU(New Unit(6R, UnitType.Cm), New Unit(0.4R, UnitType.Cm))
        Me.TextBox85.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox85.Value = "Aclaración"

        Me.PageFooterSection1.Height = New Unit(0.6R, UnitType.Cm)
        Me.PageFooterSection1.Items.AddRange(New ReportItemBase() {Me.TextBox54})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.TextBox54.Location = New PointU(New Unit(14R, UnitType.Cm), New Unit(0R, UnitType.Cm))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New SizeU(New Unit(4R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.TextBox54.Value = "=""Página "" + PageNumber"

        Me.Items.AddRange(New ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportFooterSection1, Me.PageFooterSection1})
        Me.Name = "rptTransferenciaValores"
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = New Unit(18R, UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents pageHeaderSection1 As PageHeaderSection
    Friend WithEvents detail As DetailSection
End Class
