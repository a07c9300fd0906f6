' Fills the comprobantes table and two report filter parameters from invoices and, optionally,
' receipts and delivery notes in a date range. Each source is turned into the same row shape, the
' rows are merged, and each document is expanded into one row per payment. The merged list then
' drives the "tipofc" and "tipoComp" choices, with every choice selected at the start. Option
' Compare Text makes the = and <> string tests here, such as the empty-flag checks, ignore case.
Option Compare Text

Imports modEntities
Imports modRemito

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modFunciones
Imports modEnumeradosComprobantes
Imports Telerik.Charting
Imports Telerik.Reporting.Charting
Imports modWebServices
Imports modWebServices.WSArca
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.Styling


Partial Public Class rptResumenComprobantesFormasPago
    Inherits Telerik.Reporting.Report

    Private Sub CargarDatos(fechaDesde As Date, fechaHasta As Date, filtroTipo As String, entidadId As Integer, incluirOtros As Boolean?, filtroEstado As Boolean, filtroId As Integer, mostrarCosto As Boolean)
        ' The invoice relations must be loaded before the projections below, because they read
        ' lst_FacturaLinea and lst_Pago on every invoice.
        Dim lstFacturas As List(Of factura) = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", fechaDesde, fechaHasta, 0, False, "", 0, filtroTipo, True, entidadId, 0, incluirOtros, 0, 0, filtroEstado, 0, 0, Nothing, filtroId, False, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim lineasFactura As List(Of factura_linea) = Nothing
        factura.CargarRelaciones(lstFacturas, lineasFactura, True)

        Dim lstRecibos As New List(Of recibo)
        Dim lstRemitos As New List(Of remito)
        ' Receipts and delivery notes are loaded when incluirOtros is Nothing or True. When it is
        ' False, only invoices are shown and both lists stay empty.
        If Not incluirOtros.HasValue OrElse incluirOtros.Value Then
            lstRecibos = recibo.FillListByFilter(ClsVariablesSesion.Instancia.getConn, fechaDesde, fechaHasta, 0, False, 0, filtroTipo, True, entidadId, filtroEstado, filtroId, False)

            lstRemitos = remito.FillListByParameters(True, ClsVariablesSesion.Instancia.Sucursal.id, entidadId, 0, "ambos", fechaDesde, fechaHasta, Nothing, True, False, 0, 0, Nothing, Nothing, filtroEstado)
            Dim lineasRemito As List(Of remito_linea) = Nothing
            remito.CargarRelaciones(lstRemitos, lineasRemito, Nothing)
            For Each r As remito In lstRemitos
                r.form_config = fconf
            Next
        End If

        ' v_porcentaje is the discount as a share of the total: bonificaciones of 10 on a total of
        ' 200 give 0.05, and a zero total gives 0 instead of dividing by zero. orden puts a "10"
        ' prefix on invoices, "20" on credit notes and "30" on receipts, so a type-A credit note
        ' sorts as "20A". Because And binds tighter than Or, Conceptos is set when a line has
        ' servicio_id > 0 or has no product, stock product or order at all. The three non-empty
        ' flags hold the key names that later build the tipofc choices.
        Dim filasFacturas = lstFacturas.Select(Function(f) New With {.vTipoComprobante = getTipoComprobante(f.tipo_factura), f, .total = f.v_TotalFactura, .descuento = f.lst_FacturaLinea.Sum(Function(x) x.bonificacion)}) _
            .Select(Function(a) New With {
                .v_Comprobante = a.vTipoComprobante & " " & a.f.tipo,
                .fecha = a.f.fecha,
                .comprobante = a.f.nro_factura,
                .entidad = GetNombre(a.f),
                .cantProd = a.f.lst_FacturaLinea.Sum(Function(x) x.cantidad),
                .descuento = a.descuento,
                .total = a.total,
                .tipo = a.f.tipo,
                .anulado = a.f.anulado,
                .vTipoComprobante = a.vTipoComprobante,
                .vPrefijoComprob = a.f.v_Prefijo,
                .v_porcentaje = If(a.total <> 0D, a.descuento / a.total, 0D),
                .pto_vta_id = a.f.pto_vta_id,
                .ptoVtaNro = getPtoVtaNro(a.f.pto_vta_id),
                .esFactura = True,
                .orden = If((New String() {"NOTA DE CREDITO", "NC COMPRA"}).Contains(a.f.tipo_factura.ToUpper()), "20", "10") & a.f.tipo,
                .Servicios = If(a.f.lst_FacturaLinea.Exists(Function(x) x.orden_id > 0), "orden_id", ""),
                .Productos = If(a.f.lst_FacturaLinea.Exists(Function(x) x.producto_stk_id > 0 Or x.producto_id > 0), "producto_stk_id", ""),
                .Conceptos = If(a.f.lst_FacturaLinea.Exists(Function(x) x.servicio_id > 0 Or x.producto_stk_id = 0 And x.producto_id = 0 And x.orden_id = 0), "servicio_id", ""),
                .pagos = GetPagos(a.f.lst_Pago)}).ToList()

        ' A receipt carries no discount or prefix, and its product count is the number of its
        ' lines.
        Dim filasRecibos = lstRecibos.Select(Function(r) New With {.vTipoComprobante = "RECIBO", r, .total = r.v_total, .descuento = 0D}) _
            .Select(Function(a) New With {
                .v_Comprobante = a.vTipoComprobante & " " & a.r.tipo,
                .fecha = a.r.fechahora.Date,
                .comprobante = a.r.nro_recibo,
                .entidad = a.r.Cliente.ApeyNom,
                .cantProd = CDec(a.r.lst_ReciboLinea.Count),
                .descuento = a.descuento,
                .total = a.total,
                .tipo = a.r.tipo,
                .anulado = a.r.anulado,
                .vTipoComprobante = a.vTipoComprobante,
                .vPrefijoComprob = "",
                .v_porcentaje = 0D,
                .pto_vta_id = a.r.pto_vta_id,
                .ptoVtaNro = getPtoVtaNro(a.r.pto_vta_id),
                .esFactura = False,
                .orden = "30" & a.r.tipo,
                .Servicios = "",
                .Productos = "",
                .Conceptos = "",
                .pagos = GetPagos(a.r.lst_Pago)}).ToList()

        ' When pertenece is blank, vPertenece is used in its place. A delivery note's total is its
        ' cost only when mostrarCosto is set, and 0 otherwise.
        Dim filasRemitos = lstRemitos.Select(Function(r) New With {r, .pertenece = If(String.IsNullOrWhiteSpace(r.pertenece), r.vPertenece, r.pertenece)}) _
            .Select(Function(a) New With {.vTipoComprobante = "REMITO " & a.pertenece, a.r, .total = If(mostrarCosto, a.r.v_totalCosto, 0D), .descuento = 0D, a.pertenece}) _
            .Select(Function(a) ConvertirRemito(a)).ToList()

        ' Invoices, receipts and delivery notes are merged into one list, which feeds both the
        ' detail rows and the filter choices.
        Dim lstTodos = filasFacturas.Union(filasRecibos).Union(filasRemitos).ToList()

        Dim lstFilas As New List(Of FilaComprobante)
        For Each y In lstTodos
            Dim pagos As List(Of PagoFila) = y.pagos
            ' A document with no payments still needs one row, so it gets a placeholder payment
            ' with order Integer.MaxValue and amount 0. That order places it after every real
            ' payment.
            If pagos.Count = 0 Then
                pagos = New List(Of PagoFila) From {New PagoFila(SinFormaPago, Integer.MaxValue, 0D)}
            End If
            ' Only the first payment row keeps the document amounts, so sums over rows do not
            ' count a document twice. An invoice for 100 paid with 60 in cash and 40 by card gives
            ' two rows, with totals 100 and 0 and payments 60 and 40.
            Dim primero As Boolean = True
            For Each pago As PagoFila In pagos
                lstFilas.Add(New FilaComprobante With {
                    .v_Comprobante = y.v_Comprobante,
                    .fecha = y.fecha,
                    .comprobante = y.comprobante,
                    .entidad = y.entidad,
                    .tipo = y.tipo,
                    .anulado = y.anulado,
                    .vTipoComprobante = y.vTipoComprobante,
                    .vPrefijoComprob = y.vPrefijoComprob,
                    .pto_vta_id = y.pto_vta_id,
                    .ptoVtaNro = y.ptoVtaNro,
                    .esFactura = y.esFactura,
                    .orden = y.orden,
                    .Servicios = y.Servicios,
                    .Productos = y.Productos,
                    .Conceptos = y.Conceptos,
                    .cantProd = If(primero, y.cantProd, 0D),
                    .descuento = If(primero, y.descuento, 0D),
                    .total = If(primero, y.total, 0D),
                    .v_porcentaje = If(primero, y.v_porcentaje, 0D),
                    .formaPago = pago.Nombre,
                    .ordenFormaPago = pago.Orden,
                    .importePago = pago.Importe})
                primero = False
            Next
        Next
        ctbComprobantes.DataSource = lstFilas

        ' The tipofc choices come only from line kinds that appear in the data. Servicios is
        ' offered only when there are active work categories, and "Recibos" is added when nothing
        ' else applies, so the list is never empty.
        Dim lstOrden As New List(Of Orden)
        If lstTodos.Exists(Function(x) x.Productos <> "") Then
            lstOrden.Add(New Orden("producto_stk_id", "Productos"))
        End If
        If ClsEnumerados.Instancia.lstTrabajoCategoriaActivas.Count > 0 Then
            If lstTodos.Exists(Function(x) x.Servicios <> "") Then
                lstOrden.Add(New Orden("orden_id", "Servicios"))
            End If
        End If
        If lstTodos.Exists(Function(x) x.Conceptos <> "") Then
            lstOrden.Add(New Orden("servicio_id", "Conceptos"))
        End If
        If Not lstOrden.Any() Then
            lstOrden.Add(New Orden("recibo_id", "Recibos"))
        End If

        With ReportParameters("tipofc").AvailableValues
            .DisplayMember = "valor"
            .ValueMember = "id"
            .DataSource = lstOrden
        End With
        ' Every available id is assigned as the value, so all choices start selected.
        ReportParameters("tipofc").Value = lstOrden.Select(Function(f) f.id).ToArray()

        ' The rows are grouped by their v_Comprobante label, giving one sorted entry per distinct
        ' label. The entry's id and its value are both that label.
        Dim lstTipos = (From x In lstTodos
                        Group By x.v_Comprobante Into Group
                        Select id = Group.First().v_Comprobante, v_Comprobante
                        Order By v_Comprobante).ToList()

        With ReportParameters("tipoComp").AvailableValues
            .DisplayMember = "id"
            .ValueMember = "v_Comprobante"
            .DataSource = lstTipos
        End With
        ReportParameters("tipoComp").Value = lstTipos.Select(Function(x) x.id).ToArray()
    End Sub

End Class
