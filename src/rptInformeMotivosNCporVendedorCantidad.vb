Imports modEntities

Partial Public Class rptInformeMotivosNCporVendedorCantidad
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Friend WithEvents tbxTitulo As Telerik.Reporting.TextBox

    Friend WithEvents tbxImpreso As Telerik.Reporting.TextBox

    Friend WithEvents picLogoEmpresa As Telerik.Reporting.PictureBox

    Friend WithEvents tbxSubtitulo As Telerik.Reporting.TextBox

    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    Friend WithEvents tbxImpresoPor As Telerik.Reporting.TextBox

    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' InitializeComponent places this crosstab in the detail section, while ctPromedios goes in
    ''' the report footer and the logo, title and subtitle go in the page header.
    ''' </summary>
    Friend WithEvents ctCantidades As Telerik.Reporting.Crosstab

    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    Friend WithEvents txtAEntregar As Telerik.Reporting.TextBox

    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    Friend WithEvents txtEntregado As Telerik.Reporting.TextBox

    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection

    ''' <summary>
    ''' This crosstab sits in the report footer, so it renders once after all detail rows.
    ''' </summary>
    Friend WithEvents ctPromedios As Telerik.Reporting.Crosstab

    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    Dim Cls As ClsParametroOrdenamiento

    ''' <summary>
    ''' Both fields are Date; until set they hold Date's default value, not an empty range.
    ''' </summary>
    Dim _Desde, _Hasta As Date
    ''' <summary>
    ''' These lists are Shared, so one copy serves every instance of this report, and whatever one
    ''' run stores stays visible to the next run and to any report built at the same time unless it
    ''' is replaced or cleared.
    ''' </summary>
    Public Shared lstDevoluciones As New List(Of devolucion)
    ''' <summary>
    ''' Holds both the invoices and the credit notes once ProcesarLaConsulta runs, because both id
    ''' columns of the route sheet lines are loaded through factura.
    ''' </summary>
    Public Shared lstF As New List(Of factura)
    Public Shared lstHRC As New List(Of hoja_ruta_comprobante)
    Public Shared lstHR As New List(Of hoja_ruta)
    ''' <summary>
    ''' Unlike the other lists this one has no New, so it stays Nothing until something assigns it;
    ''' reading it before that throws.
    ''' </summary>
    Public Shared lstClienteSucursal As List(Of cliente_sucursal)
    ''' <summary>
    ''' ProcesarLaConsulta fills this with one entry per driver and zone pair, holding the count of
    ''' that pair's invoice lines.
    ''' </summary>
    Public Shared lstCZ As New List(Of chofer_zona)

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection With {.Name = "ReportFooterSection1"}
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection With {.Name = "pageFooterSection1"}
        Me.picLogoEmpresa = New Telerik.Reporting.PictureBox With {.Name = "picLogoEmpresa"}
        Me.tbxTitulo = New Telerik.Reporting.TextBox With {.Name = "tbxTitulo"}
        Me.tbxSubtitulo = New Telerik.Reporting.TextBox With {.Name = "tbxSubtitulo"}
        Me.tbxImpreso = New Telerik.Reporting.TextBox With {.Name = "tbxImpreso"}
        Me.tbxImpresoPor = New Telerik.Reporting.TextBox With {.Name = "tbxImpresoPor"}
        Me.ctCantidades = New Telerik.Reporting.Crosstab With {.Name = "ctCantidades"}
        Me.ctPromedios = New Telerik.Reporting.Crosstab With {.Name = "ctPromedios"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picLogoEmpresa, Me.tbxTitulo, Me.tbxSubtitulo})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctCantidades})
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ctPromedios})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tbxImpreso, Me.tbxImpresoPor})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportFooterSection1, Me.pageFooterSection1})
        Me.Name = "rptInformeMotivosNCporVendedorCantidad"
    End Sub

    ''' <summary>
    ''' The route sheets dispatched between the dates: each invoice on a sheet is one to deliver for its
    ''' driver and its client branch's zone, each credit note one returned, with the note's observation as
    ''' its reason.
    ''' </summary>
    Private Sub ProcesarLaConsulta(desde As Date, hasta As Date)
        ' Every query below uses this one session connection. Each load is filtered by the results
        ' of the load before it, so the order of these steps has to stay as it is.
        Dim Conn = ClsVariablesSesion.Instancia.getConn
        ' Both bounds are cut to their dates, and the upper bound is midnight after hasta,
        ' exclusive. So every dispatch made on the hasta day is included whatever its time, and a
        ' desde with a time of day still starts at midnight.
        lstHR = Mapeo.Consultar(Of hoja_ruta)(Conn, "SELECT * FROM hoja_ruta WHERE fecha_despachada >= @p0 AND fecha_despachada < @p1 ORDER BY id", desde.Date, hasta.Date.AddDays(1))
        lstHRC = Mapeo.Consultar(Of hoja_ruta_comprobante)(Conn, "SELECT * FROM hoja_ruta_comprobante WHERE hoja_ruta_id IN (@p0) ORDER BY id", lstHR.Select(Function(x) x.id).ToList)
        ' Union merges and deduplicates both id columns, and the filter drops ids of zero. For
        ' example, a line with invoice 12 and note 0 and a line with invoice 0 and note 40 give
        ' the ids 12 and 40.
        lstF = factura.FillListByIds(lstHRC.Select(Function(x) x.factura_id).Union(lstHRC.Select(Function(x) x.nota_credito_id)).Where(Function(id) id > 0).ToList, Conn)
        lstClienteSucursal = modEntities.cliente_sucursal.FillListByClienteSucursalIds(lstF.Select(Function(x) x.cliente_sucursal_id).Distinct.ToList, Conn)
        ' A line joins on its invoice id when that id is positive and otherwise on its note id.
        ' These are inner joins, so a line whose document was not loaded is dropped. A document
        ' whose branch was not found is kept, with zone 0 and an empty zone name.
        Dim Filas = (From hrc In lstHRC
                     Join hr In lstHR On hrc.hoja_ruta_id Equals hr.id
                     Join f In lstF On If(hrc.factura_id > 0, hrc.factura_id, hrc.nota_credito_id) Equals f.id
                     Let cs = lstClienteSucursal.Find(Function(x) x.id = f.cliente_sucursal_id)
                     Select hrc, hr, zona_id = If(cs Is Nothing, 0, cs.zona_id), nombre_zona = If(cs Is Nothing, "", cs.vZonaNombre)).ToList
        ' Only invoice lines count here. For example, a driver with three invoices in zone 2 and
        ' one in zone 5 gets two entries, with counts 3 and 1.
        lstCZ = (From x In Filas Where x.hrc.factura_id > 0
                 Group By x.hr.chofer_id, x.zona_id Into g = Group
                 Select New chofer_zona With {.chofer_id = chofer_id, .zona_id = zona_id, .a_entregar = g.Count}).ToList
        ' Grouping includes the note's observation text, so each distinct text becomes its own
        ' row, and a Nothing observation falls into the same group as an empty one. The count is
        ' the number of note lines in a group, and the subtotal adds up those notes'
        ' v_TotalFactura.
        lstDevoluciones = (From x In Filas Where x.hrc.nota_credito_id > 0
                           Let nc = lstF.Find(Function(f) f.id = x.hrc.nota_credito_id)
                           Group By x.hr.chofer_id, x.zona_id, x.nombre_zona, nombre_chofer = If(x.hr.Chofer Is Nothing, "", x.hr.Chofer.v_ApeyNom), motivos = If(nc.observacion, "") Into g = Group
                           Select New devolucion With {.chofer_id = chofer_id, .zona_id = zona_id, .nombre_zona = nombre_zona, .nombre_chofer = nombre_chofer,
                                                       .motivos = motivos, .cantidadDevuelta = g.Count, .subTotal = g.Sum(Function(y) y.nc.v_TotalFactura)}).ToList
    End Sub
End Class
