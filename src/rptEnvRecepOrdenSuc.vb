Option Compare Text

Imports System.ComponentModel
Imports modEntities
Imports System.Linq
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones

''' <summary>
''' Service delivery note for one voucher number, with a tear-off stub on the right that repeats its
''' number, branches, logo and print time.
''' </summary>
Public Class rptEnvRecepOrdenSuc
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Lays out a service delivery note whose main body sits left of about 14.6 cm, with a stub to
    ''' the right set apart by the dashed vertical lines Shape8, Shape4 and Shape5.
    ''' InitializeComponent only builds the layout. CargarDatos fills the header from one order
    ''' line's history, then loads every line with the same state, voucher and branch. It then
    ''' fetches their orders, sets the cantPiezas parameter and binds the crosstab. CargarDatos
    ''' reads ClsVariablesSesion.Instancia, so the session must be assigned before it runs.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Holds the route text, which stays blank when no earlier line of the order is found.
    ''' </summary>
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Rows group by orden_id and show nro_orden, fecha_trabajo and v_Productos, and a last row
    ''' counts distinct orders and adds cantPiezas. The column grouping is the constant
    ''' 'ColumnGroup', so each row gets a single column instance, whose body cells repeat nro_orden
    ''' and fecha_trabajo for the stub.
    ''' </summary>
    Friend WithEvents ctbOrdenTrabajos As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion2 As Telerik.Reporting.TextBox
    Friend WithEvents picLogoEmpresa2 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents Shape8 As Telerik.Reporting.Shape
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape7 As Telerik.Reporting.Shape
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Shape9 As Telerik.Reporting.Shape
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents Shape4 As Telerik.Reporting.Shape
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitulo2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents Shape5 As Telerik.Reporting.Shape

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
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Shape9 = New Telerik.Reporting.Shape()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtFechas = New Telerik.Reporting.TextBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtImpresion2 = New Telerik.Reporting.TextBox()
        Me.picLogoEmpresa2 = New Telerik.Reporting.PictureBox()
        Me.Shape8 = New Telerik.Reporting.Shape()
        Me.txtTitulo2 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbOrdenTrabajos = New Telerik.Reporting.Crosstab()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.Shape5 = New Telerik.Reporting.Shape()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0264580249786377R), Telerik.Reporting.Drawing.Unit.Cm(0.099999986588954926R))
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape9
        '
        Me.Shape9.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.32009506225586R), Telerik.Reporting.Drawing.Unit.Cm(2.6001996994018555R))
        Me.Shape9.Name = "Shape4"
        Me.Shape9.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.27354177832603455R), Telerik.Reporting.Drawing.Unit.Cm(0.099999986588954926R))
        Me.Shape9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Shape9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.Shape9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Shape9.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        Me.Shape9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Shape9.StyleName = ""
        '
        'TextBox21
        '
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.099999979138374329R))
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = ""
        '
        'TextBox22
        '
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.099999979138374329R))
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.24416446685791R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = ""
        Me.TextBox9.Value = "=v_Productos"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:d}"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "=fecha_trabajo"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3700003623962402R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=nro_orden"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.614165306091309R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = ""
        Me.TextBox11.Value = "=""# "" + CountDistinct(orden_id) + "" Composturas   # "" + Parameters.cantPiezas.V" & _
    "alue + "" Piezas"""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFechas, Me.txtTitulo, Me.picLogoEmpresa, Me.txtImpresion, Me.txtImpresion2, Me.picLogoEmpresa2, Me.Shape8, Me.txtTitulo2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtFechas
        '
        Me.txtFechas.Format = ""
        Me.txtFechas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.txtFechas.Name = "txtFechas"
        Me.txtFechas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4793815612792969R), Telerik.Reporting.Drawing.Unit.Cm(1.2997006177902222R))
        Me.txtFechas.Style.Font.Bold = True
        Me.txtFechas.Style.Font.Italic = True
        Me.txtFechas.Style.Font.Name = "Courier New"
        Me.txtFechas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFechas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFechas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFechas.Value = ""
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4793815612792969R), Telerik.Reporting.Drawing.Unit.Cm(1.9998002052307129R))
        Me.txtTitulo.Style.Font.Bold = False
        Me.txtTitulo.Style.Font.Italic = True
        Me.txtTitulo.Style.Font.Name = "Courier New"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "Remito de Servicio"
        '
        'picLogoEmpresa
        '
        Me.picLogoEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.picLogoEmpresa.Name = "picLogoEmpresa"
        Me.picLogoEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R))
        Me.picLogoEmpresa.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.picLogoEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.picLogoEmpresa.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.picLogoEmpresa.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.9327859878540039R), Telerik.Reporting.Drawing.Unit.Cm(9.99212206806987E-05R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.6873078346252441R), Telerik.Reporting.Drawing.Unit.Cm(0.39990007877349854R))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtImpresion2
        '
        Me.txtImpresion2.Format = "{0:g}"
        Me.txtImpresion2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.920093536376953R), Telerik.Reporting.Drawing.Unit.Cm(9.99212206806987E-05R))
        Me.txtImpresion2.Name = "txtImpresion2"
        Me.txtImpresion2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0799059867858887R), Telerik.Reporting.Drawing.Unit.Cm(0.39990007877349854R))
        Me.txtImpresion2.Style.Font.Bold = True
        Me.txtImpresion2.Style.Font.Italic = True
        Me.txtImpresion2.Style.Font.Name = "Courier New"
        Me.txtImpresion2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtImpresion2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion2.Value = ""
        '
        'picLogoEmpresa2
        '
        Me.picLogoEmpresa2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.920093536376953R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.picLogoEmpresa2.Name = "picLogoEmpresa2"
        Me.picLogoEmpresa2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.079805850982666R), Telerik.Reporting.Drawing.Unit.Cm(1.8004006147384644R))
        Me.picLogoEmpresa2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.picLogoEmpresa2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.picLogoEmpresa2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.picLogoEmpresa2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.picLogoEmpresa2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.picLogoEmpresa2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        '
        'Shape8
        '
        Me.Shape8.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.620092391967773R), Telerik.Reporting.Drawing.Unit.Cm(0.00010002215276472271R))
        Me.Shape8.Name = "Shape4"
        Me.Shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(3.6996002197265625R))
        Me.Shape8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Shape8.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.Shape8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Shape8.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        Me.Shape8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Shape8.StyleName = ""
        '
        'txtTitulo2
        '
        Me.txtTitulo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.920291900634766R), Telerik.Reporting.Drawing.Unit.Cm(2.2006008625030518R))
        Me.txtTitulo2.Name = "txtTitulo2"
        Me.txtTitulo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9998025894165039R), Telerik.Reporting.Drawing.Unit.Cm(1.4990994930267334R))
        Me.txtTitulo2.Style.Font.Bold = False
        Me.txtTitulo2.Style.Font.Italic = True
        Me.txtTitulo2.Style.Font.Name = "Courier New"
        Me.txtTitulo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitulo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo2.Value = "Recepción Servicio"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5162417888641357R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbOrdenTrabajos, Me.TextBox24, Me.Shape1, Me.Shape2, Me.TextBox25, Me.Shape4})
        Me.detail.Name = "detail"
        '
        'ctbOrdenTrabajos
        '
        Me.ctbOrdenTrabajos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0264580249786377R)))
        Me.ctbOrdenTrabajos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.27354177832603455R)))
        Me.ctbOrdenTrabajos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R)))
        Me.ctbOrdenTrabajos.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999996423721313R)))
        Me.ctbOrdenTrabajos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R)))
        Me.ctbOrdenTrabajos.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbOrdenTrabajos.Body.SetCellContent(0, 0, Me.TextBox10)
        Me.ctbOrdenTrabajos.Body.SetCellContent(1, 0, Me.TextBox13)
        Me.ctbOrdenTrabajos.Body.SetCellContent(0, 2, Me.TextBox12)
        Me.ctbOrdenTrabajos.Body.SetCellContent(0, 3, Me.TextBox17)
        Me.ctbOrdenTrabajos.Body.SetCellContent(1, 2, Me.TextBox16, 1, 2)
        Me.ctbOrdenTrabajos.Body.SetCellContent(0, 1, Me.Shape3)
        Me.ctbOrdenTrabajos.Body.SetCellContent(1, 1, Me.Shape7)
        TableGroup3.Name = "Group3"
        TableGroup2.ChildGroups.Add(TableGroup3)
        TableGroup2.Name = "Group7"
        TableGroup2.ReportItem = Me.TextBox3
        TableGroup5.Name = "Group6"
        TableGroup4.ChildGroups.Add(TableGroup5)
        TableGroup4.Name = "Group8"
        TableGroup4.ReportItem = Me.Shape9
        TableGroup7.Name = "Group4"
        TableGroup6.ChildGroups.Add(TableGroup7)
        TableGroup6.Name = "Group9"
        TableGroup6.ReportItem = Me.TextBox21
        TableGroup9.Name = "Group5"
        TableGroup8.ChildGroups.Add(TableGroup9)
        TableGroup8.Name = "Group10"
        TableGroup8.ReportItem = Me.TextBox22
        TableGroup1.ChildGroups.Add(TableGroup2)
        TableGroup1.ChildGroups.Add(TableGroup4)
        TableGroup1.ChildGroups.Add(TableGroup6)
        TableGroup1.ChildGroups.Add(TableGroup8)
        TableGroup1.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("='ColumnGroup'")})
        TableGroup1.Name = "ColumnGroup"
        Me.ctbOrdenTrabajos.ColumnGroups.Add(TableGroup1)
        Me.ctbOrdenTrabajos.Corner.SetCellContent(0, 0, Me.TextBox1)
        Me.ctbOrdenTrabajos.Corner.SetCellContent(0, 2, Me.TextBox6)
        Me.ctbOrdenTrabajos.Corner.SetCellContent(0, 1, Me.TextBox28)
        Me.ctbOrdenTrabajos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox13, Me.TextBox12, Me.TextBox17, Me.TextBox16, Me.Shape3, Me.Shape7, Me.TextBox3, Me.Shape9, Me.TextBox21, Me.TextBox22, Me.TextBox1, Me.TextBox6, Me.TextBox28, Me.TextBox4, Me.TextBox9, Me.TextBox11, Me.TextBox23})
        Me.ctbOrdenTrabajos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.99212206806987E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.ctbOrdenTrabajos.Name = "ctbOrdenTrabajos"
        TableGroup12.Name = "Group1"
        TableGroup12.ReportItem = Me.TextBox9
        TableGroup11.ChildGroups.Add(TableGroup12)
        TableGroup11.Name = "Group11"
        TableGroup11.ReportItem = Me.TextBox23
        TableGroup10.ChildGroups.Add(TableGroup11)
        TableGroup10.Groupings.AddRange(New Telerik.Reporting.Grouping() {New Telerik.Reporting.Grouping("=orden_id")})
        TableGroup10.Name = "RowGroup"
        TableGroup10.ReportItem = Me.TextBox4
        TableGroup13.Name = "Group2"
        TableGroup13.ReportItem = Me.TextBox11
        Me.ctbOrdenTrabajos.RowGroups.Add(TableGroup10)
        Me.ctbOrdenTrabajos.RowGroups.Add(TableGroup13)
        Me.ctbOrdenTrabajos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.914161682128906R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0264580249786377R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.TextBox10.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = ""
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:C2}"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0264580249786377R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = ""
        '
        'TextBox12
        '
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.TextBox12.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.StyleName = ""
        Me.TextBox12.Value = "=nro_orden"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:d}"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.TextBox17.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.StyleName = ""
        Me.TextBox17.Value = "=fecha_trabajo"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "=""# "" + Parameters.cantPiezas.Value + "" Piezas"""
        '
        'Shape3
        '
        Me.Shape3.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.7000007629394531R), Telerik.Reporting.Drawing.Unit.Cm(2.1001999378204346R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.27354177832603455R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.Shape3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Shape3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Shape3.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        Me.Shape3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Shape3.StyleName = ""
        '
        'Shape7
        '
        Me.Shape7.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.320094108581543R), Telerik.Reporting.Drawing.Unit.Cm(2.2001998424530029R))
        Me.Shape7.Name = "Shape4"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.27354177832603455R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Shape7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Shape7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.Shape7.Style.Font.Bold = True
        Me.Shape7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Shape7.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        Me.Shape7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Shape7.StyleName = ""
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3700001239776611R), Telerik.Reporting.Drawing.Unit.Cm(0.099999979138374329R))
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.24416446685791R), Telerik.Reporting.Drawing.Unit.Cm(0.099999979138374329R))
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = ""
        Me.TextBox6.Value = ""
        '
        'TextBox28
        '
        Me.TextBox28.Format = "{0:d}"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.099999979138374329R))
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.StyleName = ""
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.99212206806987E-05R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999001026153564R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Value = "Conforme:"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5001999139785767R), Telerik.Reporting.Drawing.Unit.Cm(2.2160420417785645R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9000005722045898R), Telerik.Reporting.Drawing.Unit.Cm(0.27374821901321411R))
        Me.Shape1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.920093536376953R), Telerik.Reporting.Drawing.Unit.Cm(1.986667275428772R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0000009536743164R), Telerik.Reporting.Drawing.Unit.Cm(0.18988949060440063R))
        Me.Shape2.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.27333641052246R), Telerik.Reporting.Drawing.Unit.Cm(2.2160420417785645R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.3001998960971832R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox25.Value = "Conforme"
        '
        'Shape4
        '
        Me.Shape4.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.640724182128906R), Telerik.Reporting.Drawing.Unit.Cm(0.99999988079071045R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.27936816215515137R), Telerik.Reporting.Drawing.Unit.Cm(1.5162415504455566R))
        Me.Shape4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Shape4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.Shape4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Shape4.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        Me.Shape4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Shape4.StyleName = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox29, Me.TextBox20, Me.Shape5})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.620094299316406R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox29.Value = "= ""Página : ""  + PageNumber + "" de "" + PageCount"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.920291900634766R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9998025894165039R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox20.Value = "= PageNumber + "" de "" + PageCount"
        '
        'Shape5
        '
        Me.Shape5.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.640724182128906R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.27936816215515137R), Telerik.Reporting.Drawing.Unit.Cm(0.49980011582374573R))
        Me.Shape5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Shape5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.20000000298023224R)
        Me.Shape5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Shape5.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dashed
        Me.Shape5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Shape5.StyleName = ""
        '
        'rptEnvRecepOrdenSuc
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = Telerik.Reporting.Drawing.Unit.Mm(10.0R)
        Me.PageSettings.Margins.Left = Telerik.Reporting.Drawing.Unit.Mm(10.0R)
        Me.PageSettings.Margins.Right = Telerik.Reporting.Drawing.Unit.Mm(10.0R)
        Me.PageSettings.Margins.Top = Telerik.Reporting.Drawing.Unit.Mm(10.0R)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.Name = "cantPiezas"
        ReportParameter1.Type = Telerik.Reporting.ReportParameterType.[Integer]
        Me.ReportParameters.Add(ReportParameter1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Builds the layout only; nothing is bound until CargarDatos runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Sub New(ClsVarSes As ClsVariablesSesion)
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' CargarDatos reads the session through this shared instance, so the parameterless
        ' constructor relies on it being set beforehand.
        ClsVariablesSesion.Instancia = ClsVarSes
    End Sub

    ''' <summary>
    ''' Needs ordenLinea.Orden with its lst_OrdenLinea and each line's Sucursal loaded, since both
    ''' are read without checks.
    ''' </summary>
    Public Sub CargarDatos(ordenLinea As orden_linea)
        ' The stub shows the same image object as the main header, so the branch logo bytes are
        ' converted only once.
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        picLogoEmpresa2.Value = picLogoEmpresa.Value
        ' Read once so the note and the stub show the same print time.
        Dim horaImpresion = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & horaImpresion.ToShortDateString & " " & horaImpresion.ToShortTimeString
        txtImpresion2.Value = horaImpresion.ToShortDateString & " " & horaImpresion.ToShortTimeString

        Dim lstOrdCiu As New List(Of orden_linea)
        Dim lisOrdenes As New List(Of orden)
        ' The order's full line history, searched to find which branch the current line came from.
        Dim lstOrdLineas = ordenLinea.Orden.lst_OrdenLinea
        ' Strict less-than, so a line with the same timestamp as this one is never taken as the
        ' previous one.
        Dim ordLineaAnt = (From x In lstOrdLineas Order By x.fechahora).ToList.FindLast(Function(x) x.fechahora < ordenLinea.fechahora)
        ' The stub title starts with the voucher number, and the route is appended after its line
        ' break below.
        txtTitulo.Value = "Remito de Servicio" & vbCrLf &
                          "Nro " & ordenLinea.nro_comprobante
        txtTitulo2.Value = "Remito Nro " & ordenLinea.nro_comprobante & vbCrLf


        ' For example, with lines at 10:00 in branch A and 11:00 in branch B, printing an 11:00
        ' line marked ENVIADA gives "Envío de A a B". A RECIBIDA line at 12:00 in B skips the
        ' 11:00 line and reads "Recibido de A en B". Any other state, or a line with no earlier
        ' one, leaves the route text blank.
        If ordLineaAnt IsNot Nothing Then
            ' Option Compare Text makes these state comparisons case-insensitive.
            If ordenLinea.estado = "ENVIADA" Then
                txtFechas.Value = "Envío de " & ordLineaAnt.Sucursal.nombre & " a " & ordenLinea.Sucursal.nombre
                txtTitulo2.Value &= "Envío de " & ordLineaAnt.Sucursal.nombre & " a " & ordenLinea.Sucursal.nombre
            ElseIf ordenLinea.estado = "RECIBIDA" Then
                ' For a receipt the origin is taken one line further back. If no such line exists,
                ' the route text is left blank.
                ordLineaAnt = (From x In ordenLinea.Orden.lst_OrdenLinea Order By x.fechahora).ToList.FindLast(Function(x) x.fechahora < ordLineaAnt.fechahora)
                If ordLineaAnt IsNot Nothing Then
                    txtFechas.Value = "Recibido de " & ordLineaAnt.Sucursal.nombre & " en " & ordenLinea.Sucursal.nombre
                    txtTitulo2.Value &= "Recibido de " & ordLineaAnt.Sucursal.nombre & " en " & ordenLinea.Sucursal.nombre
                End If
            End If
        End If
        ' Every line sharing this line's state, voucher and branch is loaded, so the note lists
        ' all orders under the voucher and not just the one passed in.
        lstOrdCiu = orden_linea.FillListByEstadoComprobante(ClsVariablesSesion.Instancia.getConn, ordenLinea.estado, ordenLinea.nro_comprobante, 0, ordenLinea.sucursal_id)
        ' Distinct so each order is fetched only once even when several of its lines share the
        ' voucher.
        lisOrdenes = orden.FillListByIds((From x In lstOrdCiu Select x.orden_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

        ' Must be set before rendering, since the totals text boxes read it. For example, orders
        ' with 3 and 1 "PRODUCTO_STK" items give 4.
        Me.ReportParameters("cantPiezas").Value = (From x In lisOrdenes Select (From y In x.lst_OrdenProducto_stk Where y.tipo = "PRODUCTO_STK").ToList.Count).Sum
        ' Inner join, so lines whose order was not loaded are dropped. The crosstab groups rows by
        ' orden_id.
        ctbOrdenTrabajos.DataSource = (From ol In lstOrdCiu
                                       Join o In lisOrdenes
                                       On ol.orden_id Equals o.id
                                       Select New With {.orden_id = ol.orden_id, .nro_orden = o.nro_orden, .v_Productos = o.v_Productos, .fecha_ingreso = ol.fechahora, .fecha_compromiso = o.fecha_compromiso, .fecha_trabajo = o.fecha_trabajo}).ToList
    End Sub

End Class
