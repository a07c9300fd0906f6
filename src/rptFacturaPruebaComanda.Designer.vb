Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Class rptFacturaPruebaComanda
    Inherits Telerik.Reporting.Report

    'Required by the Telerik Reporting Designer
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtNombEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents txtDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtSubTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefonoEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents txtNroPV As Telerik.Reporting.TextBox
    Friend WithEvents txtTipoPago As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaFactura As Telerik.Reporting.TextBox
    Friend WithEvents txtFacTipo As Telerik.Reporting.TextBox
    Friend WithEvents txtCliApeYNom As Telerik.Reporting.TextBox
    Friend WithEvents txtCliCuit As Telerik.Reporting.TextBox
    Friend WithEvents txtDireccCliente As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtNombreEmpresa As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.txtNombEmpresa = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLineas = New Telerik.Reporting.Crosstab()
        Me.txtDescripcion = New Telerik.Reporting.TextBox()
        Me.txtSubTotal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.txtTotalFactura = New Telerik.Reporting.TextBox()
        Me.txtTipoPago = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtDireccEmpresa = New Telerik.Reporting.TextBox()
        Me.txtTelefonoEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNroPV = New Telerik.Reporting.TextBox()
        Me.txtFechaFactura = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtFacTipo = New Telerik.Reporting.TextBox()
        Me.txtCliApeYNom = New Telerik.Reporting.TextBox()
        Me.txtCliCuit = New Telerik.Reporting.TextBox()
        Me.txtDireccCliente = New Telerik.Reporting.TextBox()
        Me.txtNombreEmpresa = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'txtNombEmpresa
        '
        Me.txtNombEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.119R))
        Me.txtNombEmpresa.Name = "txtNombEmpresa"
        Me.txtNombEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtNombEmpresa.Style.Font.Bold = True
        Me.txtNombEmpresa.Style.Font.Italic = False
        Me.txtNombEmpresa.Style.Font.Name = "Lucida Fax"
        Me.txtNombEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.txtNombEmpresa.Style.Font.Underline = False
        Me.txtNombEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNombEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNombEmpresa.Style.Visible = True
        Me.txtNombEmpresa.Value = "Proforma"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLineas})
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Courier New"
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'ctbLineas
        '
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.938R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.895R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.523R)))
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.txtDescripcion)
        Me.ctbLineas.Body.SetCellContent(0, 1, Me.txtSubTotal)
        tableGroup3.Name = "Group3"
        group1.ChildGroups.Add(tableGroup3)
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox2
        tableGroup5.Name = "Group4"
        group2.ChildGroups.Add(tableGroup5)
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox6
        tableGroup2.ChildGroups.Add(group1)
        tableGroup2.ChildGroups.Add(group2)
        tableGroup2.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup2.Name = "ColumnGroup"
        Me.ctbLineas.ColumnGroups.Add(tableGroup2)
        Me.ctbLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDescripcion, Me.txtSubTotal, Me.TextBox2, Me.TextBox6})
        Me.ctbLineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ctbLineas.Name = "ctbLineas"
        tableGroup1.Name = "RowGroup"
        tableGroup4.ChildGroups.Add(tableGroup1)
        tableGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=factura_linea_id"))
        tableGroup4.Name = "LineaFact"
        tableGroup4.Sortings.Add(New Telerik.Reporting.Sorting("=descripcion", Telerik.Reporting.SortDirection.Asc))
        Me.ctbLineas.RowGroups.Add(tableGroup4)
        Me.ctbLineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.833R), Telerik.Reporting.Drawing.Unit.Cm(0.788R))
        Me.ctbLineas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.ctbLineas.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ctbLineas.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ctbLineas.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.ctbLineas.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.1R)
        Me.ctbLineas.Style.Font.Name = "Arial"
        Me.ctbLineas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.938R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.txtDescripcion.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcion.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDescripcion.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtDescripcion.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.1R)
        Me.txtDescripcion.Style.Font.Name = "Lucida Fax"
        Me.txtDescripcion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDescripcion.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDescripcion.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtDescripcion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtDescripcion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtDescripcion.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcion.StyleName = ""
        Me.txtDescripcion.Value = "=vDescLinea"
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Format = "{0:N2}"
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.895R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.txtSubTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubTotal.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubTotal.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSubTotal.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtSubTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.1R)
        Me.txtSubTotal.Style.Font.Bold = True
        Me.txtSubTotal.Style.Font.Name = "Lucida Fax"
        Me.txtSubTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSubTotal.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.txtSubTotal.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtSubTotal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.05R)
        Me.txtSubTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtSubTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSubTotal.StyleName = ""
        Me.txtSubTotal.Value = "=sum(v_Subtotal)"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.812R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtTotal, Me.txtTotalFactura, Me.txtTipoPago, Me.TextBox4})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox5
        '
        Me.TextBox5.Format = ""
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.491R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.219R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Italic = False
        Me.TextBox5.Style.Font.Name = "Lucida Fax"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Style.Visible = True
        Me.TextBox5.Value = "TIPO PAGO"
        '
        'txtTotal
        '
        Me.txtTotal.Format = ""
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.069R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.219R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Italic = False
        Me.txtTotal.Style.Font.Name = "Lucida Fax"
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTotal.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Value = "TOTAL"
        '
        'txtTotalFactura
        '
        Me.txtTotalFactura.Format = "{0:C2}"
        Me.txtTotalFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.219R), Telerik.Reporting.Drawing.Unit.Cm(0.072R))
        Me.txtTotalFactura.Name = "txtTotalFactura"
        Me.txtTotalFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.621R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTotalFactura.Style.Font.Bold = True
        Me.txtTotalFactura.Style.Font.Italic = False
        Me.txtTotalFactura.Style.Font.Name = "Lucida Fax"
        Me.txtTotalFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTotalFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTotalFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalFactura.Value = ""
        '
        'txtTipoPago
        '
        Me.txtTipoPago.Format = "{0:C2}"
        Me.txtTipoPago.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.219R), Telerik.Reporting.Drawing.Unit.Cm(0.491R))
        Me.txtTipoPago.Name = "txtTipoPago"
        Me.txtTipoPago.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.621R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTipoPago.Style.Font.Bold = True
        Me.txtTipoPago.Style.Font.Italic = False
        Me.txtTipoPago.Style.Font.Name = "Lucida Fax"
        Me.txtTipoPago.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTipoPago.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTipoPago.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTipoPago.Value = ""
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.841R), Telerik.Reporting.Drawing.Unit.Cm(0.312R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Italic = False
        Me.TextBox4.Style.Font.Name = "Lucida Fax"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "No válido como factura"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.4R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNombEmpresa, Me.txtDireccEmpresa, Me.txtTelefonoEmpresa, Me.txtNroPV, Me.txtFechaFactura, Me.TextBox12, Me.txtFacTipo, Me.txtCliApeYNom, Me.txtCliCuit, Me.txtDireccCliente, Me.txtNombreEmpresa})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtDireccEmpresa
        '
        Me.txtDireccEmpresa.Format = ""
        Me.txtDireccEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.52R))
        Me.txtDireccEmpresa.Name = "txtDireccEmpresa"
        Me.txtDireccEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtDireccEmpresa.Style.Font.Bold = False
        Me.txtDireccEmpresa.Style.Font.Italic = False
        Me.txtDireccEmpresa.Style.Font.Name = "Lucida Fax"
        Me.txtDireccEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDireccEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDireccEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDireccEmpresa.Value = "DIRECCION EMPRESA"
        '
        'txtTelefonoEmpresa
        '
        Me.txtTelefonoEmpresa.Format = ""
        Me.txtTelefonoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.92R))
        Me.txtTelefonoEmpresa.Name = "txtTelefonoEmpresa"
        Me.txtTelefonoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtTelefonoEmpresa.Style.Font.Bold = False
        Me.txtTelefonoEmpresa.Style.Font.Italic = False
        Me.txtTelefonoEmpresa.Style.Font.Name = "Lucida Fax"
        Me.txtTelefonoEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelefonoEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTelefonoEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefonoEmpresa.Style.Visible = True
        Me.txtTelefonoEmpresa.Value = "TEL.: (0000)555000"
        '
        'txtNroPV
        '
        Me.txtNroPV.Format = ""
        Me.txtNroPV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.719R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.txtNroPV.Name = "txtNroPV"
        Me.txtNroPV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtNroPV.Style.Font.Bold = False
        Me.txtNroPV.Style.Font.Italic = False
        Me.txtNroPV.Style.Font.Name = "Lucida Fax"
        Me.txtNroPV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNroPV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtNroPV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtNroPV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroPV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroPV.Value = "0000-00000000"
        '
        'txtFechaFactura
        '
        Me.txtFechaFactura.Format = ""
        Me.txtFechaFactura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.txtFechaFactura.Name = "txtFechaFactura"
        Me.txtFechaFactura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.24R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtFechaFactura.Style.Font.Bold = False
        Me.txtFechaFactura.Style.Font.Italic = False
        Me.txtFechaFactura.Style.Font.Name = "Lucida Fax"
        Me.txtFechaFactura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtFechaFactura.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtFechaFactura.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFechaFactura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaFactura.Value = "Fecha Factura"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Italic = False
        Me.TextBox12.Style.Font.Name = "Lucida Fax"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Nro:"
        '
        'txtFacTipo
        '
        Me.txtFacTipo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(2.369R))
        Me.txtFacTipo.Name = "txtFacTipo"
        Me.txtFacTipo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.txtFacTipo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFacTipo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtFacTipo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtFacTipo.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFacTipo.Style.Font.Bold = False
        Me.txtFacTipo.Style.Font.Italic = False
        Me.txtFacTipo.Style.Font.Name = "Lucida Fax"
        Me.txtFacTipo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.txtFacTipo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFacTipo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFacTipo.Value = "Tipo"
        '
        'txtCliApeYNom
        '
        Me.txtCliApeYNom.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.txtCliApeYNom.Name = "txtCliApeYNom"
        Me.txtCliApeYNom.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.312R))
        Me.txtCliApeYNom.Style.Font.Bold = False
        Me.txtCliApeYNom.Style.Font.Italic = False
        Me.txtCliApeYNom.Style.Font.Name = "Lucida Fax"
        Me.txtCliApeYNom.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCliApeYNom.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCliApeYNom.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliApeYNom.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliApeYNom.Value = "Apellido y Nombre Cliente"
        '
        'txtCliCuit
        '
        Me.txtCliCuit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(3.606R))
        Me.txtCliCuit.Name = "txtCliCuit"
        Me.txtCliCuit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.24R), Telerik.Reporting.Drawing.Unit.Cm(0.312R))
        Me.txtCliCuit.Style.Font.Bold = False
        Me.txtCliCuit.Style.Font.Italic = False
        Me.txtCliCuit.Style.Font.Name = "Lucida Fax"
        Me.txtCliCuit.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCliCuit.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtCliCuit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCliCuit.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCliCuit.Value = "Cuit/Dni Cliente"
        '
        'txtDireccCliente
        '
        Me.txtDireccCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.918R))
        Me.txtDireccCliente.Name = "txtDireccCliente"
        Me.txtDireccCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.84R), Telerik.Reporting.Drawing.Unit.Cm(0.312R))
        Me.txtDireccCliente.Style.Font.Bold = False
        Me.txtDireccCliente.Style.Font.Italic = False
        Me.txtDireccCliente.Style.Font.Name = "Lucida Fax"
        Me.txtDireccCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtDireccCliente.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.txtDireccCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDireccCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDireccCliente.Value = "Domicilio Cliente"
        '
        'txtNombreEmpresa
        '
        Me.txtNombreEmpresa.Format = ""
        Me.txtNombreEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.119R))
        Me.txtNombreEmpresa.Name = "txtNombreEmpresa"
        Me.txtNombreEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNombreEmpresa.Style.Font.Bold = False
        Me.txtNombreEmpresa.Style.Font.Italic = False
        Me.txtNombreEmpresa.Style.Font.Name = "Lucida Fax"
        Me.txtNombreEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNombreEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNombreEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNombreEmpresa.Style.Visible = True
        Me.txtNombreEmpresa.Value = "NOMBRE EMPRESA"
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.938R), Telerik.Reporting.Drawing.Unit.Cm(0.265R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Lucida Fax"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = ""
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.895R), Telerik.Reporting.Drawing.Unit.Cm(0.265R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Lucida Fax"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        '
        'rptFacturaPruebaComanda
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptGenerico"
        Me.PageSettings.ContinuousPaper = True
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(79.0R), Telerik.Reporting.Drawing.Unit.Mm(297.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(7.9R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
