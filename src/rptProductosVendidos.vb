Imports modEntities

''' <summary>Productos Vendidos: the quantity and amount sold of each product of a brand (its name contains the text given) in the session's branch between two dates.</summary>
Partial Public Class rptProductosVendidos
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtFechas As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblProductos As Telerik.Reporting.Table
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Stores the given session as the shared instance, which CargarDatos reads for the connection,
    ''' the branch and the print time.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.reportFooterSection1 = New Telerik.Reporting.ReportFooterSection With {.Name = "reportFooterSection1"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Productos Vendidos"}
        Me.txtFechas = New Telerik.Reporting.TextBox With {.Name = "txtFechas"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblProductos = New Telerik.Reporting.Table With {.Name = "tblProductos"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtFechas, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblProductos})
        Me.reportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.reportFooterSection1})
        Me.Name = "rptProductosVendidos"
    End Sub

    Public Sub CargarDatos(desde As Date, hasta As Date, marca As String)
        txtFechas.Value = "Marca: " & marca & vbNewLine & "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' Ids of every brand whose description contains the trimmed text, ignoring case.
        Dim marcas = ClsEnumerados.Instancia.lstMarca.FindAll(Function(m) m.descripcion.ToUpper.Contains(marca.Trim.ToUpper)).Select(Function(m) m.id).ToList
        Dim lineas = factura_linea.FillListVentasByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, False, 0, Nothing, ClsVariablesSesion.Instancia.Sucursal.id, "AMBOS", True)
        ' Drops lines of brands outside that match, so only the requested brands are grouped.
        lineas.RemoveAll(Function(l) Not marcas.Contains(l.marca_id))

        ' Lines are grouped by product description, and each group takes its brand from its first
        ' line. Return lines count negative, so a sale of 5 units and a return of 2 give cantidad
        ' 3. Rows are ordered by brand, then by product.
        Dim filas = lineas.GroupBy(Function(l) l.descripcion).Select(Function(g) New With {
            .marca = ClsEnumerados.Instancia.lstMarca.Find(Function(m) m.id = g.First.marca_id).descripcion,
            .producto = g.Key,
            .cantidad = g.Sum(Function(l) If(l.Factura.vEsDevolucion, -1, 1) * l.cantidad),
            .total = g.Sum(Function(l) If(l.Factura.vEsDevolucion, -1, 1) * l.v_Subtotal)}).OrderBy(Function(x) x.marca).ThenBy(Function(x) x.producto).ToList
        tblProductos.DataSource = filas
        ' The footer total adds up the net row totals, formatted with two decimals.
        txtTotal.Value = "Total: " & filas.Sum(Function(x) x.total).ToString("0.00")
    End Sub

End Class
