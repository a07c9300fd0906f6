Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class rptFacturaElectronicaConTalonRetiro
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        Dim tableGroup5 As Telerik.Reporting.TableGroup
        Dim tableGroup6 As Telerik.Reporting.TableGroup
        Dim tableGroup7 As Telerik.Reporting.TableGroup
        Dim tableGroup8 As Telerik.Reporting.TableGroup
        Dim tableGroup9 As Telerik.Reporting.TableGroup
        Dim tableGroup10 As Telerik.Reporting.TableGroup
        Dim reportParameter1 As Telerik.Reporting.ReportParameter
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        tableGroup5 = New Telerik.Reporting.TableGroup
        tableGroup6 = New Telerik.Reporting.TableGroup
        tableGroup7 = New Telerik.Reporting.TableGroup
        tableGroup8 = New Telerik.Reporting.TableGroup
        tableGroup9 = New Telerik.Reporting.TableGroup
        tableGroup10 = New Telerik.Reporting.TableGroup
        reportParameter1 = New Telerik.Reporting.ReportParameter
        '
        'tableGroup5
        '
        tableGroup5.Filters.Add(New Telerik.Reporting.Filter("=fe_ImporteGravado", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        tableGroup5.Groupings.Add(New Telerik.Reporting.Grouping("=fe_ImporteGravado"))
        tableGroup5.Name = "RowGroup"
        tableGroup5.ReportItem = Me.TextBox91
        '
        'tableGroup6
        '
        tableGroup6.Filters.Add(New Telerik.Reporting.Filter("=fe_ImporteExento", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        tableGroup6.Groupings.Add(New Telerik.Reporting.Grouping("=fe_ImporteExento"))
        tableGroup6.Name = "fe_ImporteExento"
        tableGroup6.ReportItem = Me.TextBox94
        tableGroup6.Sortings.Add(New Telerik.Reporting.Sorting("=fe_ImporteExento", Telerik.Reporting.SortDirection.Asc))
        '
        'tableGroup7
        '
        tableGroup7.Filters.Add(New Telerik.Reporting.Filter("=fe_ImporteNoGravado", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        tableGroup7.Groupings.Add(New Telerik.Reporting.Grouping("=fe_ImporteNoGravado"))
        tableGroup7.Name = "fe_ImporteNoGravado"
        tableGroup7.ReportItem = Me.TextBox104
        tableGroup7.Sortings.Add(New Telerik.Reporting.Sorting("=fe_ImporteNoGravado", Telerik.Reporting.SortDirection.Asc))
        '
        'tableGroup8
        '
        tableGroup8.Filters.Add(New Telerik.Reporting.Filter("=sum(monto_iva)", Telerik.Reporting.FilterOperator.NotEqual, "=0"))
        tableGroup8.Groupings.Add(New Telerik.Reporting.Grouping("=vIva"))
        tableGroup8.Name = "vIva"
        tableGroup8.ReportItem = Me.TextBox109
        tableGroup8.Sortings.Add(New Telerik.Reporting.Sorting("=vIva", Telerik.Reporting.SortDirection.Asc))
        '
        'tableGroup9
        '
        tableGroup9.Name = "group32"
        tableGroup9.ReportItem = Me.TextBox115
        '
        'tableGroup10
        '
        tableGroup10.Name = "group33"
        tableGroup10.ReportItem = Me.TextBox117
        '
        'crtTotalesFacADiscr
        '
        Me.crtTotalesFacADiscr.RowGroups.Add(tableGroup5)
        Me.crtTotalesFacADiscr.RowGroups.Add(tableGroup6)
        Me.crtTotalesFacADiscr.RowGroups.Add(tableGroup7)
        Me.crtTotalesFacADiscr.RowGroups.Add(tableGroup8)
        Me.crtTotalesFacADiscr.RowGroups.Add(tableGroup9)
        Me.crtTotalesFacADiscr.RowGroups.Add(tableGroup10)
        Me.crtTotalesFacADiscr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.799R), Telerik.Reporting.Drawing.Unit.Cm(3.258R))
        '
        'TextBox85
        '
        Me.TextBox85.Format = "{0:C2}"
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.123R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox85.Style.Font.Bold = True
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "=fe_ImporteGravado"
        '
        'TextBox95
        '
        Me.TextBox95.Format = "{0:C2}"
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.123R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox95.Style.Font.Bold = True
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.StyleName = ""
        Me.TextBox95.Value = "=fe_ImporteExento"
        '
        'TextBox105
        '
        Me.TextBox105.Format = "{0:C2}"
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.123R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox105.Style.Font.Bold = True
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.StyleName = ""
        Me.TextBox105.Value = "=fe_ImporteNoGravado"
        '
        'TextBox110
        '
        Me.TextBox110.Format = "{0:C2}"
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.123R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox110.Style.Font.Bold = True
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.StyleName = ""
        Me.TextBox110.Value = "=sum(monto_iva)"
        '
        'TextBox116
        '
        Me.TextBox116.Format = "{0:C2}"
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.123R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox116.Style.Font.Bold = True
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.StyleName = ""
        Me.TextBox116.Value = "=fe_ImporteOtrosTributos"
        '
        'TextBox118
        '
        Me.TextBox118.Format = "{0:C2}"
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.123R), Telerik.Reporting.Drawing.Unit.Cm(0.499R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox118.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Font.Bold = True
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.StyleName = ""
        Me.TextBox118.Value = "=fe_ImporteTotal"
        '
        'TextBox90
        '
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.676R), Telerik.Reporting.Drawing.Unit.Cm(0.264R))
        '
        'txtLeyendaFacAMonotributo
        '
        Me.txtLeyendaFacAMonotributo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.644R), Telerik.Reporting.Drawing.Unit.Cm(2.798R))
        Me.txtLeyendaFacAMonotributo.Name = "txtLeyendaFacAMonotributo"
        Me.txtLeyendaFacAMonotributo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.655R), Telerik.Reporting.Drawing.Unit.Cm(1.201R))
        Me.txtLeyendaFacAMonotributo.Style.Font.Bold = True
        Me.txtLeyendaFacAMonotributo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtLeyendaFacAMonotributo.Style.Visible = False
        Me.txtLeyendaFacAMonotributo.Value = ""
        '
        'pnlTalonRetiro
        '
        Me.pnlTalonRetiro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.txtNroComprobante, Me.txtClienteTalon, Me.txtNombreClienteTalon, Me.lblFechaTalon, Me.txtFechaTalon, Me.lblDniTalon, Me.txtNroDniTalon, Me.txtFirmaTalon, Me.TextBox38, Me.TextBox35, Me.TextBox39})
        Me.pnlTalonRetiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052R), Telerik.Reporting.Drawing.Unit.Cm(8.7R))
        Me.pnlTalonRetiro.Name = "pnlTalonRetiro"
        Me.pnlTalonRetiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.896R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.pnlTalonRetiro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlTalonRetiro.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pnlTalonRetiro.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.pnlTalonRetiro.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.pnlTalonRetiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.748R), Telerik.Reporting.Drawing.Unit.Cm(0.788R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox28.Style.Font.Underline = False
        Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "Nro.:"
        '
        'txtNroComprobante
        '
        Me.txtNroComprobante.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.748R), Telerik.Reporting.Drawing.Unit.Cm(0.788R))
        Me.txtNroComprobante.Name = "txtNroComprobante"
        Me.txtNroComprobante.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroComprobante.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNroComprobante.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.txtNroComprobante.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroComprobante.Value = "0001-00000001"
        '
        'txtClienteTalon
        '
        Me.txtClienteTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.099R), Telerik.Reporting.Drawing.Unit.Cm(1.587R))
        Me.txtClienteTalon.Name = "txtClienteTalon"
        Me.txtClienteTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.648R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtClienteTalon.Style.Font.Bold = True
        Me.txtClienteTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtClienteTalon.Style.Font.Underline = False
        Me.txtClienteTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.txtClienteTalon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtClienteTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClienteTalon.Value = "Cliente:"
        '
        'txtNombreClienteTalon
        '
        Me.txtNombreClienteTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.748R), Telerik.Reporting.Drawing.Unit.Cm(1.587R))
        Me.txtNombreClienteTalon.Name = "txtNombreClienteTalon"
        Me.txtNombreClienteTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.827R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNombreClienteTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNombreClienteTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.txtNombreClienteTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNombreClienteTalon.Value = ""
        '
        'lblFechaTalon
        '
        Me.lblFechaTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.195R), Telerik.Reporting.Drawing.Unit.Cm(0.788R))
        Me.lblFechaTalon.Name = "lblFechaTalon"
        Me.lblFechaTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.35R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.lblFechaTalon.Style.Font.Bold = True
        Me.lblFechaTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblFechaTalon.Style.Font.Underline = False
        Me.lblFechaTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.lblFechaTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblFechaTalon.Value = "Fecha:"
        '
        'txtFechaTalon
        '
        Me.txtFechaTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.546R), Telerik.Reporting.Drawing.Unit.Cm(0.788R))
        Me.txtFechaTalon.Name = "txtFechaTalon"
        Me.txtFechaTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFechaTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFechaTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.txtFechaTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaTalon.Value = "01/01/2020"
        '
        'lblDniTalon
        '
        Me.lblDniTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.048R), Telerik.Reporting.Drawing.Unit.Cm(2.288R))
        Me.lblDniTalon.Name = "lblDniTalon"
        Me.lblDniTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.699R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.lblDniTalon.Style.Font.Bold = True
        Me.lblDniTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblDniTalon.Style.Font.Underline = False
        Me.lblDniTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.lblDniTalon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lblDniTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDniTalon.Value = "DNI:"
        '
        'txtNroDniTalon
        '
        Me.txtNroDniTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.748R), Telerik.Reporting.Drawing.Unit.Cm(2.288R))
        Me.txtNroDniTalon.Name = "txtNroDniTalon"
        Me.txtNroDniTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.199R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNroDniTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNroDniTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.txtNroDniTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroDniTalon.Value = ""
        '
        'txtFirmaTalon
        '
        Me.txtFirmaTalon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.345R), Telerik.Reporting.Drawing.Unit.Cm(0.787R))
        Me.txtFirmaTalon.Name = "txtFirmaTalon"
        Me.txtFirmaTalon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.199R), Telerik.Reporting.Drawing.Unit.Cm(1.099R))
        Me.txtFirmaTalon.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtFirmaTalon.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFirmaTalon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFirmaTalon.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.txtFirmaTalon.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.txtFirmaTalon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFirmaTalon.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtFirmaTalon.Value = "Firma"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.346R), Telerik.Reporting.Drawing.Unit.Cm(2.987R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.199R), Telerik.Reporting.Drawing.Unit.Cm(0.501R))
        Me.TextBox38.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox38.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.TextBox38.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox38.Value = "DNI"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.346R), Telerik.Reporting.Drawing.Unit.Cm(1.887R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.199R), Telerik.Reporting.Drawing.Unit.Cm(1.099R))
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox35.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.TextBox35.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox35.Value = "Aclaración"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.516R), Telerik.Reporting.Drawing.Unit.Cm(2.988R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.717R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox39.Style.Font.Underline = False
        Me.TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.099R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "RECIBI / RETIRE CONFORME"
        '
        'PiePagina
        '
        Me.PiePagina.CanGrow = False
        Me.PiePagina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.199R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.PiePagina.Name = "PiePagina"
        Me.PiePagina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.647R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.PiePagina.Style.Font.Bold = False
        Me.PiePagina.Style.Font.Italic = False
        Me.PiePagina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.PiePagina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.PiePagina.Value = "= ""Página "" + PageNumber + "" de "" + PageCount"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.599R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PiePagina})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.3R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFacCopia, Me.pnlCabecera, Me.pnlFechas, Me.pnlCliente})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'rptFacturaElectronica
        '
        Me.Filters.Add(New Telerik.Reporting.Filter("=idCopia", Telerik.Reporting.FilterOperator.In, "=parameters.parCopias.Value"))
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.PageFooterSection1, Me.PageHeaderSection1})
        Me.Name = "rptFacturaElectronica"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter1.AutoRefresh = True
        reportParameter1.MultiValue = True
        reportParameter1.Name = "parCopias"
        reportParameter1.Text = "Imprimir"
        reportParameter1.Visible = True
        Me.ReportParameters.Add(reportParameter1)
        Me.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.002R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
