Imports modEntities

''' <summary>
''' Resumen de Ventas Detallado: the sales of a branch ("(TODAS)": all) in a day or range, conciliated "SI" / "NO" (else
''' both), of a seller and a cash register (0: all), with their totals by form of payment. filtrarUsuarioProceso keeps
''' the sales whose operation the session's user made, filtrarUsuarioPrefactura those sold by that user; with both, either.
''' </summary>
Partial Public Class rptResumenVentaDetallada
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These fields are the layout items that InitializeComponent creates and nests: the page
    ''' header holds the title, dates and print time, the detail holds the two tables, and the
    ''' footer holds the total line that CargarDatos fills in.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblComprobantes As Telerik.Reporting.Table
    Friend WithEvents tblFormasPago As Telerik.Reporting.Table
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the shared session instance that CargarDatos later reads for the connection, the
    ''' current user and the print time; because Instancia is shared, other code that reads it sees
    ''' this session too.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.reportFooterSection1 = New Telerik.Reporting.ReportFooterSection With {.Name = "reportFooterSection1"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Resumen de Ventas Detallado"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblComprobantes = New Telerik.Reporting.Table With {.Name = "tblComprobantes"}
        Me.tblFormasPago = New Telerik.Reporting.Table With {.Name = "tblFormasPago"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblComprobantes, Me.tblFormasPago})
        Me.reportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.reportFooterSection1})
        Me.Name = "rptResumenVentaDetallada"
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, Suc As sucursal, conciliados As String, vendedor_id As Integer, filtrarUsuarioProceso As Boolean, filtrarUsuarioPrefactura As Boolean, filtrarPorHora As Boolean, caja_id As Integer)
        Dim sucursal_id = If(Suc Is Nothing, 0, Suc.id)
        ' With the hour filter the header shows date and short time ("g"); without it, the header
        ' shows the short date alone ("d").
        Dim formato = If(filtrarPorHora, "g", "d")
        txtFechas.Value = "Sucursal: " & If(sucursal_id = 0, "(TODAS)", Suc.nombre) & vbNewLine & "Desde: " & desde.ToString(formato) & " Hasta: " & hasta.ToString(formato)
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' The sixth argument is the Boolean sucursal_id = 0, which is True only when no branch was
        ' chosen.
        Dim facturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, sucursal_id = 0, "CLIENTE", vendedor_id, conciliados, True, sucursal_id, 0, Nothing, 0, 0, filtrarPorHora, 0, 0, Nothing, caja_id)
        ' The user filters run in memory after the query. The processes are fetched once for the
        ' distinct proceso_id values, not once per invoice.
        If filtrarUsuarioProceso Or filtrarUsuarioPrefactura Then
            Dim usuario_id = ClsVariablesSesion.Instancia.Usuario.id
            Dim procesos = proceso.FillListByProcesoIds(facturas.Select(Function(f) f.proceso_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            ' An invoice is dropped when none of the chosen conditions holds. With only
            ' filtrarUsuarioProceso set and user 7, an invoice is kept only if its process has
            ' usuario_id 7; with both flags set, it is kept if its process or the invoice itself
            ' belongs to 7.
            facturas.RemoveAll(Function(f) Not ((filtrarUsuarioProceso AndAlso procesos.Exists(Function(p) p.id = f.proceso_id AndAlso p.usuario_id = usuario_id)) OrElse
                                                (filtrarUsuarioPrefactura AndAlso f.usuario_id = usuario_id)))
        End If
        ' Relations are loaded only after filtering, so only the invoices that remain are loaded
        ' before the rows below read them.
        factura.CargarRelaciones(facturas)

        ' Returns count negative. A return whose v_TotalFactura is 150 becomes a row with total
        ' -150.
        Dim filas = facturas.Select(Function(f) New With {
            .fecha = f.fecha,
            .comprobante = f.v_PrefijoTipoNro,
            .cliente = f.vEntidadApeYNom,
            .usuario = f.UsuarioNombre,
            .total = If(f.vEsDevolucion, -1, 1) * f.v_TotalFactura}).ToList
        tblComprobantes.DataSource = filas

        ' Payments are fetched only for the invoices left after the user filter, so the
        ' form-of-payment table matches the invoice table.
        Dim pagos = pago.FillListByFacturaIds(facturas.Select(Function(f) f.id).ToList, ClsVariablesSesion.Instancia.getConn)
        ' Payments are grouped by forma_pago_id, and each group takes its name from its first
        ' payment. Each amount is signed by its own invoice's return flag. For example, 100 cash
        ' on a sale and 30 cash on a return give 70.
        tblFormasPago.DataSource = pagos.GroupBy(Function(p) p.forma_pago_id).Select(Function(g) New With {
            .forma_pago = g.First.Forma_pago.nombre,
            .importe = g.Sum(Function(p) If(facturas.Find(Function(f) f.id = p.factura_id).vEsDevolucion, -1, 1) * p.importe)}).OrderBy(Function(x) x.forma_pago).ToList
        ' The count includes returns, while the total is the signed sum of the rows.
        txtTotal.Value = "Comprobantes: " & filas.Count & "  Total: " & filas.Sum(Function(x) x.total).ToString("0.00")
    End Sub

End Class
