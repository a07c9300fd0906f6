Imports modEntities

''' <summary>Ventas: each sale of a branch between two dates (or hours when usarHoraFinal), conciliated or not, of one user or all, with its payments.</summary>
Partial Public Class rptVentasGarsania
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Layout items built in InitializeComponent: the header holds the title, dates and print time,
    ''' the detail holds the sales table, and the footer holds the total.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblVentas As Telerik.Reporting.Table
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ' Sets the shared session instance that CargarDatos reads for the connection and the print
        ' time.
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.reportFooterSection1 = New Telerik.Reporting.ReportFooterSection With {.Name = "reportFooterSection1"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Ventas"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblVentas = New Telerik.Reporting.Table With {.Name = "tblVentas"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblVentas})
        Me.reportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.reportFooterSection1})
        Me.Name = "rptVentasGarsania"
    End Sub

    ''' <summary>SucursalID 0 is the session's branch; usuario Nothing every user.</summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, conciliado As Boolean?, SucursalID As Integer, Optional usuario As usuario = Nothing, Optional usarHoraFinal As Boolean = False)
        ' The same flag chooses whether the header shows times ("g") or short dates ("d"), and it
        ' is also passed to the query as its last argument.
        Dim formato = If(usarHoraFinal, "g", "d")
        ' A "Usuario:" line is added under the dates only when a user was given.
        txtFechas.Value = "Desde: " & desde.ToString(formato) & " Hasta: " & hasta.ToString(formato) & If(usuario IsNot Nothing, vbNewLine & "Usuario: " & usuario.usuario, "")
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' A Nothing user is sent as 0. The conciliado value becomes "AMBOS", "SI" or "NO".
        ' SucursalID is passed as given. No cash register is passed in this call.
        Dim facturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, False, "CLIENTE", If(usuario Is Nothing, 0, usuario.id), If(conciliado Is Nothing, "AMBOS", If(conciliado, "SI", "NO")), True, SucursalID, 0, Nothing, 0, 0, usarHoraFinal)
        factura.CargarRelaciones(facturas)

        ' There is one row per invoice, and returns are negative: a return of 80 shows -80. The
        ' payments column is the text from vDetallePagos, which is not signed.
        Dim filas = facturas.Select(Function(f) New With {
            .fecha = f.fecha,
            .comprobante = f.v_PrefijoTipoNro,
            .cliente = f.vEntidadApeYNom,
            .usuario = f.UsuarioNombre,
            .pagos = f.vDetallePagos,
            .total = If(f.vEsDevolucion, -1, 1) * f.v_TotalFactura}).ToList
        tblVentas.DataSource = filas
        ' The footer total is the signed sum of the rows, so returns reduce it.
        txtTotal.Value = "Total: " & filas.Sum(Function(x) x.total).ToString("0.00")
    End Sub

End Class
