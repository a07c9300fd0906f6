Imports modEntities

''' <summary>Control de Reservas: the sales of the session's branch between two dates taken as reservations (ticket_proforma "R nnn", as the comanda prints them), with their payments.</summary>
Partial Public Class rptControlReservas
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblReservas As Telerik.Reporting.Table
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.reportFooterSection1 = New Telerik.Reporting.ReportFooterSection With {.Name = "reportFooterSection1"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Control de Reservas"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblReservas = New Telerik.Reporting.Table With {.Name = "tblReservas"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblReservas})
        Me.reportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.reportFooterSection1})
        Me.Name = "rptControlReservas"
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, conciliado As Boolean?)
        ' Both dates use the current culture's short date format.
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' A null conciliado asks for both states, while True and False map to "SI" and "NO".
        Dim facturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, False, "CLIENTE", 0, If(conciliado Is Nothing, "AMBOS", If(conciliado, "SI", "NO")))
        ' Only tickets that start with "R " after trimming and upper-casing remain, so " r 12"
        ' counts but "R12" does not.
        facturas.RemoveAll(Function(f) Not f.ticket_proforma.Trim.ToUpper.StartsWith("R "))
        ' Relations are loaded after filtering, so only the kept invoices are passed in.
        factura.CargarRelaciones(facturas)

        ' The reservation number is the text after the first two characters, trimmed: "R  015 "
        ' trims to "R  015", then becomes " 015", then "015". Return invoices count negatively in
        ' the total.
        Dim filas = facturas.Select(Function(f) New With {
            .reserva = f.ticket_proforma.Trim.Substring(2).Trim,
            .fecha = f.fecha,
            .comprobante = f.v_PrefijoTipoNro,
            .cliente = f.vEntidadApeYNom,
            .pagos = f.vDetallePagos,
            .total = If(f.vEsDevolucion, -1, 1) * f.v_TotalFactura}).ToList
        tblReservas.DataSource = filas
        ' With no rows this shows "Reservas: 0  Total: 0.00".
        txtTotal.Value = "Reservas: " & filas.Count & "  Total: " & filas.Sum(Function(x) x.total).ToString("0.00")
    End Sub

End Class
