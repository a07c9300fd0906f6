Option Compare Text

Imports System.Drawing
Imports modEntities
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Delivery-note ticket for 79 mm paper with zero margins. The 7.3 cm report width has to stay
''' within the paper width.
''' </summary>
Public Class rptRemitoInternoComanda
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds and fills a printed internal delivery note. The header holds the note number, date,
    ''' origin and destination branch blocks and remarks, the detail crosstab lists products, and
    ''' the footer holds signature fields and the total quantity. After the constructor lays out
    ''' every item, the caller must call CargarDatos. CargarDatos fills the header text, uses
    ''' CargarRelaciones to attach product and stock objects to each line, then binds the product
    ''' rows to the crosstab. AgregarLinea joins each branch's fields into one multi-line string.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents tbxLabelNumRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtNroRemito As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelFechaRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents lblSucOrigen As Telerik.Reporting.TextBox
    Friend WithEvents txtSucOrigen As Telerik.Reporting.TextBox
    Friend WithEvents lblSucDestino As Telerik.Reporting.TextBox
    Friend WithEvents txtSucDestino As Telerik.Reporting.TextBox
    Friend WithEvents ctbProductos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents txtDescripcionProd1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents tbxTotalProductos As Telerik.Reporting.TextBox
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txtInterno As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Holds the description cell's width, which is 4.7 cm as laid out. CargarDatos sets it from
    ''' txtDescripcionProd1.
    ''' </summary>
    Dim anchoColDescripcion1 As Unit

    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbProductos = New Telerik.Reporting.Crosstab()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtDescripcionProd1 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.tbxTotalProductos = New Telerik.Reporting.TextBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.tbxLabelNumRemito = New Telerik.Reporting.TextBox()
        Me.txtNroRemito = New Telerik.Reporting.TextBox()
        Me.tbxLabelFechaRemito = New Telerik.Reporting.TextBox()
        Me.txtFechaRemito = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.lblSucOrigen = New Telerik.Reporting.TextBox()
        Me.txtSucOrigen = New Telerik.Reporting.TextBox()
        Me.lblSucDestino = New Telerik.Reporting.TextBox()
        Me.txtSucDestino = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtInterno = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "#"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "Cod. Barra"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.441R))
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.StyleName = ""
        Me.TextBox25.Value = "Producto"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbProductos})
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Courier New"
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'ctbProductos
        '
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9R)))
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5R)))
        Me.ctbProductos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.7R)))
        Me.ctbProductos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.429R)))
        Me.ctbProductos.Body.SetCellContent(0, 0, Me.TextBox18)
        Me.ctbProductos.Body.SetCellContent(0, 1, Me.TextBox21)
        Me.ctbProductos.Body.SetCellContent(0, 2, Me.txtDescripcionProd1)
        TableGroup3.Name = "Group1"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "Group5"
        TableGroup2.ReportItem = Me.TextBox19
        TableGroup5.Name = "Group2"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group6"
        TableGroup4.ReportItem = Me.TextBox24
        TableGroup7.Name = "Group3"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group7"
        TableGroup6.ReportItem = Me.TextBox25
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.ChildGroups.Add(TableGroup6)
        TableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        TableGroup1.Name = "ColumnGroup"
        Me.ctbProductos.ColumnGroups.Add(TableGroup1)
        Me.ctbProductos.Corner.SetCellContent(0, 0, Me.TextBox17)
        Me.ctbProductos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox18, Me.TextBox21, Me.txtDescripcionProd1, Me.TextBox19, Me.TextBox24, Me.TextBox25})
        Me.ctbProductos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.ctbProductos.Name = "ctbProductos"
        TableGroup8.Groupings.Add(New Telerik.Reporting.Grouping("=producto_id"))
        TableGroup8.Name = "RowGroup"
        Me.ctbProductos.RowGroups.Add(TableGroup8)
        Me.ctbProductos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.87R))
        Me.ctbProductos.Style.Font.Name = "Arial"
        Me.ctbProductos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.429R))
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "=sum(cantidad)"
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.429R))
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox21.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        Me.TextBox21.Value = "=codBar"
        '
        'txtDescripcionProd1
        '
        Me.txtDescripcionProd1.Name = "txtDescripcionProd1"
        Me.txtDescripcionProd1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.429R))
        Me.txtDescripcionProd1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtDescripcionProd1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDescripcionProd1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.03R)
        Me.txtDescripcionProd1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDescripcionProd1.StyleName = ""
        Me.txtDescripcionProd1.Value = "=descripcion"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.009R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.tbxTotalProductos})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.834R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Ape. y Nomb.: "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.235R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.799R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "DNI: "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Value = "Firma - Recibi Conforme "
        '
        'tbxTotalProductos
        '
        Me.tbxTotalProductos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.tbxTotalProductos.Name = "tbxTotalProductos"
        Me.tbxTotalProductos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.tbxTotalProductos.Style.Font.Bold = True
        Me.tbxTotalProductos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.tbxTotalProductos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxTotalProductos.Value = "=""Total de productos:  "" + sum(cantidad)"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.CanShrink = True
        Me.txtObservaciones.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.123R), Telerik.Reporting.Drawing.Unit.Cm(5.6R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtObservaciones.Style.Font.Bold = False
        Me.txtObservaciones.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtObservaciones.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtObservaciones.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtObservaciones.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.CanShrink = True
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.2R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxLabelNumRemito, Me.txtNroRemito, Me.tbxLabelFechaRemito, Me.txtFechaRemito, Me.txtImpresion, Me.lblSucOrigen, Me.txtSucOrigen, Me.lblSucDestino, Me.txtSucDestino, Me.TextBox3, Me.txtInterno, Me.txtObservaciones})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'tbxLabelNumRemito
        '
        Me.tbxLabelNumRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.tbxLabelNumRemito.Name = "tbxLabelNumRemito"
        Me.tbxLabelNumRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.tbxLabelNumRemito.Style.Font.Bold = True
        Me.tbxLabelNumRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.tbxLabelNumRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxLabelNumRemito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxLabelNumRemito.Value = "Nro.:"
        '
        'txtNroRemito
        '
        Me.txtNroRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtNroRemito.Name = "txtNroRemito"
        Me.txtNroRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtNroRemito.Style.Font.Bold = False
        Me.txtNroRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txtNroRemito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtNroRemito.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtNroRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNroRemito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNroRemito.Value = ""
        '
        'tbxLabelFechaRemito
        '
        Me.tbxLabelFechaRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.tbxLabelFechaRemito.Name = "tbxLabelFechaRemito"
        Me.tbxLabelFechaRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.tbxLabelFechaRemito.Style.Font.Bold = True
        Me.tbxLabelFechaRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.tbxLabelFechaRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.tbxLabelFechaRemito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tbxLabelFechaRemito.Value = "Fecha:"
        '
        'txtFechaRemito
        '
        Me.txtFechaRemito.Format = "{0:d}"
        Me.txtFechaRemito.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.txtFechaRemito.Name = "txtFechaRemito"
        Me.txtFechaRemito.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtFechaRemito.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txtFechaRemito.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtFechaRemito.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtFechaRemito.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFechaRemito.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechaRemito.Value = ""
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:d}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.txtImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtImpresion.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtImpresion.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresion.Value = ""
        '
        'lblSucOrigen
        '
        Me.lblSucOrigen.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.lblSucOrigen.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.lblSucOrigen.Name = "lblSucOrigen"
        Me.lblSucOrigen.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblSucOrigen.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblSucOrigen.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblSucOrigen.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblSucOrigen.Style.Font.Bold = True
        Me.lblSucOrigen.Style.Font.Italic = True
        Me.lblSucOrigen.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.lblSucOrigen.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.lblSucOrigen.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblSucOrigen.Value = "Sucursal Origen"
        '
        'txtSucOrigen
        '
        Me.txtSucOrigen.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtSucOrigen.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.txtSucOrigen.Name = "txtSucOrigen"
        Me.txtSucOrigen.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtSucOrigen.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtSucOrigen.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSucOrigen.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtSucOrigen.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtSucOrigen.Value = ""
        '
        'lblSucDestino
        '
        Me.lblSucDestino.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.lblSucDestino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.1R))
        Me.lblSucDestino.Name = "lblSucDestino"
        Me.lblSucDestino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.lblSucDestino.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblSucDestino.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblSucDestino.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblSucDestino.Style.Font.Bold = True
        Me.lblSucDestino.Style.Font.Italic = True
        Me.lblSucDestino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.lblSucDestino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.lblSucDestino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblSucDestino.Value = "Sucursal Destino"
        '
        'txtSucDestino
        '
        Me.txtSucDestino.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtSucDestino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.txtSucDestino.Name = "txtSucDestino"
        Me.txtSucDestino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txtSucDestino.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtSucDestino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSucDestino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.txtSucDestino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtSucDestino.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Italic = False
        Me.TextBox3.Style.Font.Name = "Times New Roman"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Value = "R"
        '
        'txtInterno
        '
        Me.txtInterno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.txtInterno.Name = "txtInterno"
        Me.txtInterno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.388R))
        Me.txtInterno.Style.BackgroundColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.txtInterno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtInterno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtInterno.Style.Font.Bold = True
        Me.txtInterno.Style.Font.Italic = True
        Me.txtInterno.Style.Font.Name = "Times New Roman"
        Me.txtInterno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtInterno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInterno.Value = "Interno"
        '
        'rptRemitoInternoComanda
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptGenerico"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperSize = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(79.0R), Telerik.Reporting.Drawing.Unit.Mm(297.0R))
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(7.3R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Only builds the layout. Every data-bound text box stays empty until CargarDatos runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Must be called before rendering. It fills the header fields, loads the related products and
    ''' binds the product grid.
    ''' </summary>
    Public Sub CargarDatos(Remito As modEntities.remito)
        txtNroRemito.Value = Remito.num_remito
        txtFechaRemito.Value = Remito.v_fecha

        ' The text starts empty so that AgregarLinea puts no newline before the first field of
        ' each branch block.
        Dim txt As String
        txt = ""
        ' Fields of zero or one character are left out of the block.
        If Remito.Sucursal_origen.descripcion.Length > 1 Then
            AgregarLinea(txt, Remito.Sucursal_origen.descripcion)
        End If
        If Remito.Sucursal_origen.direccion.Length > 1 Then
            AgregarLinea(txt, "Dir.: " & Remito.Sucursal_origen.direccion)
        End If
        If Remito.Sucursal_origen.telefono.Length > 1 Then
            AgregarLinea(txt, "Tel.: " & Remito.Sucursal_origen.telefono)
        End If
        txtSucOrigen.Value = txt

        txt = ""
        If Remito.Sucursal_destino.descripcion.Length > 1 Then
            ' The length test is on descripcion, but the text added is v_EmpresaSucursal.
            AgregarLinea(txt, Remito.Sucursal_destino.v_EmpresaSucursal)
        End If
        If Remito.Sucursal_destino.direccion.Length > 1 Then
            AgregarLinea(txt, "Dir.: " & Remito.Sucursal_destino.direccion)
        End If
        If Remito.Sucursal_destino.telefono.Length > 1 Then
            AgregarLinea(txt, "Tel.: " & Remito.Sucursal_destino.telefono)
        End If
        txtSucDestino.Value = txt

        ' Remarks that are empty or only whitespace print nothing, and the remarks box can shrink.
        If String.IsNullOrWhiteSpace(Remito.observaciones) Then
            txtObservaciones.Value = ""
        Else
            ' For example, "Falta caja" prints as "Obs.: Falta caja".
            txtObservaciones.Value = "Obs.: " & Remito.observaciones
        End If

        ' Must run before the query below, which reads Producto and Producto_Stk on every line.
        CargarRelaciones(Remito.lst_RemitoLinea)

        ' In the projection below, producto_id and codBar come from the stock item when
        ' producto_stk_id is above 0, and otherwise from the line's own product. For example, a
        ' line with producto_stk_id 5 whose stock item has producto_id 12 is grouped under 12.
        anchoColDescripcion1 = txtDescripcionProd1.Width

        'Cargamos los datos a la grilla
        Dim lstProductos = (From rl In Remito.lst_RemitoLinea
                            Select New With {
                                .fabrica_id = rl.producto_stk_id,
                                .producto_id = If(rl.producto_stk_id > 0, rl.Producto_Stk.producto_id, rl.producto_id),
                                .cantidad = rl.cantidad,
                                .descripcion = rl.descripcion,
                                .codBar = If(rl.producto_stk_id > 0, rl.Producto_Stk.Producto.cod_bar, rl.Producto.cod_bar)
                                }).ToList

        ' The crosstab groups rows by producto_id. Several lines for the same product print as one
        ' row, and their quantities are added by sum(cantidad).
        ctbProductos.DataSource = lstProductos

    End Sub

    ''' <summary>
    ''' Loads products, stock items and calculations with one query per kind for all lines, then
    ''' links them to each line in memory.
    ''' </summary>
    Private Sub CargarRelaciones(lstRl As List(Of modEntities.remito_linea))

        'Producto_Stk
        Dim lstIds = lstRl.Select(Function(rl) rl.producto_stk_id).Distinct.ToList
        ' Distinct ids mean each stock item is requested once, even when several lines share it.
        Dim lstPS = producto_stk.FillListByIds(lstIds, ClsVariablesSesion.Instancia.getConn)

        'Producto
        lstIds = lstRl.Select(Function(rl) rl.producto_id).Distinct.ToList
        Dim lstP = producto.FillListByIds(lstIds, ClsVariablesSesion.Instancia.getConn)

        'Producto_Calculo
        lstIds = lstRl.Select(Function(rl) If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id)).Distinct.ToList
        ' For lines whose producto_id is 0 or less, this selector reads the Producto_Stk the line
        ' already holds. Those lines must therefore carry a stock object before this call.
        Dim lstPC = producto_calculo.FillListByProductoIds(lstIds, ClsVariablesSesion.Instancia.getConn)

        ' Each line's Producto, Producto_Stk and calculation lists are replaced by objects from
        ' the three lists loaded above.
        For Each rl In lstRl
            ' When producto_id is 0 or less, this reads the Producto_Stk already on the line,
            ' before the next line replaces it.
            rl.Producto = lstP.Find(Function(x) x.id = If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id))
            rl.Producto_Stk = lstPS.Find(Function(x) x.id = rl.producto_stk_id)
            ' Here rl.Producto_Stk is the stock item just found, so the fallback id comes from it
            ' and not from the earlier one. The same calculation list is attached to the stock
            ' item's product and, on the next line, to the stock item itself.
            rl.Producto_Stk.Producto.lstProductoCalculo = lstPC.FindAll(Function(x) x.producto_id = If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id))

            rl.Producto_Stk.lstProductoCalculo = lstPC.FindAll(Function(x) x.producto_id = If(rl.producto_id > 0, rl.producto_id, rl.Producto_Stk.producto_id))

        Next

    End Sub

    ''' <summary>
    ''' Joins lines with a newline and skips empty ones. For example, "" then "A" gives "A", then
    ''' "Tel.: 1" gives "A" + newline + "Tel.: 1".
    ''' </summary>
    Private Sub AgregarLinea(ByRef txt As String, nuevaLinea As String)
        ' Null or empty fields add nothing, not even a newline.
        If Not String.IsNullOrEmpty(nuevaLinea) Then
            ' A newline goes only between lines, so the result never starts or ends with one.
            If txt <> "" Then
                txt = txt + Environment.NewLine
            End If
            txt = txt + nuevaLinea
        End If
    End Sub

End Class
