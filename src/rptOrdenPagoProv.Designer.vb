Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' The layout of the payment order: logo, number, print time and supplier in the report header; the lines paid,
''' the values, the advances, the banknotes and the amounts in words in the detail; the total in the report footer.
''' </summary>
Partial Class rptOrdenPagoProv

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New ReportHeaderSection()
        Me.detail = New DetailSection()
        Me.ReportFooterSection1 = New ReportFooterSection()
        Me.pbxLogo1 = New PictureBox()
        Me.txtComprobante = New TextBox()
        Me.txtImpresion = New TextBox()
        Me.txtRazonSocial = New TextBox()
        Me.ctbLineas = New Crosstab()
        Me.ctbValores = New Crosstab()
        Me.ctbAnticipos = New Crosstab()
        Me.ctbBilletes = New Crosstab()
        Me.ctbBilletes2 = New Crosstab()
        Me.ctbLetras = New Crosstab()
        Me.txtTitTotal = New TextBox()
        Me.txtTotal = New TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pbxLogo1.Name = "pbxLogo1"
        Me.pbxLogo1.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(0R, UnitType.Cm))
        Me.pbxLogo1.Size = New SizeU(New Unit(6R, UnitType.Cm), New Unit(2.5R, UnitType.Cm))
        Me.txtComprobante.Name = "txtComprobante"
        Me.txtComprobante.Location = New PointU(New Unit(12R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.txtComprobante.Size = New SizeU(New Unit(7.5R, UnitType.Cm), New Unit(0.6R, UnitType.Cm))
        Me.txtComprobante.Value = ""
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Location = New PointU(New Unit(12R, UnitType.Cm), New Unit(1.2R, UnitType.Cm))
        Me.txtImpresion.Size = New SizeU(New Unit(7.5R, UnitType.Cm), New Unit(0.5R, UnitType.Cm))
        Me.txtImpresion.Value = ""
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(2.7R, UnitType.Cm))
        Me.txtRazonSocial.Size = New SizeU(New Unit(19.5R, UnitType.Cm), New Unit(0.6R, UnitType.Cm))
        Me.txtRazonSocial.Value = ""
        Me.ctbLineas.Name = "ctbLineas"
        Me.ctbLineas.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(0R, UnitType.Cm))
        Me.ctbLineas.Size = New SizeU(New Unit(19.5R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.ctbValores.Name = "ctbValores"
        Me.ctbValores.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(1.2R, UnitType.Cm))
        Me.ctbValores.Size = New SizeU(New Unit(19.5R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.ctbAnticipos.Name = "ctbAnticipos"
        Me.ctbAnticipos.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(2.4R, UnitType.Cm))
        Me.ctbAnticipos.Size = New SizeU(New Unit(19.5R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.ctbBilletes.Name = "ctbBilletes"
        Me.ctbBilletes.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(3.6R, UnitType.Cm))
        Me.ctbBilletes.Size = New SizeU(New Unit(19.5R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.ctbBilletes2.Name = "ctbBilletes2"
        Me.ctbBilletes2.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(3.6R, UnitType.Cm))
        Me.ctbBilletes2.Size = New SizeU(New Unit(19.5R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.ctbLetras.Name = "ctbLetras"
        Me.ctbLetras.Location = New PointU(New Unit(0R, UnitType.Cm), New Unit(4.8R, UnitType.Cm))
        Me.ctbLetras.Size = New SizeU(New Unit(19.5R, UnitType.Cm), New Unit(1R, UnitType.Cm))
        Me.txtTitTotal.Name = "txtTitTotal"
        Me.txtTitTotal.Location = New PointU(New Unit(10R, UnitType.Cm), New Unit(0R, UnitType.Cm))
        Me.txtTitTotal.Size = New SizeU(New Unit(4R, UnitType.Cm), New Unit(0.6R, UnitType.Cm))
        Me.txtTitTotal.Value = "Total:"
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Location = New PointU(New Unit(14R, UnitType.Cm), New Unit(0R, UnitType.Cm))
        Me.txtTotal.Size = New SizeU(New Unit(5.5R, UnitType.Cm), New Unit(0.6R, UnitType.Cm))
        Me.txtTotal.Value = ""
        Me.txtTitTotal.Style.Font.Bold = True
        Me.txtTotal.Style.TextAlign = HorizontalAlign.Right
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Height = New Unit(3.4R, UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New ReportItemBase() {Me.pbxLogo1, Me.txtComprobante, Me.txtImpresion, Me.txtRazonSocial})
        Me.detail.Name = "detail"
        Me.detail.Height = New Unit(6R, UnitType.Cm)
        Me.detail.Items.AddRange(New ReportItemBase() {Me.ctbLineas, Me.ctbValores, Me.ctbAnticipos, Me.ctbBilletes, Me.ctbBilletes2, Me.ctbLetras})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Height = New Unit(0.8R, UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New ReportItemBase() {Me.txtTitTotal, Me.txtTotal})
        Me.Items.AddRange(New ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "rptOrdenPagoProv"
        Me.Width = New Unit(19.5R, UnitType.Cm)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
