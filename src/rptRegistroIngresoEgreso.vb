Imports modEntities
Imports modFunciones.FuncUtiles

''' <summary>
''' The constructor only builds the layout. The logo, title, print stamp, user line, crosstab row
''' and footer total stay empty until CargarDatos is called on the instance.
''' </summary>
Public Class rptRegistroIngresoEgreso
    Inherits Telerik.Reporting.Report

    Dim lstBilletes As New List(Of billete)

    Public Sub New()
        InitializeComponent()

    End Sub

    'Required by the Telerik Reporting designer
    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.pbxLogo1 = New Telerik.Reporting.PictureBox()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtImpresion = New Telerik.Reporting.TextBox()
        Me.txtUsuarioRegistro = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ctbLineas = New Telerik.Reporting.Crosstab()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txtTitTotal = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox3
        '
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.494R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Detalle del Registro"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.265R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'pbxLogo1
        '
        Me.pbxLogo1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pbxLogo1.Name = "pbxLogo1"
        Me.pbxLogo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(2.651R))
        Me.pbxLogo1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbxLogo1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(1.161R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2R), Telerik.Reporting.Drawing.Unit.Cm(1.239R))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.txtTitulo.Style.Font.Underline = True
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = ""
        '
        'txtImpresion
        '
        Me.txtImpresion.Format = "{0:g}"
        Me.txtImpresion.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.336R), Telerik.Reporting.Drawing.Unit.Cm(0.061R))
        Me.txtImpresion.Name = "txtImpresion"
        Me.txtImpresion.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtImpresion.Style.Font.Bold = True
        Me.txtImpresion.Style.Font.Italic = True
        Me.txtImpresion.Style.Font.Name = "Courier New"
        Me.txtImpresion.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresion.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtImpresion.Value = ""
        '
        'txtUsuarioRegistro
        '
        Me.txtUsuarioRegistro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(3.12R))
        Me.txtUsuarioRegistro.Name = "txtUsuarioRegistro"
        Me.txtUsuarioRegistro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.836R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtUsuarioRegistro.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtUsuarioRegistro.Style.Font.Bold = True
        Me.txtUsuarioRegistro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtUsuarioRegistro.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.txtUsuarioRegistro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtUsuarioRegistro.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctbLineas})
        Me.detail.Name = "detail"
        '
        'ctbLineas
        '
        Me.ctbLineas.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(12.715R)))
        Me.ctbLineas.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.779R)))
        Me.ctbLineas.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.ctbLineas.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.ctbLineas.Body.SetCellContent(0, 1, Me.TextBox5)
        group1.Name = "group"
        group2.Name = "group1"
        tableGroup1.ChildGroups.Add(group1)
        tableGroup1.ChildGroups.Add(group2)
        tableGroup1.Groupings.Add(New Telerik.Reporting.Grouping("='ColumnGroup'"))
        tableGroup1.Name = "ColumnGroup"
        tableGroup1.ReportItem = Me.TextBox3
        Me.ctbLineas.ColumnGroups.Add(tableGroup1)
        Me.ctbLineas.Corner.SetCellContent(0, 0, Me.TextBox1)
        Me.ctbLineas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2, Me.TextBox4, Me.TextBox5, Me.TextBox3})
        Me.ctbLineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.ctbLineas.Name = "ctbLineas"
        tableGroup2.Name = "RowGroup"
        tableGroup2.ReportItem = Me.TextBox4
        Me.ctbLineas.RowGroups.Add(tableGroup2)
        Me.ctbLineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.758R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.715R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=vObservacion"
        '
        'TextBox1
        '
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.265R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.806R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.txtTitTotal, Me.txtTotal})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299R), Telerik.Reporting.Drawing.Unit.Cm(1.888R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.637R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox37.Value = ""
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299R), Telerik.Reporting.Drawing.Unit.Cm(1.094R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.637R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox39.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.699R), Telerik.Reporting.Drawing.Unit.Cm(1.894R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox40.Value = "Aclaración:"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.699R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox41.Value = "Firma:"
        '
        'txtTitTotal
        '
        Me.txtTitTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.124R))
        Me.txtTitTotal.Name = "txtTitTotal"
        Me.txtTitTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.275R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTitTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitTotal.Value = "Total:"
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.44R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.396R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Value = "Total:"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbxLogo1, Me.txtTitulo, Me.txtImpresion, Me.txtUsuarioRegistro})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:C2}"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.779R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "=vImporte"
        '
        'rptRegistroIngresoEgreso
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "rptOrdenPagoProv"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(20.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(17.936R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region "Controles utilizados en el formato"
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ctbLineas As Telerik.Reporting.Crosstab
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents pbxLogo1 As Telerik.Reporting.PictureBox
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents txtUsuarioRegistro As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents txtTitTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

#End Region

    ''' <summary>
    ''' Fills every data-driven item in one call: the logo, print stamp, title, user line, the
    ''' crosstab source and the footer total. importe feeds both the crosstab amount cell and
    ''' txtTotal.
    ''' </summary>
    Public Sub CargarDatos(observaciones As String, importe As Decimal, tipoMov As String)
        ' The header logo is rebuilt on each call from the image bytes stored on the current
        ' session branch.
        pbxLogo1.Value = Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)

        ' The print stamp takes its time from ClsMain.FechaHora and formats it with the current
        ' culture's short date and short time patterns.
        Dim dtNow As Date = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & dtNow.ToShortDateString & " " & dtNow.ToShortTimeString


        ' tipoMov must not be Nothing, or ToUpper throws.
        txtTitulo.Value = tipoMov.ToUpper

        Dim datos As Dato = New Dato(observaciones, importe)

        ' The session user must be an entidad, or CType throws InvalidCastException.
        txtUsuarioRegistro.Value = "Registró el usuario: " & CType(ClsVariablesSesion.Instancia.Usuario, entidad).ApeyNom
        ' A single Dato object is bound, so the crosstab renders exactly one note-and-amount row.
        ctbLineas.DataSource = datos

        ' Math.Round rounds half to even by default, so 2.345 prints as 2.34.
        txtTotal.Value = Math.Round(importe, 2)
    End Sub

    ''' <summary>
    ''' Property names must match the "=vObservacion" and "=vImporte" expressions in ctbLineas;
    ''' renaming either leaves its cell blank.
    ''' </summary>
    Private Class Dato
        Property vObservacion As String
        ''' <summary>
        ''' Shown with the C2 currency format in the second crosstab column, beside vObservacion.
        ''' </summary>
        Property vImporte As Decimal


        ''' <summary>
        ''' imp is a String, so the Decimal importe passed by CargarDatos is converted to text and
        ''' back to Decimal when assigned to vImporte, through implicit conversions under the
        ''' current culture.
        ''' </summary>
        Sub New(obs As String, imp As String)
            vObservacion = obs
            vImporte = imp
        End Sub

    End Class

End Class
