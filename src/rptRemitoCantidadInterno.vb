Imports modEntities
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' Defines an A4 portrait report for an internal remito. The page header shows the remito number
''' and date, the origin and destination branch boxes, the remarks and the column titles. The detail
''' section prints one row per line item. The report footer prints the quantity total, the receiver
''' fields and the print time. CargarDatos fills the header boxes from the remito entity and binds
''' the sorted line items as DataSource, which drives both the detail rows and the footer sum.
''' </summary>
Public Class rptRemitoCantidadInterno
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Repeats once per DataSource row at 0.5 cm high, and its three boxes sit under the header
    ''' column titles at matching x positions.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Large "R" box that sits directly above txtInterno, at the same x and width, so the two read
    ''' as one badge.
    ''' </summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelNumRemito As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Starts empty and only receives the remito number in CargarDatos.
    ''' </summary>
    Friend WithEvents txtNroRemito As Telerik.Reporting.TextBox
    Friend WithEvents tbxLabelFechaRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaRemito As Telerik.Reporting.TextBox
    Friend WithEvents txtInterno As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Keeps its designer text "TextBox11" unless CargarDatos replaces or hides it.
    ''' </summary>
    Friend WithEvents txtObservaciones As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Child positions are relative to the panel: description at top, address at 0.6 cm, phone at
    ''' 1.2 cm; Panel1 uses the same layout.
    ''' </summary>
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents txtSucDestinoDireccion As Telerik.Reporting.TextBox
    Friend WithEvents txtSucDestinoTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtSucDestinoDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents txtSucOrigenDescripcion As Telerik.Reporting.TextBox
    Friend WithEvents txtSucOrigenTelefono As Telerik.Reporting.TextBox
    Friend WithEvents txtSucOrigenDireccion As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to cantidad and formatted with N2, so a quantity of 3 prints with two decimals, as
    ''' "3.00" in an invariant culture.
    ''' </summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Sums cantidad over every detail row once, at report end; lines of 2 and 3 give "Total de
    ''' productos:  5".
    ''' </summary>
    Friend WithEvents tbxTotalProductos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents txtFechaHoraImpresion As Telerik.Reporting.TextBox

    Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.tbxLabelNumRemito = New Telerik.Reporting.TextBox()
        Me.txtNroRemito = New Telerik.Reporting.TextBox()
        Me.tbxLabelFechaRemito = New Telerik.Reporting.TextBox()
        Me.txtFechaRemito = New Telerik.Reporting.TextBox()
        Me.txtInterno = New Telerik.Reporting.TextBox()
        Me.txtObservaciones = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtSucDestinoDireccion = New Telerik.Reporting.TextBox()
        Me.txtSucDestinoTelefono = New Telerik.Reporting.TextBox()
        Me.txtSucDestinoDescripcion = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txtSucOrigenDescripcion = New Telerik.Reporting.TextBox()
        Me.txtSucOrigenTelefono = New Telerik.Reporting.TextBox()
        Me.txtSucOrigenDireccion = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.tbxTotalProductos = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.txtFechaHoraImpresion = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Cm(7.699799537658691R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.tbxLabelNumRemito, Me.txtNroRemito, Me.tbxLabelFechaRemito, Me.txtFechaRemito, Me.txtInterno, Me.txtObservaciones, Me.TextBox4, Me.Panel2, Me.Panel1, Me.TextBox1, Me.TextBox5, Me.TextBox6, Me.TextBox7})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New PointU(Unit.Cm(4.200000286102295R), Unit.Cm(0.4000000059604645R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(2.1000001430511475R), Unit.Cm(1.18791663646698R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.TextBox3.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Italic = False
        Me.TextBox3.Style.Font.Name = "Times New Roman"
        Me.TextBox3.Style.Font.Size = Unit.Point(30.0R)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox3.Value = "R"
        '
        'tbxLabelNumRemito
        '
        Me.tbxLabelNumRemito.Location = New PointU(Unit.Cm(10.100000381469727R), Unit.Cm(0.4000000059604645R))
        Me.tbxLabelNumRemito.Name = "tbxLabelNumRemito"
        Me.tbxLabelNumRemito.Size = New SizeU(Unit.Cm(3.7000010013580322R), Unit.Cm(0.5R))
        Me.tbxLabelNumRemito.Style.Font.Bold = True
        Me.tbxLabelNumRemito.Style.Font.Size = Unit.Point(12.0R)
        Me.tbxLabelNumRemito.Style.TextAlign = HorizontalAlign.Right
        Me.tbxLabelNumRemito.Value = "Remito nº : "
        '
        'txtNroRemito
        '
        Me.txtNroRemito.Location = New PointU(Unit.Cm(13.989375114440918R), Unit.Cm(0.4000000059604645R))
        Me.txtNroRemito.Name = "txtNroRemito"
        Me.txtNroRemito.Size = New SizeU(Unit.Cm(4.699798583984375R), Unit.Cm(0.5R))
        Me.txtNroRemito.Style.Font.Bold = True
        Me.txtNroRemito.Style.Font.Size = Unit.Point(12.0R)
        Me.txtNroRemito.Style.Padding.Left = Unit.Cm(0.0R)
        Me.txtNroRemito.Style.Padding.Right = Unit.Cm(0.10000000149011612R)
        Me.txtNroRemito.Style.TextAlign = HorizontalAlign.Left
        Me.txtNroRemito.Value = ""
        '
        'tbxLabelFechaRemito
        '
        Me.tbxLabelFechaRemito.Location = New PointU(Unit.Cm(10.100000381469727R), Unit.Cm(1.087916612625122R))
        Me.tbxLabelFechaRemito.Name = "tbxLabelFechaRemito"
        Me.tbxLabelFechaRemito.Size = New SizeU(Unit.Cm(3.7000010013580322R), Unit.Cm(0.5R))
        Me.tbxLabelFechaRemito.Style.Font.Size = Unit.Point(12.0R)
        Me.tbxLabelFechaRemito.Style.TextAlign = HorizontalAlign.Right
        Me.tbxLabelFechaRemito.Value = "Fecha :"
        '
        'txtFechaRemito
        '
        Me.txtFechaRemito.Format = "{0:d}"
        Me.txtFechaRemito.Location = New PointU(Unit.Cm(13.989375114440918R), Unit.Cm(1.087916612625122R))
        Me.txtFechaRemito.Name = "txtFechaRemito"
        Me.txtFechaRemito.Size = New SizeU(Unit.Cm(4.699798583984375R), Unit.Cm(0.5R))
        Me.txtFechaRemito.Style.Font.Size = Unit.Point(12.0R)
        Me.txtFechaRemito.Style.Padding.Left = Unit.Cm(0.0R)
        Me.txtFechaRemito.Style.Padding.Right = Unit.Cm(0.10000000149011612R)
        Me.txtFechaRemito.Style.TextAlign = HorizontalAlign.Left
        Me.txtFechaRemito.Value = ""
        '
        'txtInterno
        '
        Me.txtInterno.Location = New PointU(Unit.Cm(4.200000286102295R), Unit.Cm(1.5881164073944092R))
        Me.txtInterno.Name = "txtInterno"
        Me.txtInterno.Size = New SizeU(Unit.Cm(2.1000001430511475R), Unit.Cm(0.6001006364822388R))
        Me.txtInterno.Style.BackgroundColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.txtInterno.Style.BorderStyle.Default = BorderType.Double
        Me.txtInterno.Style.BorderStyle.Top = BorderType.Solid
        Me.txtInterno.Style.Font.Bold = True
        Me.txtInterno.Style.Font.Italic = True
        Me.txtInterno.Style.Font.Name = "Times New Roman"
        Me.txtInterno.Style.Font.Size = Unit.Point(10.0R)
        Me.txtInterno.Style.TextAlign = HorizontalAlign.Center
        Me.txtInterno.Value = "Interno"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New PointU(Unit.Cm(0.023409422487020493R), Unit.Cm(5.800000190734863R))
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New SizeU(Unit.Cm(18.97658920288086R), Unit.Cm(0.599999725818634R))
        Me.txtObservaciones.Value = "TextBox11"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New PointU(Unit.Cm(9.500200271606445R), Unit.Cm(2.4818828105926514R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(3.399801254272461R), Unit.Cm(0.6000000834465027R))
        Me.TextBox4.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox4.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox4.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Italic = True
        Me.TextBox4.Value = "Sucursal Destino"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSucDestinoDireccion, Me.txtSucDestinoTelefono, Me.txtSucDestinoDescripcion})
        Me.Panel2.Location = New PointU(Unit.Cm(9.500200271606445R), Unit.Cm(3.082083225250244R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New SizeU(Unit.Cm(9.499600410461426R), Unit.Cm(2.317716360092163R))
        Me.Panel2.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.Panel2.Style.BorderStyle.Left = BorderType.Solid
        Me.Panel2.Style.BorderStyle.Right = BorderType.Dashed
        Me.Panel2.Style.BorderStyle.Top = BorderType.Dashed
        '
        'txtSucDestinoDireccion
        '
        Me.txtSucDestinoDireccion.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.6000998020172119R))
        Me.txtSucDestinoDireccion.Name = "txtSucDestinoDireccion"
        Me.txtSucDestinoDireccion.Size = New SizeU(Unit.Cm(9.499499320983887R), Unit.Cm(0.599999725818634R))
        Me.txtSucDestinoDireccion.Value = ""
        '
        'txtSucDestinoTelefono
        '
        Me.txtSucDestinoTelefono.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(1.2002997398376465R))
        Me.txtSucDestinoTelefono.Name = "txtSucDestinoTelefono"
        Me.txtSucDestinoTelefono.Size = New SizeU(Unit.Cm(9.499399185180664R), Unit.Cm(0.599999725818634R))
        Me.txtSucDestinoTelefono.Value = ""
        '
        'txtSucDestinoDescripcion
        '
        Me.txtSucDestinoDescripcion.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.00010012308484874666R))
        Me.txtSucDestinoDescripcion.Name = "txtSucDestinoDescripcion"
        Me.txtSucDestinoDescripcion.Size = New SizeU(Unit.Cm(9.499499320983887R), Unit.Cm(0.599999725818634R))
        Me.txtSucDestinoDescripcion.Value = ""
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSucOrigenDescripcion, Me.txtSucOrigenTelefono, Me.txtSucOrigenDireccion})
        Me.Panel1.Location = New PointU(Unit.Cm(0.022908808663487434R), Unit.Cm(3.082083225250244R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New SizeU(Unit.Cm(9.477090835571289R), Unit.Cm(2.317716121673584R))
        Me.Panel1.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.Panel1.Style.BorderStyle.Left = BorderType.Dashed
        Me.Panel1.Style.BorderStyle.Right = BorderType.Dashed
        Me.Panel1.Style.BorderStyle.Top = BorderType.Dashed
        '
        'txtSucOrigenDescripcion
        '
        Me.txtSucOrigenDescripcion.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.00010012308484874666R))
        Me.txtSucOrigenDescripcion.Name = "txtSucOrigenDescripcion"
        Me.txtSucOrigenDescripcion.Size = New SizeU(Unit.Cm(9.476990699768066R), Unit.Cm(0.599999725818634R))
        Me.txtSucOrigenDescripcion.Value = ""
        '
        'txtSucOrigenTelefono
        '
        Me.txtSucOrigenTelefono.Location = New PointU(Unit.Cm(0.0005008172593079507R), Unit.Cm(1.2002997398376465R))
        Me.txtSucOrigenTelefono.Name = "txtSucOrigenTelefono"
        Me.txtSucOrigenTelefono.Size = New SizeU(Unit.Cm(9.476490020751953R), Unit.Cm(0.599999725818634R))
        Me.txtSucOrigenTelefono.Value = ""
        '
        'txtSucOrigenDireccion
        '
        Me.txtSucOrigenDireccion.Location = New PointU(Unit.Cm(0.0005008172593079507R), Unit.Cm(0.6000998020172119R))
        Me.txtSucOrigenDireccion.Name = "txtSucOrigenDireccion"
        Me.txtSucOrigenDireccion.Size = New SizeU(Unit.Cm(9.476490020751953R), Unit.Cm(0.599999725818634R))
        Me.txtSucOrigenDireccion.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New PointU(Unit.Cm(0.02340962551534176R), Unit.Cm(2.4818828105926514R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(2.9998998641967773R), Unit.Cm(0.6000000834465027R))
        Me.TextBox1.Style.BorderStyle.Left = BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Right = BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Italic = True
        Me.TextBox1.Value = "Sucursal Origen"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(6.899799823760986R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(1.9005941152572632R), Unit.Cm(0.6000000834465027R))
        Me.TextBox5.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Italic = True
        Me.TextBox5.Style.Padding.Left = Unit.Cm(0.20000000298023224R)
        Me.TextBox5.Value = "Cantidad"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New PointU(Unit.Cm(1.9007940292358398R), Unit.Cm(6.899899005889893R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(3.099005699157715R), Unit.Cm(0.6000000834465027R))
        Me.TextBox6.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Italic = True
        Me.TextBox6.Style.Padding.Left = Unit.Cm(0.20000000298023224R)
        Me.TextBox6.Value = "Cod. Barra"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New PointU(Unit.Cm(5.0R), Unit.Cm(6.899898529052734R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(13.9996976852417R), Unit.Cm(0.6000000834465027R))
        Me.TextBox7.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Italic = True
        Me.TextBox7.Style.Padding.Left = Unit.Cm(0.20000000298023224R)
        Me.TextBox7.Style.Visible = True
        Me.TextBox7.Value = "Producto"
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(0.5000001788139343R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox9, Me.TextBox10})
        Me.detail.Name = "detail"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New PointU(Unit.Cm(0.02340962551534176R), Unit.Cm(0.0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(1.877184510231018R), Unit.Cm(0.4000002145767212R))
        Me.TextBox8.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox8.Style.Padding.Right = Unit.Cm(0.10000000149011612R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox8.Value = "=cantidad"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New PointU(Unit.Cm(1.9007935523986816R), Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Cm(3.099006175994873R), Unit.Cm(0.4000002145767212R))
        Me.TextBox9.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox9.Style.Padding.Left = Unit.Cm(0.30000001192092896R)
        Me.TextBox9.Value = "=codBarra"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New PointU(Unit.Cm(5.0R), Unit.Cm(0.0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(Unit.Cm(13.999696731567383R), Unit.Cm(0.4000002145767212R))
        Me.TextBox10.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox10.Style.Padding.Left = Unit.Cm(0.30000001192092896R)
        Me.TextBox10.Value = "=descripcion"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Unit.Cm(2.3999996185302734R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxTotalProductos, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.txtFechaHoraImpresion})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'tbxTotalProductos
        '
        Me.tbxTotalProductos.Location = New PointU(Unit.Cm(0.2645833194255829R), Unit.Cm(0.5027083158493042R))
        Me.tbxTotalProductos.Name = "tbxTotalProductos"
        Me.tbxTotalProductos.Size = New SizeU(Unit.Cm(6.976590156555176R), Unit.Cm(0.3999989926815033R))
        Me.tbxTotalProductos.Style.Font.Bold = True
        Me.tbxTotalProductos.Style.Font.Size = Unit.Point(8.0R)
        Me.tbxTotalProductos.Value = "=""Total de productos:  "" + sum(cantidad)"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New PointU(Unit.Cm(7.911041259765625R), Unit.Cm(0.5027083158493042R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(Unit.Cm(3.2999980449676514R), Unit.Cm(0.3999989926815033R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox11.Value = "Apellido y Nombre: "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New PointU(Unit.Cm(10.31874942779541R), Unit.Cm(1.0054166316986084R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(0.8994954824447632R), Unit.Cm(0.3999989926815033R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox12.Value = "DNI: "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New PointU(Unit.Cm(11.903205871582031R), Unit.Cm(1.7999999523162842R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(Unit.Cm(6.785968780517578R), Unit.Cm(0.39999979734420776R))
        Me.TextBox13.Style.BorderStyle.Top = BorderType.Dashed
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox13.Value = "Firma - Recibi Conforme "
        '
        'txtFechaHoraImpresion
        '
        Me.txtFechaHoraImpresion.Location = New PointU(Unit.Cm(0.023409422487020493R), Unit.Cm(2.0881166458129883R))
        Me.txtFechaHoraImpresion.Name = "txtFechaHoraImpresion"
        Me.txtFechaHoraImpresion.Size = New SizeU(Unit.Cm(8.53749942779541R), Unit.Cm(0.31178271770477295R))
        Me.txtFechaHoraImpresion.Style.Font.Size = Unit.Point(8.0R)
        Me.txtFechaHoraImpresion.Style.TextAlign = HorizontalAlign.Left
        Me.txtFechaHoraImpresion.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFechaHoraImpresion.Value = ""
        '
        'rptRemitoCantidadInterno
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = Unit.Cm(1.0R)
        Me.PageSettings.Margins.Left = Unit.Cm(1.0R)
        Me.PageSettings.Margins.Right = Unit.Cm(1.0R)
        Me.PageSettings.Margins.Top = Unit.Cm(1.0R)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Unit.Cm(18.99989891052246R)
        Me.Name = "rptRemitoCantidadInterno"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Call before rendering; until then the header fields stay empty.
    ''' </summary>
    Public Sub CargarDatos(Remito As modEntities.remito, variableSesion As modEntities.ClsVariablesSesion)

        ' This replaces the shared session instance for every caller, not only this report.
        ClsVariablesSesion.Instancia = variableSesion

        txtNroRemito.Value = Remito.num_remito
        ' The box's {0:d} format prints this as a short date when the value is a date.
        txtFechaRemito.Value = Remito.v_fecha

        ' Sucursal Origen
        txtSucOrigenDescripcion.Value = IIf(Remito.Sucursal_origen.descripcion.Length > 1, Remito.Sucursal_origen.descripcion, "")
        ' IIf evaluates both branches, so the address is concatenated even when hidden. A value of
        ' one character counts as empty, and Nothing throws on Length.
        txtSucOrigenDireccion.Value = IIf(Remito.Sucursal_origen.direccion.Length > 1, "Dir.: " + Remito.Sucursal_origen.direccion, "")
        txtSucOrigenTelefono.Value = IIf(Remito.Sucursal_origen.telefono.Length > 1, "Tel.: " + Remito.Sucursal_origen.telefono, "")
        ' Sucursal Destino
        txtSucDestinoDescripcion.Value = IIf(Remito.Sucursal_destino.descripcion.Length > 1, Remito.Sucursal_destino.v_EmpresaSucursal, "")
        ' Uses the same rule as the origin: an address of "Av 1" becomes "Dir.: Av 1", while one
        ' of length 0 or 1 gives an empty string.
        txtSucDestinoDireccion.Value = IIf(Remito.Sucursal_destino.direccion.Length > 1, "Dir.: " + Remito.Sucursal_destino.direccion, "")
        txtSucDestinoTelefono.Value = IIf(Remito.Sucursal_destino.telefono.Length > 1, "Tel.: " + Remito.Sucursal_destino.telefono, "")

        ' Without remarks the box is hidden rather than left showing its designer text.
        If Remito.observaciones.Length > 1 Then
            txtObservaciones.Value = "Obs.: " + Remito.observaciones
        Else
            txtObservaciones.Visible = False
        End If

        ' The projected names cantidad, codBarra and descripcion must match the detail expressions
        ' and the footer's sum(cantidad), so renaming one blanks that column or total. Every line
        ' needs a Producto for its barcode.
        Dim query = From rl In Remito.lst_RemitoLinea Select rl.cantidad, codBarra = rl.Producto.v_cod_bar, rl.descripcion Order By descripcion

        ' The detail section repeats once per projected row; an empty line list prints headers and
        ' footer only.
        DataSource = query

        ' Set last, from ClsMain.FechaHora, once the data is bound.
        txtFechaHoraImpresion.Value = "Impresión: " + ClsMain.FechaHora

    End Sub

End Class
