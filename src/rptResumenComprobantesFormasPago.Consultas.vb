Imports MySql.Data.MySqlClient
Imports modEntities

''' <summary>
''' The queries of rptResumenComprobantesFormasPago's CargarDatos: the branch's ("(TODAS)", id 0: every branch's) invoices and notes, receipts and
''' delivery notes of the period (by the hour when filtrarPorHora, else by whole days), of one cash register
''' when cajaId is not 0, conciliated "SI" / "NO" / "AMBOS", invoices real or not (Nothing: both).
''' </summary>
Partial Public Class rptResumenComprobantesFormasPago

    Const SinFormaPago As String = "SIN FORMA DE PAGO"

    Private Shared Function Periodo(ByVal desde As Date, ByVal hasta As Date, ByVal filtrarPorHora As Boolean) As Object()
        If filtrarPorHora Then Return {desde, hasta}
        Return {desde.Date, hasta.Date.AddDays(1).AddSeconds(-1)}
    End Function

    Private Shared Function mcVentaGlobal(ByVal sucursal_id As Integer, ByVal desde As Date, ByVal hasta As Date, ByVal filtrarPorHora As Boolean, ByVal cajaId As Integer, ByVal conciliados As String, ByVal regReal As Boolean?) As MySqlCommand
        Dim P = Periodo(desde, hasta, filtrarPorHora)
        Return Mapeo.Comando(ClsVariablesSesion.Instancia.getConn,
                             "SELECT f.* FROM factura f WHERE (@p0 = 0 OR f.sucursal_id = @p0) AND f.fecha BETWEEN @p1 AND @p2 AND (@p3 = 0 OR f.caja_id = @p3)" & factura.FiltroConciliado(conciliados, "f") &
                             If(regReal.HasValue, If(regReal.Value, " AND f.`real`", " AND NOT f.`real`"), "") & " ORDER BY f.fecha, f.id",
                             {sucursal_id, P(0), P(1), cajaId})
    End Function

    Private Shared Function mcPagosACuenta(ByVal sucursal_id As Integer, ByVal desde As Date, ByVal hasta As Date, ByVal filtrarPorHora As Boolean, ByVal cajaId As Integer, ByVal conciliados As String) As MySqlCommand
        Dim P = Periodo(desde, hasta, filtrarPorHora)
        Return Mapeo.Comando(ClsVariablesSesion.Instancia.getConn,
                             "SELECT r.* FROM recibo r LEFT JOIN proceso p ON p.id = r.proceso_id LEFT JOIN caja_operacion co ON co.id = p.caja_operacion_id" &
                             " WHERE (@p0 = 0 OR r.sucursal_id = @p0) AND r.fechahora BETWEEN @p1 AND @p2 AND (@p3 = 0 OR co.caja_id = @p3)" & factura.FiltroConciliado(conciliados, "r") & " ORDER BY r.fechahora, r.id",
                             {sucursal_id, P(0), P(1), cajaId})
    End Function

    ''' <summary>The notes leaving the branch (by fechahora) or received by it (by entregado), when delivery notes are shown.</summary>
    Private Shared Function mcRemitosFacturados(ByVal sucursal As sucursal, ByVal desde As Date, ByVal hasta As Date, ByVal mostrarCostosRemitos As Boolean, ByVal filtrarPorHora As Boolean, ByVal cajaId As Integer) As MySqlCommand
        Dim P = Periodo(desde, hasta, filtrarPorHora)
        Return Mapeo.Comando(ClsVariablesSesion.Instancia.getConn,
                             "SELECT r.* FROM remito r WHERE @p3 AND ((r.sucursal_origen_id = @p0 AND r.fechahora BETWEEN @p1 AND @p2) OR (r.sucursal_destino_id = @p0 AND r.entregado BETWEEN @p1 AND @p2)) ORDER BY r.fechahora, r.id",
                             {sucursal.id, P(0), P(1), mostrarCostosRemitos})
    End Function

    Private Shared Function getList(Of T As New)(ByVal Comm As MySqlCommand) As List(Of T)
        Using Comm
            Dim Dt As New DataTable
            Using Adap As New MySqlDataAdapter(Comm)
                Adap.Fill(Dt)
            End Using
            Return Mapeo.Lista(Of T)(Dt)
        End Using
    End Function

    ''' <summary>The row of an invoice's, a receipt's or a delivery note's projection (CargarDatos of .3) for a delivery note.</summary>
    Private Function ConvertirRemito(ByVal a As Object) As Object
        Return New With {.v_Comprobante = a.vTipoComprobante & " " & a.r.tipo, .fecha = a.r.fecha, .comprobante = a.r.nro, .entidad = a.r.get_Cliente_ApeyNom,
                         .cantProd = 0D, .descuento = a.descuento, .total = a.total, .tipo = a.r.tipo, .anulado = CInt(a.r.estado_id), .vTipoComprobante = a.vTipoComprobante,
                         .vPrefijoComprob = "", .v_porcentaje = 0D, .pto_vta_id = a.r.pto_vta_id, .ptoVtaNro = getPtoVtaNro(a.r.pto_vta_id), .esFactura = False,
                         .orden = "40" & a.r.tipo, .Servicios = "", .Productos = "", .Conceptos = "", .pagos = GetPagos(a.r.lst_Pago)}
    End Function

End Class
