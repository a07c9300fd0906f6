Partial Class rptFacturaElectronicaWsmtxa
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txtCantidadFacA = New Telerik.Reporting.TextBox()
        Me.txtDescripcionFacA = New Telerik.Reporting.TextBox()
        Me.txtCodigoFacA = New Telerik.Reporting.TextBox()
        Me.txtImporteGravadoFacA = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtFacOriginal = New Telerik.Reporting.TextBox()
        Me.pnlCabecera = New Telerik.Reporting.Panel()
        Me.txtFacTipoCod = New Telerik.Reporting.TextBox()
        Me.txtInicioActiv = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtFacFecha = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.txtFacNro = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtFacPtoVta = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtFacTipo = New Telerik.Reporting.TextBox()
        Me.txtFacTipoFactura = New Telerik.Reporting.TextBox()
        Me.txtFacNombreFantasia = New Telerik.Reporting.TextBox()
        Me.txtFacRazonSocial = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtFacCuit = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtFacCondicionIva = New Telerik.Reporting.TextBox()
        Me.txtIngresosBrutos = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.pnlFechas = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtFacDesde = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtFacVtoPago = New Telerik.Reporting.TextBox()
        Me.txtFacHasta = New Telerik.Reporting.TextBox()
        Me.pnlCliente = New Telerik.Reporting.Panel()
        Me.txtCliCuit = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtCliApeYNom = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtCliCondIva = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtFacDomicilioComercial = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.crtLineasFacA = New Telerik.Reporting.Crosstab()
        Me.txtPrecioFacA = New Telerik.Reporting.TextBox()
        Me.txtBonificacionFacA = New Telerik.Reporting.TextBox()
        Me.txtSubtotalFacA = New Telerik.Reporting.TextBox()
        Me.txtIvaFacA = New Telerik.Reporting.TextBox()
        Me.txtSubtotalIvaFacA = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtPieCAE = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.txtPieVtoCAE = New Telerik.Reporting.TextBox()
        Me.crtTotalesFacA = New Telerik.Reporting.Crosstab()
        Me.txtImpuestosValFacA = New Telerik.Reporting.TextBox()
        Me.txtImporteOTFacA = New Telerik.Reporting.TextBox()
        Me.txtImporteTotalFacA = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.pnlTotales = New Telerik.Reporting.Panel()
        Me.crtOtrosTributos = New Telerik.Reporting.Crosstab()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtUnidadFacA = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.crtLineasFac = New Telerik.Reporting.Crosstab()
        Me.txtPrecioFac = New Telerik.Reporting.TextBox()
        Me.txtBonificacionFac = New Telerik.Reporting.TextBox()
        Me.txtSubtotalFac = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.txtCodigoFac = New Telerik.Reporting.TextBox()
        Me.txtDescripcionFac = New Telerik.Reporting.TextBox()
        Me.txtCantidadFac = New Telerik.Reporting.TextBox()
        Me.txtUnidadFac = New Telerik.Reporting.TextBox()
        Me.crtTotalesFac = New Telerik.Reporting.Crosstab()
        Me.txtImporteSubtotalFac = New Telerik.Reporting.TextBox()
        Me.txtImporteTotalFac = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.txtImporteOTFac = New Telerik.Reporting.TextBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Precio Unit."
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.500000238418579R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        Me.TextBox28.Value = "Bonif"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.StyleName = ""
        Me.TextBox30.Value = "Subtotal"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.StyleName = ""
        Me.TextBox32.Value = "Alícuota IVA"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        Me.TextBox34.Value = "Subtotal c/IVA"
        '
        'txtCantidadFacA
        '
        Me.txtCantidadFacA.Name = "txtCantidadFacA"
        Me.txtCantidadFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.364999532699585R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCantidadFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantidadFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidadFacA.StyleName = ""
        Me.txtCantidadFacA.Value = "=cantidad"
        '
        'txtDescripcionFacA
        '
        Me.txtDescripcionFacA.Name = "txtDescripcionFacA"
        Me.txtDescripcionFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.778127670288086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcionFacA.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDescripcionFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtDescripcionFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionFacA.StyleName = ""
        Me.txtDescripcionFacA.Value = "=descripcion"
        '
        'txtCodigoFacA
        '
        Me.txtCodigoFacA.Name = "txtCodigoFacA"
        Me.txtCodigoFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1797940731048584R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodigoFacA.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCodigoFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCodigoFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoFacA.Value = "=codigo"
        '
        'txtImporteGravadoFacA
        '
        Me.txtImporteGravadoFacA.Format = "{0:C2}"
        Me.txtImporteGravadoFacA.Name = "txtImporteGravadoFacA"
        Me.txtImporteGravadoFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2006585597991943R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteGravadoFacA.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtImporteGravadoFacA.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtImporteGravadoFacA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtImporteGravadoFacA.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteGravadoFacA.Style.Font.Bold = True
        Me.txtImporteGravadoFacA.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteGravadoFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteGravadoFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteGravadoFacA.Value = "=fe_ImporteGravado"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox20"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3993401527404785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "vImpuesto"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox37"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3993401527404785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "Importe Otros Tributos: $"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3993401527404785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.StyleName = ""
        Me.TextBox45.Value = "Importe Total: $"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox18"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Importe"
        '
        'TextBox54
        '
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox54.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox54.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox54.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.StyleName = ""
        '
        'TextBox52
        '
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Name = "TextBox22"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.364999532699585R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox52.StyleName = ""
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox24"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.778127670288086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox51.StyleName = ""
        '
        'TextBox50
        '
        Me.TextBox50.Name = "TextBox20"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1797940731048584R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox50.Value = ""
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.322920799255371R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = ""
        Me.TextBox37.Value = "Importe Otros Tributos: $"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(7.600000381469727R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFacOriginal, Me.pnlCabecera, Me.pnlFechas, Me.pnlCliente})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtFacOriginal
        '
        Me.txtFacOriginal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacOriginal.Name = "txtFacOriginal"
        Me.txtFacOriginal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999799728393555R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6998003125190735R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacOriginal.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacOriginal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFacOriginal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFacOriginal.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacOriginal.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacOriginal.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacOriginal.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacOriginal.Style.Font.Bold = False
        Me.txtFacOriginal.Style.Font.Italic = False
        Me.txtFacOriginal.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(14.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacOriginal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacOriginal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacOriginal.Value = "ORIGINAL"
        '
        'pnlCabecera
        '
        Me.pnlCabecera.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFacTipoCod, Me.txtInicioActiv, Me.TextBox21, Me.txtFacFecha, Me.TextBox14, Me.txtFacNro, Me.TextBox12, Me.txtFacPtoVta, Me.TextBox10, Me.txtFacTipo, Me.txtFacTipoFactura, Me.txtFacRazonSocial, Me.TextBox2, Me.TextBox16, Me.txtFacCuit, Me.TextBox8, Me.txtFacCondicionIva, Me.txtIngresosBrutos, Me.TextBox19, Me.picLogoEmpresa, Me.txtFacNombreFantasia})
        Me.pnlCabecera.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7000002264976501R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pnlCabecera.Name = "pnlCabecera"
        Me.pnlCabecera.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.09999942779541R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pnlCabecera.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCabecera.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCabecera.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'txtFacTipoCod
        '
        Me.txtFacTipoCod.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.540207862854004R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.105416178703308R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacTipoCod.Name = "txtFacTipoCod"
        Me.txtFacTipoCod.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0998008251190186R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5998003482818604R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacTipoCod.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipoCod.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacTipoCod.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFacTipoCod.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacTipoCod.Style.Font.Bold = True
        Me.txtFacTipoCod.Style.Font.Italic = False
        Me.txtFacTipoCod.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacTipoCod.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipoCod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipoCod.Value = "COD. 00"
        '
        'txtInicioActiv
        '
        Me.txtInicioActiv.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.996042251586914R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.3999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtInicioActiv.Name = "txtInicioActiv"
        Me.txtInicioActiv.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.8998003005981445R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtInicioActiv.Style.Font.Bold = False
        Me.txtInicioActiv.Style.Font.Italic = False
        Me.txtInicioActiv.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtInicioActiv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtInicioActiv.Value = "99/99/9999"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.3999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.9999988079071045R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Italic = False
        Me.TextBox21.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.Value = "Fecha de Inicio de Actividades:"
        '
        'txtFacFecha
        '
        Me.txtFacFecha.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.487916946411133R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.103541374206543R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacFecha.Name = "txtFacFecha"
        Me.txtFacFecha.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6997969150543213R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacFecha.Style.Font.Bold = True
        Me.txtFacFecha.Style.Font.Italic = False
        Me.txtFacFecha.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacFecha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacFecha.Value = "=fe_FechaEmision"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.103541374206543R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5000016689300537R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Italic = False
        Me.TextBox14.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Value = "Fecha de Emisión:"
        '
        'txtFacNro
        '
        Me.txtFacNro.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(16.47770881652832R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6802080869674683R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacNro.Name = "txtFacNro"
        Me.txtFacNro.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.3999996185302734R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacNro.Style.Font.Bold = True
        Me.txtFacNro.Style.Font.Italic = False
        Me.txtFacNro.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacNro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacNro.Value = "=fe_NumeroComprobante"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.699999809265137R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6802080869674683R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6998001337051392R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Italic = False
        Me.TextBox12.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Value = "Comp. Nro:"
        '
        'txtFacPtoVta
        '
        Me.txtFacPtoVta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.174572944641113R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6928091049194336R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacPtoVta.Name = "txtFacPtoVta"
        Me.txtFacPtoVta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.8998021483421326R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacPtoVta.Style.Font.Bold = True
        Me.txtFacPtoVta.Style.Font.Italic = False
        Me.txtFacPtoVta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacPtoVta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacPtoVta.Value = "=fe_NumeroPuntoVenta"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.6802080869674683R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1999988555908203R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Italic = False
        Me.TextBox10.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Value = "Punto de Venta:"
        '
        'txtFacTipo
        '
        Me.txtFacTipo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.540207862854004R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.09999974817037582R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacTipo.Name = "txtFacTipo"
        Me.txtFacTipo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0998008251190186R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacTipo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtFacTipo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFacTipo.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacTipo.Style.Font.Bold = False
        Me.txtFacTipo.Style.Font.Italic = False
        Me.txtFacTipo.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(24.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacTipo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipo.Value = "Tipo"
        '
        'txtFacTipoFactura
        '
        Me.txtFacTipoFactura.Anchoring = Telerik.Reporting.AnchoringStyles.None
        Me.txtFacTipoFactura.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacTipoFactura.Name = "txtFacTipoFactura"
        Me.txtFacTipoFactura.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.899998664855957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.599900722503662R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacTipoFactura.Style.Font.Bold = False
        Me.txtFacTipoFactura.Style.Font.Italic = False
        Me.txtFacTipoFactura.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(14.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacTipoFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipoFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipoFactura.Value = "=tipo_factura"
        '
        'txtFacNombreFantasia
        '
        Me.txtFacNombreFantasia.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacNombreFantasia.Name = "txtFacNombreFantasia"
        Me.txtFacNombreFantasia.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.020524024963379R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacNombreFantasia.Style.Font.Bold = False
        Me.txtFacNombreFantasia.Style.Font.Italic = False
        Me.txtFacNombreFantasia.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(16.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacNombreFantasia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacNombreFantasia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacNombreFantasia.Value = "Nombre Fantasia"
        '
        'txtFacRazonSocial
        '
        Me.txtFacRazonSocial.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.1797943115234375R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.003124713897705R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacRazonSocial.Name = "txtFacRazonSocial"
        Me.txtFacRazonSocial.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.9999003410339355R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacRazonSocial.Style.Font.Bold = False
        Me.txtFacRazonSocial.Style.Font.Italic = False
        Me.txtFacRazonSocial.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacRazonSocial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacRazonSocial.Value = "Razon Social:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.16896092891693115R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.003124713897705R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9998996257781982R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Italic = False
        Me.TextBox2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Value = "Razon Social:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.579791307449341R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0256247520446777R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Italic = False
        Me.TextBox16.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Value = "CUIT:"
        '
        'txtFacCuit
        '
        Me.txtFacCuit.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(12.000200271606445R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.579791307449341R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacCuit.Name = "txtFacCuit"
        Me.txtFacCuit.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.88751220703125R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacCuit.Style.Font.Bold = False
        Me.txtFacCuit.Style.Font.Italic = False
        Me.txtFacCuit.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacCuit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacCuit.Value = "00000000000"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.17937494814395905R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.307291269302368R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.099900007247925R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Italic = False
        Me.TextBox8.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Value = "Condición frente al IVA:"
        '
        'txtFacCondicionIva
        '
        Me.txtFacCondicionIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2902088165283203R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.307291269302368R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacCondicionIva.Name = "txtFacCondicionIva"
        Me.txtFacCondicionIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.899899959564209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacCondicionIva.Style.Font.Bold = True
        Me.txtFacCondicionIva.Style.Font.Italic = False
        Me.txtFacCondicionIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacCondicionIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacCondicionIva.Value = "IVA Responsable Inscripto"
        '
        'txtIngresosBrutos
        '
        Me.txtIngresosBrutos.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.487916946411133R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.003124713897705R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIngresosBrutos.Name = "txtIngresosBrutos"
        Me.txtIngresosBrutos.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.399796009063721R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIngresosBrutos.Style.Font.Bold = False
        Me.txtIngresosBrutos.Style.Font.Italic = False
        Me.txtIngresosBrutos.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtIngresosBrutos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIngresosBrutos.Value = "000-000000-0"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(3.003124713897705R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5000016689300537R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Italic = False
        Me.TextBox19.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Value = "Ingresos Brutos:"
        '
        'pnlFechas
        '
        Me.pnlFechas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtFacDesde, Me.TextBox4, Me.TextBox3, Me.txtFacVtoPago, Me.txtFacHasta})
        Me.pnlFechas.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.00010012308484874666R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.900000095367432R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pnlFechas.Name = "pnlFechas"
        Me.pnlFechas.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.999797821044922R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.7998001575469971R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pnlFechas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlFechas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlFechas.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.17937494814395905R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.25R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Name = "TextBox8"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.460433006286621R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = False
        Me.TextBox1.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Value = "Período Facturado Desde:"
        '
        'txtFacDesde
        '
        Me.txtFacDesde.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.6400082111358643R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.25R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacDesde.Name = "txtFacDesde"
        Me.txtFacDesde.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1598916053771973R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacDesde.Style.Font.Bold = False
        Me.txtFacDesde.Style.Font.Italic = False
        Me.txtFacDesde.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacDesde.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacDesde.Value = "=fe_FechaServicioDesde"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.399899959564209R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.25R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Name = "TextBox8"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0999999046325684R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Italic = False
        Me.TextBox4.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Value = "Hasta:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974274635314941R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.25R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Name = "TextBox8"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.460433006286621R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Italic = False
        Me.TextBox3.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Value = "Fecha de Vto. para el pago:"
        '
        'txtFacVtoPago
        '
        Me.txtFacVtoPago.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(14.434907913208008R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.25R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacVtoPago.Name = "txtFacVtoPago"
        Me.txtFacVtoPago.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1598916053771973R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacVtoPago.Style.Font.Bold = False
        Me.txtFacVtoPago.Style.Font.Italic = False
        Me.txtFacVtoPago.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacVtoPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacVtoPago.Value = "=fe_FechaVencimientoPago"
        '
        'txtFacHasta
        '
        Me.txtFacHasta.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.607507228851318R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.25000008940696716R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacHasta.Name = "txtFacHasta"
        Me.txtFacHasta.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1598916053771973R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacHasta.Style.Font.Bold = False
        Me.txtFacHasta.Style.Font.Italic = False
        Me.txtFacHasta.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacHasta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacHasta.Value = "=fe_FechaServicioHasta"
        '
        'pnlCliente
        '
        Me.pnlCliente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCliCuit, Me.TextBox7, Me.TextBox5, Me.txtCliApeYNom, Me.TextBox9, Me.txtCliCondIva, Me.TextBox6, Me.txtFacDomicilioComercial})
        Me.pnlCliente.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(5.800000190734863R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pnlCliente.Name = "pnlCliente"
        Me.pnlCliente.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.7999999523162842R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pnlCliente.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.pnlCliente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlCliente.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'txtCliCuit
        '
        Me.txtCliCuit.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.200200080871582R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliCuit.Name = "txtCliCuit"
        Me.txtCliCuit.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4397079944610596R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliCuit.Style.Font.Bold = False
        Me.txtCliCuit.Style.Font.Italic = False
        Me.txtCliCuit.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCliCuit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliCuit.Value = "00000000000"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.18645824491977692R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Name = "TextBox16"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0135416984558105R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Italic = False
        Me.TextBox7.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Value = "CUIT:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.486457824707031R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19999989867210388R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Name = "TextBox16"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.413541793823242R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Italic = False
        Me.TextBox5.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Value = "Apellido y Nombre / Razón Social:"
        '
        'txtCliApeYNom
        '
        Me.txtCliApeYNom.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20000070333480835R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliApeYNom.Name = "txtCliApeYNom"
        Me.txtCliApeYNom.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.899998664855957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6999990344047546R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliApeYNom.Style.Font.Bold = False
        Me.txtCliApeYNom.Style.Font.Italic = False
        Me.txtCliApeYNom.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCliApeYNom.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliApeYNom.Value = "00000000000"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.18645824491977692R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Name = "TextBox8"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.099900007247925R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Italic = False
        Me.TextBox9.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Value = "Condición frente al IVA:"
        '
        'txtCliCondIva
        '
        Me.txtCliCondIva.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2972922325134277R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliCondIva.Name = "txtCliCondIva"
        Me.txtCliCondIva.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.902606964111328R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCliCondIva.Style.Font.Bold = False
        Me.txtCliCondIva.Style.Font.Italic = False
        Me.txtCliCondIva.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCliCondIva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliCondIva.Value = "IVA Responsable Inscripto"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.20009994506836R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.699899673461914R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.30000004172325134R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Italic = False
        Me.TextBox6.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Value = "Domicilio Comercial:"
        '
        'txtFacDomicilioComercial
        '
        Me.txtFacDomicilioComercial.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10.974374771118164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacDomicilioComercial.Name = "txtFacDomicilioComercial"
        Me.txtFacDomicilioComercial.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.899998664855957R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5999994874000549R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtFacDomicilioComercial.Style.Font.Bold = False
        Me.txtFacDomicilioComercial.Style.Font.Italic = False
        Me.txtFacDomicilioComercial.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtFacDomicilioComercial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFacDomicilioComercial.Value = "Domicilio comercial (...)"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.020524024963379R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.6000001430511475R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.picLogoEmpresa.Style.Padding.Bottom = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.picLogoEmpresa.Style.Padding.Top = New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm)
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(7.100000858306885R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtLineasFacA, Me.crtLineasFac})
        Me.detail.Name = "detail"
        '
        'crtLineasFacA
        '
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.9999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.5000001192092896R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.9999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.6999996900558472R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.9999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFacA.Body.SetCellContent(0, 0, Me.txtPrecioFacA)
        Me.crtLineasFacA.Body.SetCellContent(0, 1, Me.txtBonificacionFacA)
        Me.crtLineasFacA.Body.SetCellContent(0, 2, Me.txtSubtotalFacA)
        Me.crtLineasFacA.Body.SetCellContent(0, 3, Me.txtIvaFacA)
        Me.crtLineasFacA.Body.SetCellContent(0, 4, Me.txtSubtotalIvaFacA)
        TableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup1.Name = "ColumnGroup"
        TableGroup1.ReportItem = Me.TextBox18
        TableGroup2.Name = "Group4"
        TableGroup2.ReportItem = Me.TextBox28
        TableGroup3.Name = "Group5"
        TableGroup3.ReportItem = Me.TextBox30
        TableGroup4.Name = "Group6"
        TableGroup4.ReportItem = Me.TextBox32
        TableGroup5.Name = "Group7"
        TableGroup5.ReportItem = Me.TextBox34
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup1)
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup2)
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup3)
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup4)
        Me.crtLineasFacA.ColumnGroups.Add(TableGroup5)
        Me.crtLineasFacA.Corner.SetCellContent(0, 0, Me.TextBox13)
        Me.crtLineasFacA.Corner.SetCellContent(0, 2, Me.TextBox23)
        Me.crtLineasFacA.Corner.SetCellContent(0, 1, Me.TextBox25)
        Me.crtLineasFacA.Corner.SetCellContent(0, 3, Me.TextBox27)
        Me.crtLineasFacA.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPrecioFacA, Me.txtBonificacionFacA, Me.txtSubtotalFacA, Me.txtIvaFacA, Me.txtSubtotalIvaFacA, Me.TextBox13, Me.TextBox23, Me.TextBox25, Me.TextBox27, Me.txtCodigoFacA, Me.txtDescripcionFacA, Me.txtCantidadFacA, Me.txtUnidadFacA, Me.TextBox18, Me.TextBox28, Me.TextBox30, Me.TextBox32, Me.TextBox34})
        Me.crtLineasFacA.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.20000000298023224R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.crtLineasFacA.Name = "crtLineasFacA"
        TableGroup9.Name = "Group3"
        TableGroup9.ReportItem = Me.txtUnidadFacA
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group1"
        TableGroup8.ReportItem = Me.txtCantidadFacA
        TableGroup7.ChildGroups.Add(TableGroup8)
        TableGroup7.Name = "Group2"
        TableGroup7.ReportItem = Me.txtDescripcionFacA
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping(Nothing)})
        TableGroup6.Name = "RowGroup"
        TableGroup6.ReportItem = Me.txtCodigoFacA
        Me.crtLineasFacA.RowGroups.Add(TableGroup6)
        Me.crtLineasFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.967294692993164R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'txtPrecioFacA
        '
        Me.txtPrecioFacA.Format = "{0:C2}"
        Me.txtPrecioFacA.Name = "txtPrecioFacA"
        Me.txtPrecioFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecioFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFacA.Value = "=precio"
        '
        'txtBonificacionFacA
        '
        Me.txtBonificacionFacA.Format = "{0:C2}"
        Me.txtBonificacionFacA.Name = "txtBonificacionFacA"
        Me.txtBonificacionFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.500000238418579R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtBonificacionFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtBonificacionFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBonificacionFacA.StyleName = ""
        Me.txtBonificacionFacA.Value = "=bonificacion"
        '
        'txtSubtotalFacA
        '
        Me.txtSubtotalFacA.Format = "{0:C2}"
        Me.txtSubtotalFacA.Name = "txtSubtotalFacA"
        Me.txtSubtotalFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotalFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalFacA.StyleName = ""
        Me.txtSubtotalFacA.Value = "=subtotal"
        '
        'txtIvaFacA
        '
        Me.txtIvaFacA.Format = "{0:N2}"
        Me.txtIvaFacA.Name = "txtIvaFacA"
        Me.txtIvaFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6999998092651367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtIvaFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtIvaFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIvaFacA.StyleName = ""
        Me.txtIvaFacA.Value = "=iva"
        '
        'txtSubtotalIvaFacA
        '
        Me.txtSubtotalIvaFacA.Format = "{0:C2}"
        Me.txtSubtotalIvaFacA.Name = "txtSubtotalIvaFacA"
        Me.txtSubtotalIvaFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotalIvaFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalIvaFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalIvaFacA.StyleName = ""
        Me.txtSubtotalIvaFacA.Value = "=subtotal_con_iva"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.364999532699585R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "Cantidad"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.778127670288086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "Producto / Servicio"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.444374918937683R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "U. Medida"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(1.8999994993209839R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPieCAE, Me.TextBox15, Me.TextBox43, Me.txtPieVtoCAE, Me.txtObservaciones})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtPieCAE
        '
        Me.txtPieCAE.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.267499923706055R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49999934434890747R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPieCAE.Name = "txtPieCAE"
        Me.txtPieCAE.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.4363579750061035R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.500002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPieCAE.Style.Font.Bold = False
        Me.txtPieCAE.Style.Font.Italic = False
        Me.txtPieCAE.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPieCAE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieCAE.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(13.536696434020996R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.49999934434890747R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox15.Name = "TextBox8"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.673973560333252R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.500002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Italic = False
        Me.TextBox15.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Value = "CAE N°:"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.110870361328125R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1000006198883057R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox43.Name = "TextBox8"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.099800109863281R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.500002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Italic = False
        Me.TextBox43.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Value = "Fecha de Vto. de CAE:"
        '
        'txtPieVtoCAE
        '
        Me.txtPieVtoCAE.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(15.274511337280273R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.1000006198883057R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPieVtoCAE.Name = "txtPieVtoCAE"
        Me.txtPieVtoCAE.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.4363579750061035R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.500002384185791R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPieVtoCAE.Style.Font.Bold = False
        Me.txtPieVtoCAE.Style.Font.Italic = False
        Me.txtPieVtoCAE.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtPieVtoCAE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPieVtoCAE.Value = ""
        '
        'crtTotalesFacA
        '
        Me.crtTotalesFacA.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.crtTotalesFacA.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.2006583213806152R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtTotalesFacA.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtTotalesFacA.Body.SetCellContent(0, 0, Me.txtImpuestosValFacA)
        Me.crtTotalesFacA.Body.SetCellContent(1, 0, Me.txtImporteOTFacA)
        Me.crtTotalesFacA.Body.SetCellContent(2, 0, Me.txtImporteTotalFacA)
        TableGroup11.Name = "Group8"
        TableGroup11.ReportItem = Me.txtImporteGravadoFacA
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup10.Name = "ColumnGroup"
        Me.crtTotalesFacA.ColumnGroups.Add(TableGroup10)
        Me.crtTotalesFacA.Corner.SetCellContent(0, 0, Me.TextBox44)
        Me.crtTotalesFacA.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpuestosValFacA, Me.txtImporteOTFacA, Me.txtImporteTotalFacA, Me.txtImporteGravadoFacA, Me.TextBox44, Me.TextBox55, Me.TextBox58, Me.TextBox45})
        Me.crtTotalesFacA.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.050000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.crtTotalesFacA.Name = "crtTotalesFacA"
        TableGroup13.Name = "Group3"
        TableGroup12.ChildGroups.Add(TableGroup13)
        TableGroup12.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='RowGroup'")})
        TableGroup12.Name = "RowGroup"
        TableGroup12.ReportItem = Me.TextBox55
        TableGroup15.Name = "Group7"
        TableGroup14.ChildGroups.Add(TableGroup15)
        TableGroup14.Name = "Group4"
        TableGroup14.ReportItem = Me.TextBox58
        TableGroup17.Name = "Group2"
        TableGroup16.ChildGroups.Add(TableGroup17)
        TableGroup16.Name = "Group1"
        TableGroup16.ReportItem = Me.TextBox45
        Me.crtTotalesFacA.RowGroups.Add(TableGroup12)
        Me.crtTotalesFacA.RowGroups.Add(TableGroup14)
        Me.crtTotalesFacA.RowGroups.Add(TableGroup16)
        Me.crtTotalesFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.599998474121094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'txtImpuestosValFacA
        '
        Me.txtImpuestosValFacA.Format = "{0:C2}"
        Me.txtImpuestosValFacA.Name = "txtImpuestosValFacA"
        Me.txtImpuestosValFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2006585597991943R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImpuestosValFacA.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImpuestosValFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpuestosValFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpuestosValFacA.Value = "vImpuestosValor"
        '
        'txtImporteOTFacA
        '
        Me.txtImporteOTFacA.Format = "{0:C2}"
        Me.txtImporteOTFacA.Name = "txtImporteOTFacA"
        Me.txtImporteOTFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2006585597991943R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteOTFacA.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteOTFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteOTFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteOTFacA.StyleName = ""
        Me.txtImporteOTFacA.Value = "=fe_ImporteOtrosTributos"
        '
        'txtImporteTotalFacA
        '
        Me.txtImporteTotalFacA.Format = "{0:C2}"
        Me.txtImporteTotalFacA.Name = "txtImporteTotalFacA"
        Me.txtImporteTotalFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2006585597991943R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteTotalFacA.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteTotalFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotalFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotalFacA.StyleName = ""
        Me.txtImporteTotalFacA.Value = "=fe_ImporteTotal"
        '
        'TextBox44
        '
        Me.TextBox44.Name = "TextBox13"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3993401527404785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "Importe Neto Gravado: $"
        '
        'pnlTotales
        '
        Me.pnlTotales.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.crtTotalesFacA, Me.crtOtrosTributos, Me.crtTotalesFac})
        Me.pnlTotales.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.032704923301935196R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.39999979734420776R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pnlTotales.Name = "pnlTotales"
        Me.pnlTotales.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.934490203857422R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.3000009059906006R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.pnlTotales.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlTotales.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlTotales.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'crtOtrosTributos
        '
        Me.crtOtrosTributos.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.crtOtrosTributos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(1.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtOtrosTributos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.40000006556510925R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtOtrosTributos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.5999999642372131R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtOtrosTributos.Body.SetCellContent(0, 0, Me.TextBox36)
        Me.crtOtrosTributos.Body.SetCellContent(1, 0, Me.TextBox40)
        TableGroup19.Name = "Group8"
        TableGroup19.ReportItem = Me.TextBox41
        TableGroup18.ChildGroups.Add(TableGroup19)
        TableGroup18.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup18.Name = "ColumnGroup"
        TableGroup18.ReportItem = Me.TextBox54
        Me.crtOtrosTributos.ColumnGroups.Add(TableGroup18)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 0, Me.TextBox46)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 2, Me.TextBox47)
        Me.crtOtrosTributos.Corner.SetCellContent(1, 1, Me.TextBox48)
        Me.crtOtrosTributos.Corner.SetCellContent(0, 0, Me.TextBox59, 1, 3)
        Me.crtOtrosTributos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox36, Me.TextBox40, Me.TextBox54, Me.TextBox41, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox59, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox37})
        Me.crtOtrosTributos.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.26729512214660645R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.crtOtrosTributos.Name = "crtOtrosTributos"
        TableGroup23.Name = "Group3"
        TableGroup22.ChildGroups.Add(TableGroup23)
        TableGroup22.Name = "Group1"
        TableGroup22.ReportItem = Me.TextBox52
        TableGroup21.ChildGroups.Add(TableGroup22)
        TableGroup21.Name = "Group2"
        TableGroup21.ReportItem = Me.TextBox51
        TableGroup20.ChildGroups.Add(TableGroup21)
        TableGroup20.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='RowGroup'")})
        TableGroup20.Name = "RowGroup"
        TableGroup20.ReportItem = Me.TextBox50
        TableGroup25.Name = "Group7"
        TableGroup24.ChildGroups.Add(TableGroup25)
        TableGroup24.Name = "Group4"
        TableGroup24.ReportItem = Me.TextBox37
        Me.crtOtrosTributos.RowGroups.Add(TableGroup20)
        Me.crtOtrosTributos.RowGroups.Add(TableGroup24)
        Me.crtOtrosTributos.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.322920799255371R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.200000286102295R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'TextBox36
        '
        Me.TextBox36.Format = "{0:C2}"
        Me.TextBox36.Name = "TextBox17"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9999998807907104R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'TextBox40
        '
        Me.TextBox40.Format = "{0:C2}"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9999995231628418R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox40.StyleName = ""
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox13"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1797940731048584R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "Descripción"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox23"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.364999532699585R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = ""
        Me.TextBox47.Value = "Alíc. %"
        '
        'TextBox48
        '
        Me.TextBox48.Name = "TextBox25"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.778127670288086R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.StyleName = ""
        Me.TextBox48.Value = "Detalle"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(8.322920799255371R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "Otros Tributos"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(2.8000009059906006R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlTotales})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtUnidadFacA
        '
        Me.txtUnidadFacA.Name = "txtUnidadFacA"
        Me.txtUnidadFacA.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.444374918937683R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.4000000059604645R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtUnidadFacA.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtUnidadFacA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtUnidadFacA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUnidadFacA.StyleName = ""
        Me.txtUnidadFacA.TextWrap = True
        Me.txtUnidadFacA.Value = "=unidad_medida"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1797940731048584R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Código"
        '
        'crtLineasFac
        '
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.4208970069885254R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.047649621963501R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.88485050201416R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtLineasFac.Body.SetCellContent(0, 0, Me.txtPrecioFac)
        Me.crtLineasFac.Body.SetCellContent(0, 1, Me.txtBonificacionFac)
        Me.crtLineasFac.Body.SetCellContent(0, 2, Me.txtSubtotalFac)
        TableGroup26.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup26.Name = "ColumnGroup"
        TableGroup26.ReportItem = Me.TextBox61
        TableGroup27.Name = "Group4"
        TableGroup27.ReportItem = Me.TextBox62
        TableGroup28.Name = "Group5"
        TableGroup28.ReportItem = Me.TextBox63
        Me.crtLineasFac.ColumnGroups.Add(TableGroup26)
        Me.crtLineasFac.ColumnGroups.Add(TableGroup27)
        Me.crtLineasFac.ColumnGroups.Add(TableGroup28)
        Me.crtLineasFac.Corner.SetCellContent(0, 0, Me.TextBox66)
        Me.crtLineasFac.Corner.SetCellContent(0, 2, Me.TextBox67)
        Me.crtLineasFac.Corner.SetCellContent(0, 1, Me.TextBox68)
        Me.crtLineasFac.Corner.SetCellContent(0, 3, Me.TextBox69)
        Me.crtLineasFac.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPrecioFac, Me.txtBonificacionFac, Me.txtSubtotalFac, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.txtCodigoFac, Me.txtDescripcionFac, Me.txtCantidadFac, Me.txtUnidadFac})
        Me.crtLineasFac.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.crtLineasFac.Name = "crtLineasFac"
        TableGroup32.Name = "Group3"
        TableGroup32.ReportItem = Me.txtUnidadFac
        TableGroup31.ChildGroups.Add(TableGroup32)
        TableGroup31.Name = "Group1"
        TableGroup31.ReportItem = Me.txtCantidadFac
        TableGroup30.ChildGroups.Add(TableGroup31)
        TableGroup30.Name = "Group2"
        TableGroup30.ReportItem = Me.txtDescripcionFac
        TableGroup29.ChildGroups.Add(TableGroup30)
        TableGroup29.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping(Nothing)})
        TableGroup29.Name = "RowGroup"
        TableGroup29.ReportItem = Me.txtCodigoFac
        Me.crtLineasFac.RowGroups.Add(TableGroup29)
        Me.crtLineasFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(18.969999313354492R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'txtPrecioFac
        '
        Me.txtPrecioFac.Format = "{0:C2}"
        Me.txtPrecioFac.Name = "txtPrecioFac"
        Me.txtPrecioFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.420896530151367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtPrecioFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPrecioFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrecioFac.Value = "=precio"
        '
        'txtBonificacionFac
        '
        Me.txtBonificacionFac.Format = "{0:C2}"
        Me.txtBonificacionFac.Name = "txtBonificacionFac"
        Me.txtBonificacionFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.047649621963501R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtBonificacionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtBonificacionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtBonificacionFac.StyleName = ""
        Me.txtBonificacionFac.Value = "=bonificacion"
        '
        'txtSubtotalFac
        '
        Me.txtSubtotalFac.Format = "{0:C2}"
        Me.txtSubtotalFac.Name = "txtSubtotalFac"
        Me.txtSubtotalFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8848507404327393R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtSubtotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubtotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubtotalFac.StyleName = ""
        Me.txtSubtotalFac.Value = "=subtotal"
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.420896530151367R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "Precio Unit."
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.047649621963501R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox62.Style.Font.Bold = True
        Me.TextBox62.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.StyleName = ""
        Me.TextBox62.Value = "Bonif"
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8848507404327393R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox63.Style.Font.Bold = True
        Me.TextBox63.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "Subtotal"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4323253631591797R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Código"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.781137466430664R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "Cantidad"
        '
        'TextBox68
        '
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.422820568084717R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox68.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.StyleName = ""
        Me.TextBox68.Value = "Producto / Servicio"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9803186655044556R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.6000000238418579R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderWidth.Default = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox69.Style.Font.Bold = True
        Me.TextBox69.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.StyleName = ""
        Me.TextBox69.Value = "U. Medida"
        '
        'txtCodigoFac
        '
        Me.txtCodigoFac.Name = "txtCodigoFac"
        Me.txtCodigoFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.4323253631591797R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCodigoFac.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCodigoFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCodigoFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoFac.Value = "=codigo"
        '
        'txtDescripcionFac
        '
        Me.txtDescripcionFac.Name = "txtDescripcionFac"
        Me.txtDescripcionFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.422820568084717R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtDescripcionFac.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtDescripcionFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtDescripcionFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionFac.StyleName = ""
        Me.txtDescripcionFac.Value = "=descripcion"
        '
        'txtCantidadFac
        '
        Me.txtCantidadFac.Name = "txtCantidadFac"
        Me.txtCantidadFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.781137466430664R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtCantidadFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtCantidadFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCantidadFac.StyleName = ""
        Me.txtCantidadFac.Value = "=cantidad"
        '
        'txtUnidadFac
        '
        Me.txtUnidadFac.Name = "txtUnidadFac"
        Me.txtUnidadFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.9803186655044556R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtUnidadFac.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtUnidadFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtUnidadFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUnidadFac.StyleName = ""
        Me.txtUnidadFac.TextWrap = True
        Me.txtUnidadFac.Value = "=unidad_medida"
        '
        'crtTotalesFac
        '
        Me.crtTotalesFac.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.crtTotalesFac.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(New Telerik.Reporting.Drawing.Unit(2.2006583213806152R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.49999985098838806R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.5502084493637085R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtTotalesFac.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(New Telerik.Reporting.Drawing.Unit(0.49999985098838806R, Telerik.Reporting.Drawing.UnitType.Cm)))
        Me.crtTotalesFac.Body.SetCellContent(0, 0, Me.txtImporteSubtotalFac)
        Me.crtTotalesFac.Body.SetCellContent(2, 0, Me.txtImporteTotalFac)
        Me.crtTotalesFac.Body.SetCellContent(1, 0, Me.txtImporteOTFac)
        TableGroup34.Name = "Group8"
        TableGroup33.ChildGroups.Add(TableGroup34)
        TableGroup33.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup33.Name = "ColumnGroup"
        Me.crtTotalesFac.ColumnGroups.Add(TableGroup33)
        Me.crtTotalesFac.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImporteSubtotalFac, Me.txtImporteTotalFac, Me.txtImporteOTFac, Me.TextBox76, Me.TextBox57, Me.TextBox77})
        Me.crtTotalesFac.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(11.050000190734863R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.0R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.crtTotalesFac.Name = "crtTotalesFac"
        TableGroup36.Name = "Group7"
        TableGroup35.ChildGroups.Add(TableGroup36)
        TableGroup35.Name = "Group4"
        TableGroup35.ReportItem = Me.TextBox76
        TableGroup38.Name = "Group5"
        TableGroup37.ChildGroups.Add(TableGroup38)
        TableGroup37.Name = "Group3"
        TableGroup37.ReportItem = Me.TextBox57
        TableGroup40.Name = "Group2"
        TableGroup39.ChildGroups.Add(TableGroup40)
        TableGroup39.Name = "Group1"
        TableGroup39.ReportItem = Me.TextBox77
        Me.crtTotalesFac.RowGroups.Add(TableGroup35)
        Me.crtTotalesFac.RowGroups.Add(TableGroup37)
        Me.crtTotalesFac.RowGroups.Add(TableGroup39)
        Me.crtTotalesFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.599998474121094R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.5502080917358398R, Telerik.Reporting.Drawing.UnitType.Cm))
        '
        'txtImporteSubtotalFac
        '
        Me.txtImporteSubtotalFac.Format = "{0:C2}"
        Me.txtImporteSubtotalFac.Name = "txtImporteSubtotalFac"
        Me.txtImporteSubtotalFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2006585597991943R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteSubtotalFac.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteSubtotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteSubtotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteSubtotalFac.StyleName = ""
        Me.txtImporteSubtotalFac.Value = "=ImporteSubtotal"
        '
        'txtImporteTotalFac
        '
        Me.txtImporteTotalFac.Format = "{0:C2}"
        Me.txtImporteTotalFac.Name = "txtImporteTotalFac"
        Me.txtImporteTotalFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2006585597991943R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteTotalFac.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtImporteTotalFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteTotalFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteTotalFac.StyleName = ""
        Me.txtImporteTotalFac.Value = "=fe_ImporteTotal"
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3993401527404785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox76.Style.Font.Bold = True
        Me.TextBox76.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.StyleName = ""
        Me.TextBox76.Value = "Subtotal: $"
        '
        'TextBox77
        '
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3993401527404785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox77.Style.Font.Bold = True
        Me.TextBox77.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.StyleName = ""
        Me.TextBox77.Value = "Importe Total: $"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(5.3993401527404785R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5502084493637085R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "Importe Otros Tributos: $"
        '
        'txtImporteOTFac
        '
        Me.txtImporteOTFac.Name = "txtImporteOTFac"
        Me.txtImporteOTFac.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.2006583213806152R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.5502084493637085R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtImporteOTFac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImporteOTFac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImporteOTFac.StyleName = ""
        Me.txtImporteOTFac.Value = "=fe_ImporteOtrosTributos"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.16896092891693115R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(0.19999746978282928R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(10.231038093566895R, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(1.400005578994751R, Telerik.Reporting.Drawing.UnitType.Cm))
        Me.txtObservaciones.Style.Font.Bold = False
        Me.txtObservaciones.Style.Font.Italic = False
        Me.txtObservaciones.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtObservaciones.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtObservaciones.Value = ""
        '
        'rptFacturaElectronicaWsmtxa
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(10.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(5.0R, Telerik.Reporting.Drawing.UnitType.Mm)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Point)
        StyleRule1.Style.Padding.Right = New Telerik.Reporting.Drawing.Unit(2.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = New Telerik.Reporting.Drawing.Unit(18.99989891052246R, Telerik.Reporting.Drawing.UnitType.Cm)
        Me.Name = "rptFacturaElectronicaWsmtxa"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
