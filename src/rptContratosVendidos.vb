Imports modEntities

''' <summary>Servicios Vendidos: every service line of the sales in force, with its client, contract and amount.</summary>
Partial Public Class rptContratosVendidos
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresion As Telerik.Reporting.TextBox
    Friend WithEvents tblServicios As Telerik.Reporting.Table
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Replaces the shared ClsVariablesSesion.Instancia, which CargarDatos later reads for the
    ''' connection and the print time; the parameterless constructor leaves it unchanged.
    ''' </summary>
    Public Sub New(ClsVarSesion As ClsVariablesSesion)
        InitializeComponent()
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection With {.Name = "pageHeaderSection1"}
        Me.detail = New Telerik.Reporting.DetailSection With {.Name = "detail"}
        Me.reportFooterSection1 = New Telerik.Reporting.ReportFooterSection With {.Name = "reportFooterSection1"}
        Me.txtTitulo = New Telerik.Reporting.TextBox With {.Name = "txtTitulo", .Value = "Servicios Vendidos"}
        Me.txtImpresion = New Telerik.Reporting.TextBox With {.Name = "txtImpresion"}
        Me.tblServicios = New Telerik.Reporting.Table With {.Name = "tblServicios"}
        Me.txtTotal = New Telerik.Reporting.TextBox With {.Name = "txtTotal"}
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtImpresion})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tblServicios})
        Me.reportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTotal})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.reportFooterSection1})
        Me.Name = "rptContratosVendidos"
    End Sub

    Public Sub CargarDatos()
        ' The "g" format gives the short date and short time of the current culture.
        txtImpresion.Value = "Impresión: " & ClsVariablesSesion.Instancia.FechaHora.ToString("g")

        ' Each service line becomes one row, and lines of a return invoice are negated, so a
        ' return line with subtotal 150 shows -150 and lowers the total.
        Dim filas = factura_linea.FillListServiciosVendidos(ClsVariablesSesion.Instancia.getConn).Select(Function(l) New With {
            .fecha = l.fecha,
            .comprobante = l.Factura.v_PrefijoTipoNro,
            .cliente = l.Factura.vEntidadApeYNom,
            .servicio = l.descripcion,
            .contrato = l.contrato_id,
            .importe = If(l.Factura.vEsDevolucion, -1, 1) * l.v_Subtotal}).ToList
        tblServicios.DataSource = filas
        ' With no rows the sum is 0, so the footer reads "Total: 0.00".
        txtTotal.Value = "Total: " & filas.Sum(Function(x) x.importe).ToString("0.00")
    End Sub

End Class
