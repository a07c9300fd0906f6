Imports modEntities

''' <summary>Ventas: the sales of a branch between two dates (or hours), conciliated or not, of a cash register, summed by the user who made them.</summary>
Partial Public Class rptVentas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Layout items built in InitializeComponent: the header holds the title, dates and print time,
    ''' the detail holds the per-user table, and the footer holds the total.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblUsuarios As Telerik.Reporting.Table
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
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Ventas por Usuario"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblUsuarios = New Telerik.Reporting.Table With {.Name = "tblUsuarios"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblUsuarios})
        Me.reportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.reportFooterSection1})
        Me.Name = "rptVentas"
    End Sub

    ''' <summary>SucursalID 0 ("(TODAS)") is every branch; CajaID 0 every register (a register keeps the hours given).</summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, conciliado As Boolean?, Optional SucursalID As Integer = 0, Optional CajaID As Integer = 0, Optional filtrarPorHora As Boolean = False)
        ' A register forces the hour filter. CajaID 3 with filtrarPorHora False becomes True, so
        ' the query and the header both use times.
        filtrarPorHora = filtrarPorHora Or CajaID > 0
        ' SucursalID 0 matches no branch in the list, so suc is Nothing and the header shows
        ' "(TODAS)".
        Dim suc = ClsEnumerados.Instancia.lst_Sucursal.Find(Function(s) s.id = SucursalID)
        txtFechas.Value = If(suc Is Nothing, "(TODAS)", suc.nombre) & vbNewLine & "Desde: " & desde.ToString(If(filtrarPorHora, "g", "d")) & " Hasta: " & hasta.ToString(If(filtrarPorHora, "g", "d"))
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' The nullable conciliado is passed as text: Nothing becomes "AMBOS", True becomes "SI"
        ' and False becomes "NO".
        Dim facturas = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, 0, False, "CLIENTE", 0, If(conciliado Is Nothing, "AMBOS", If(conciliado, "SI", "NO")), True, SucursalID, 0, Nothing, 0, 0, filtrarPorHora, 0, 0, Nothing, CajaID)
        factura.CargarRelaciones(facturas)

        ' Sales are grouped by the user who made them, and each group takes its name from its
        ' first invoice. Returns are counted as vouchers but subtract from the total: a sale of
        ' 200 and a return of 50 give 2 vouchers and 150. The rows are ordered by user name.
        Dim filas = facturas.GroupBy(Function(f) f.usuario_id).Select(Function(g) New With {
            .usuario = g.First.UsuarioNombre,
            .comprobantes = g.Count,
            .total = g.Sum(Function(f) If(f.vEsDevolucion, -1, 1) * f.v_TotalFactura)}).OrderBy(Function(x) x.usuario).ToList
        tblUsuarios.DataSource = filas
        ' The footer total is the sum of the users' signed totals, which is the same as the signed
        ' sum of all the invoices.
        txtTotal.Value = "Total: " & filas.Sum(Function(x) x.total).ToString("0.00")
    End Sub

End Class
