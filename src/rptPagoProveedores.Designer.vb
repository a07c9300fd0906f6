Partial Class rptPagoProveedores
    Inherits Telerik.Reporting.Report

    'NOTA: el Diseñador de reportes de Telerik necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de reportes de Telerik.  
    'No lo modifique con el editor de código.
    Private Sub InitializeComponent()
        Me.pbxLogo1 = New Telerik.Reporting.PictureBox()
        Me.txtPago = New Telerik.Reporting.TextBox()
        Me.txtFecha = New Telerik.Reporting.TextBox()
        Me.txtComprobante = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtRazonSocial = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.SubReportResumen = New Telerik.Reporting.SubReport()
        Me.RptLstResumen = New modReportes.rptLstResumen()
        Me.SubReportCheques = New Telerik.Reporting.SubReport()
        Me.RptLstCheques1 = New modReportes.rptLstCheques()
        Me.SubReportBilletes = New Telerik.Reporting.SubReport()
        Me.RptLstBilletes1 = New modReportes.rptLstBilletes()
        Me.SubReportPagos = New Telerik.Reporting.SubReport()
        Me.RptLstPagos1 = New modReportes.rptLstPagos()
        Me.srpRetenciones = New Telerik.Reporting.SubReport()
        Me.RptLstRetenciones1 = New modReportes.rptLstRetenciones()
        CType(Me.RptLstResumen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptLstCheques1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptLstBilletes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptLstPagos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptLstRetenciones1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pbxLogo1
        '
        Me.pbxLogo1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.10080134123563766R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.89999997615814209R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pbxLogo1.Name = "pbxLogo1"
        Me.pbxLogo1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.650995969772339R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pbxLogo1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbxLogo1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtPago
        '
        Me.txtPago.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.8004007339477539R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0999001264572144R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPago.Name = "txtPago"
        Me.txtPago.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.90020042657852173R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPago.Style.Font.Bold = True
        Me.txtPago.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(20.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPago.Style.Font.Underline = True
        Me.txtPago.Value = "PAGO"
        '
        'txtFecha
        '
        Me.txtFecha.Format = "{0:g}"
        Me.txtFecha.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6010017395019531R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.9509956836700439R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.798795700073242R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000008344650269R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFecha.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Pixel)
        Me.txtFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFecha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFecha.Value = ""
        '
        'txtComprobante
        '
        Me.txtComprobante.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6010017395019531R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.2999000549316406R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtComprobante.Name = "txtComprobante"
        Me.txtComprobante.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.798796653747559R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000008344650269R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtComprobante.Style.Font.Bold = True
        Me.txtComprobante.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Pixel)
        Me.txtComprobante.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtComprobante.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtComprobante.Value = "Nro:"
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.300000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.89990001916885376R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.5R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.9998998641967773R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(19.699199676513672R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000008344650269R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtRazonSocial.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtRazonSocial.Style.Font.Bold = True
        Me.txtRazonSocial.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(12.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtRazonSocial.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtRazonSocial.Value = ""
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(8.5002012252807617R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportResumen, Me.SubReportCheques, Me.SubReportBilletes, Me.SubReportPagos, Me.srpRetenciones, Me.TextBox1, Me.TextBox2, Me.TextBox6, Me.TextBox5})
        Me.detail.Name = "detail"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.999900817871094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(7.1000008583068848R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000050067901611R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Value = "FIRMA:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.999900817871094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(7.9002008438110352R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60000050067901611R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Value = "ACLARACION:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.60010051727295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(7.1000008583068848R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.399898529052734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox6.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.60010051727295R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(7.9002008438110352R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.3997983932495117R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.40000000596046448R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox5.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(5.4000000953674316R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtRazonSocial, Me.TextBox3, Me.TextBox4, Me.TextBox7, Me.TextBox8, Me.txtImpresion, Me.txtPago, Me.txtFecha, Me.txtComprobante, Me.pbxLogo1})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.6989984512329102R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.8000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0000004768371582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999972581863403R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Cheques:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.6987986564636231R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.7999000549316406R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0000004768371582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.60009980201721191R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Pagos:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.699199676513672R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.8000001907348633R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999972581863403R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Billetes:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.7999000549316406R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.6986989974975586R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999972581863403R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Conceptos:"
        '
        'SubReportResumen
        '
        Me.SubReportResumen.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20030026137828827R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReportResumen.Name = "SubReportResumen"
        Me.SubReportResumen.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.6986989974975586R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(8.2999010086059571R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReportResumen.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'RptLstResumen
        '
        Me.RptLstResumen.Name = "RptLstResumen"
        '
        'SubReportCheques
        '
        Me.SubReportCheques.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.69909954071045R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20030026137828827R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReportCheques.Name = "SubReportCheques"
        Me.SubReportCheques.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.69970089197158813R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReportCheques.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'RptLstCheques1
        '
        Me.RptLstCheques1.Name = "RptLstCheques1"
        '
        'SubReportBilletes
        '
        Me.SubReportBilletes.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.699299812316895R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20030026137828827R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReportBilletes.Name = "SubReportBilletes"
        Me.SubReportBilletes.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.69970047473907471R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReportBilletes.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'RptLstBilletes1
        '
        Me.RptLstBilletes1.Name = "RptLstBilletes1"
        '
        'SubReportPagos
        '
        Me.SubReportPagos.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.698899269104004R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20030026137828827R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.SubReportPagos.Name = "SubReportPagos"
        Me.SubReportPagos.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.69980072975158691R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'RptLstPagos1
        '
        Me.RptLstPagos1.Name = "RptLstPagos1"
        '
        'srpRetenciones
        '
        Me.srpRetenciones.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.698899269104004R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.90030109882354736R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.srpRetenciones.Name = "srpRetenciones"
        Me.srpRetenciones.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.59999972581863403R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'RptLstRetenciones1
        '
        Me.RptLstRetenciones1.Name = "RptLstRetenciones1"
        '
        'rptPagoProveedores
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(210.0R, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(148.0R, Telerik.Reporting.Drawing.UnitType.Mm))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(20.0R, Telerik.Reporting.Drawing.UnitType.Cm)
        CType(Me.RptLstResumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptLstCheques1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptLstBilletes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptLstPagos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptLstRetenciones1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pbxLogo1 As Telerik.Reporting.PictureBox
    Friend WithEvents txtPago As Telerik.Reporting.TextBox
    Friend WithEvents txtComprobante As Telerik.Reporting.TextBox
    Friend WithEvents txtRazonSocial As Telerik.Reporting.TextBox
    Friend WithEvents SubReportResumen As Telerik.Reporting.SubReport
    Friend WithEvents RptLstResumen As modReportes.rptLstResumen
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents SubReportCheques As Telerik.Reporting.SubReport
    Friend WithEvents SubReportBilletes As Telerik.Reporting.SubReport
    Friend WithEvents RptLstCheques1 As modReportes.rptLstCheques
    Friend WithEvents RptLstBilletes1 As modReportes.rptLstBilletes
    Friend WithEvents SubReportPagos As Telerik.Reporting.SubReport
    Friend WithEvents RptLstPagos1 As modReportes.rptLstPagos
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents srpRetenciones As Telerik.Reporting.SubReport
    Friend WithEvents RptLstRetenciones1 As modReportes.rptLstRetenciones
    Friend WithEvents txtFecha As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
End Class
