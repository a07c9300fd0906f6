Imports modEntities

''' <summary>Ventas y Productos: the sales of a branch between two dates, conciliated or not, each with the products and services of its lines.</summary>
Partial Public Class rptVentasYProductos
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The header holds the title, date range and print time, the detail holds the lines table, and
    ''' the footer holds the total, as wired up in InitializeComponent.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblLineas As Telerik.Reporting.Table
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ' CargarDatos reads the branch connection and print time from this shared session
        ' instance, so it must be set before loading data.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.reportFooterSection1 = New Telerik.Reporting.ReportFooterSection With {.Name = "reportFooterSection1"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Ventas y Productos"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblLineas = New Telerik.Reporting.Table With {.Name = "tblLineas"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblLineas})
        Me.reportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.reportFooterSection1})
        Me.Name = "rptVentasYProductos"
    End Sub

    ''' <summary>SucursalID 0 is the session's branch.</summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, conciliado As Boolean?, SucursalID As Integer)
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' A Nothing conciliado loads both kinds, True passes "SI" and False passes "NO".
        Dim facturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, False, "CLIENTE", 0, If(conciliado Is Nothing, "AMBOS", If(conciliado, "SI", "NO")), True, SucursalID)
        Dim lineas As List(Of factura_linea) = Nothing
        factura.CargarRelaciones(facturas, lineas)

        ' The Select below reads lineas, so CargarRelaciones must fill it first.
        Dim filas = lineas.Select(Function(l) New With {
            .fecha = l.Factura.fecha,
            .comprobante = l.Factura.v_PrefijoTipoNro,
            .cliente = l.Factura.vEntidadApeYNom,
            .descripcion = l.descripcion,
            .cantidad = l.cantidad,
            .precio = l.precio,
            .subtotal = If(l.Factura.vEsDevolucion, -1, 1) * l.v_Subtotal}).ToList
        tblLineas.DataSource = filas
        ' Signed subtotals of 200 and -50 give "Total: 150.00", and no rows give "Total: 0.00".
        txtTotal.Value = "Total: " & filas.Sum(Function(x) x.subtotal).ToString("0.00")
    End Sub

End Class
