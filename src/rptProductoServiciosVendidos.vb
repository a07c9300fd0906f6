Imports modEntities

''' <summary>Ventas Productos y Servicios: the quantity and amount sold of each product and service between two dates, of a branch ("(TODAS)": all), conciliated or not.</summary>
Partial Public Class rptProductoServiciosVendidos
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblVendidos As Telerik.Reporting.Table
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.reportFooterSection1 = New Telerik.Reporting.ReportFooterSection With {.Name = "reportFooterSection1"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Ventas Productos y Servicios"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblVendidos = New Telerik.Reporting.Table With {.Name = "tblVendidos"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblVendidos})
        Me.reportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.reportFooterSection1})
        Me.Name = "rptProductoServiciosVendidos"
    End Sub

    ''' <summary>
    ''' Fills the header texts, then loads the matching invoices and their lines and groups the
    ''' lines into one table row per type and description, with a grand total in the footer.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, suc As sucursal, conciliado As Boolean?)
        ' A Nothing branch becomes id 0. That 0 means all branches both in the header text and in
        ' the invoice query below.
        Dim sucursal_id = If(suc Is Nothing, 0, suc.id)
        txtFechas.Value = "Sucursal: " & If(sucursal_id = 0, "(TODAS)", suc.nombre) & vbNewLine & "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' The nullable conciliado maps to "AMBOS" for Nothing, "SI" for True and "NO" for False.
        ' The expression sucursal_id = 0 passes True only when all branches are requested.
        Dim facturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, sucursal_id = 0, "CLIENTE", 0, If(conciliado Is Nothing, "AMBOS", If(conciliado, "SI", "NO")), True, sucursal_id)
        Dim lineas As List(Of factura_linea) = Nothing
        ' lineas is still Nothing before this call, so the grouping below depends on
        ' CargarRelaciones assigning it.
        factura.CargarRelaciones(facturas, lineas)

        ' The type is checked in order: a line with servicio_id above 0 is a SERVICIO even if
        ' trabajo_precio_id is also set. Lines of a return invoice count negative, so 5 sold and 2
        ' returned under the same description give a quantity of 3.
        Dim filas = lineas.GroupBy(Function(l) New With {Key .tipo = If(l.servicio_id > 0, "SERVICIO", If(l.trabajo_precio_id > 0, "TRABAJO", "PRODUCTO")), Key l.descripcion}).Select(Function(g) New With {
            g.Key.tipo,
            g.Key.descripcion,
            .cantidad = g.Sum(Function(l) If(l.Factura.vEsDevolucion, -1, 1) * l.cantidad),
            .total = g.Sum(Function(l) If(l.Factura.vEsDevolucion, -1, 1) * l.v_Subtotal)}).OrderBy(Function(x) x.tipo).ThenBy(Function(x) x.descripcion).ToList
        tblVendidos.DataSource = filas
        ' The row totals are already signed, so returns subtract from this sum.
        txtTotal.Value = "Total: " & filas.Sum(Function(x) x.total).ToString("0.00")
    End Sub

End Class
