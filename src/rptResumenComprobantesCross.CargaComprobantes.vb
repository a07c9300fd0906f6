' Loads invoices and, depending on regReal, also receipts and remitos for the configured date
' range and branch. Each record is flattened into one common row shape, and the rows feed the
' report's ctbComprobantes crosstab. The caller fills the public fields first, above all reporte
' and sucursalSeleccionada, and then calls Cargar. Cargar binds the combined rows and derives the
' choices and default selections of the tipofc and tipoComp report parameters from those same
' rows. Option Compare Text makes the = and <> string tests below case-insensitive.
Option Compare Text

Imports modEntities

Partial Public Class rptResumenComprobantesCross
    Inherits Telerik.Reporting.Report

    Partial Friend NotInheritable Class CargaComprobantes
        ''' <summary>
        ''' desde and hasta are passed unchanged to every loader, together with filtrarPorHora.
        ''' </summary>
        Public desde As Date
        Public hasta As Date
        Public conciliados As String
        ''' <summary>
        ''' Must be set before Cargar, because its id is read for each query and Nothing would raise
        ''' a NullReferenceException.
        ''' </summary>
        Public sucursalSeleccionada As sucursal
        Public regReal As Boolean?
        Public filtrarPorHora As Boolean
        ''' <summary>
        ''' Only the invoice and receipt queries receive cajaId; remitos are loaded without it, and
        ''' without conciliados.
        ''' </summary>
        Public cajaId As Integer
        ''' <summary>
        ''' When False, remito rows carry a Total of 0 instead of their v_totalCosto.
        ''' </summary>
        Public mostrarCostosRemitos As Boolean
        ''' <summary>
        ''' Cargar fills this report's crosstab and parameters, and uses its fconf and its
        ''' formatting helpers.
        ''' </summary>
        Public reporte As rptResumenComprobantesCross
        Public proyectarRemito As Func(Of FilaRemito(Of remito, String), FilaRemitoImporte(Of String, remito, Decimal, Decimal, String))
        Public armarFilaRemito As Func(Of FilaRemitoImporte(Of String, remito, Decimal, Decimal, String), FilaResumenComprobante(Of String, Date, String, String, Decimal, Decimal, Decimal, Decimal, String, Integer, String, String, Decimal, Integer, String, Boolean, String, String, String, String))

        ''' <summary>
        ''' Builds one list of uniform rows and binds it to the crosstab before setting up the
        ''' parameters. The parameters are read from that same list, so they must be built after it.
        ''' </summary>
        Friend Sub Cargar()
            With reporte
                Dim lstFc = factura.FillListByParameters(ClsVariablesSesion.Instancia.getConn, "", desde, hasta, , , , , conciliados, , sucursalSeleccionada.id, , regReal, , , filtrarPorHora, , , , cajaId)
                ' Relations are loaded for the whole list before the projection below, which walks
                ' each invoice's lst_FacturaLinea and lst_Pago.
                factura.CargarRelaciones(lstFc)

                Dim lstRc As New List(Of recibo)
                Dim lstRm As New List(Of remito)

                ' regReal is tri-state. Nothing or True also loads receipts and delivery notes, while
                ' False keeps both lists empty, so only invoices reach the report.
                If regReal Is Nothing OrElse regReal Then
                    lstRc = recibo.FillListByFilter(ClsVariablesSesion.Instancia.getConn, desde, hasta, , , , conciliados, , sucursalSeleccionada.id, filtrarPorHora, cajaId)
                    ' The first branch id comes from the session, while the second is the branch
                    ' selected for the report.
                    lstRm = remito.FillListByParameters(True, ClsVariablesSesion.Instancia.Sucursal.id, sucursalSeleccionada.id, , "ambos", desde, hasta, , , , , , , , filtrarPorHora)
                    remito.CargarRelaciones(lstRm)
                    For Each r In lstRm
                        ' Each remito gets the report's fconf before the projections below read
                        ' its computed members.
                        r.form_config = .fconf
                    Next
                End If

                ' In invoice rows, recaudado sums ImportePesos only over payments whose form is
                ' vContado. vDescuento is the line discount over the total, so 50 over 200 gives
                ' 0.25, and a zero total yields 0 instead of dividing by zero. v_Comprobante
                ' prefixes tipo with 20 for credit notes and 10 otherwise, so a credit note of
                ' tipo B becomes 20B. ToUpper is needed because Array.Contains ignores Option
                ' Compare Text. The Servicios, Productos and Conceptos strings match the Orden ids
                ' later offered in tipofc.
                Dim lstFcDatos = (From f In lstFc
                                  Select vTipoComprobante = reporte.getTipoComprobante(f.tipo_factura), f, total = f.v_TotalFactura, descuento = f.lst_FacturaLinea.Sum(Function(x) x.bonificacion)).
                                  Select(Function(a) New With {
                        .Comprobante = $"{a.vTipoComprobante} {a.f.tipo}",
                        .Fecha = a.f.fecha,
                        .Numero = a.f.nro_factura,
                        .Nombre = reporte.GetNombre(a.f),
                        .cantProd = a.f.lst_FacturaLinea.Sum(Function(x) x.cantidad),
                        .descuento = a.descuento,
                        .Total = a.total,
                        .recaudado = a.f.lst_Pago.FindAll(Function(x) x.Forma_pago.vContado).Sum(Function(x) x.ImportePesos),
                        .vDocum = a.f.tipo,
                        .anulado = a.f.anulado,
                        .vTipoComprobante = a.vTipoComprobante,
                        .vTipoComprobante_prefijo = a.f.v_Prefijo,
                        .vDescuento = If(a.total = 0, 0, a.descuento / a.total),
                        .pto_vta_id = a.f.pto_vta_id,
                        .pto_vta_nombre = reporte.getPtoVtaNro(a.f.pto_vta_id),
                        .esFactura = True,
                        .v_Comprobante = If({"NOTA DE CREDITO", "NC COMPRA"}.Contains(a.f.tipo_factura.ToUpper), "20", "10") & a.f.tipo,
                        .Servicios = If(a.f.lst_FacturaLinea.Exists(Function(x) x.orden_id > 0), "orden_id", ""),
                        .Productos = If(a.f.lst_FacturaLinea.Exists(Function(x) x.producto_stk_id > 0 Or x.producto_id > 0), "producto_stk_id", ""),
                        .Conceptos = If(a.f.lst_FacturaLinea.Exists(Function(x) x.servicio_id > 0 Or (x.producto_stk_id = 0 And x.producto_id = 0 And x.orden_id = 0)), "servicio_id", "")
                    }).ToList

                ' Receipt rows use 30 as their code prefix, keep only the date of fechahora, and
                ' count receipt lines as cantProd. Discounts are the Decimal 0@, so the property
                ' types still match the invoice rows.
                Dim lstRcDatos = (From r In lstRc
                                  Select vTipoComprobante = "RECIBO", r, total = r.v_total, descuento = 0@).
                                  Select(Function(a) New With {
                        .Comprobante = $"{a.vTipoComprobante} {a.r.tipo}",
                        .Fecha = a.r.fechahora.Date,
                        .Numero = CStr(a.r.nro_recibo),
                        .Nombre = a.r.Cliente.ApeyNom,
                        .cantProd = CDec(a.r.lst_ReciboLinea.Count),
                        .descuento = a.descuento,
                        .Total = a.total,
                        .recaudado = a.r.lst_Pago.FindAll(Function(x) x.Forma_pago.vContado).Sum(Function(x) x.ImportePesos),
                        .vDocum = a.r.tipo,
                        .anulado = a.r.anulado,
                        .vTipoComprobante = a.vTipoComprobante,
                        .vTipoComprobante_prefijo = "",
                        .vDescuento = 0@,
                        .pto_vta_id = a.r.pto_vta_id,
                        .pto_vta_nombre = reporte.getPtoVtaNro(a.r.pto_vta_id),
                        .esFactura = False,
                        .v_Comprobante = $"30{a.r.tipo}",
                        .Servicios = "",
                        .Productos = "",
                        .Conceptos = ""
                    }).ToList
                'Facturacion remito
                Dim lstRmDatos = (From r In lstRm
                                  Select r, pertenece = If(String.IsNullOrWhiteSpace(r.pertenece), r.vPertenece, r.pertenece)).
                                  Select(Function(a) New With {
                        .v_TipoComprobante = $"REMITO {a.pertenece}",
                        .r = a.r,
                        .importe = If(mostrarCostosRemitos, a.r.v_totalCosto, 0@),
                        .total_pagos = 0@,
                        .pertenece = a.pertenece
                    }).
                    Select(Function(a) New With {
                        .Comprobante = $"{a.v_TipoComprobante}",
                        .Fecha = a.r.fecha,
                        .Numero = a.r.v_Numero,
                        .Nombre = a.r.empresa_proveedor_id,
                        .cantProd = 0@,
                        .descuento = a.r.v_descuento,
                        .Total = a.importe,
                        .recaudado = a.total_pagos,
                        .vDocum = a.r.tipo,
                        .anulado = If(a.r.fecha_baja <> "", 1, 0),
                        .vTipoComprobante = $"REMITO {a.pertenece}",
                        .vTipoComprobante_prefijo = "",
                        .vDescuento = a.r.v_descuento,
                        .pto_vta_id = a.r.pto_vta_id,
                        .pto_vta_nombre = reporte.getPtoVtaNro(a.r.pto_vta_id),
                        .esFactura = False,
                        .v_Comprobante = $"40{a.r.tipo}",
                        .Servicios = "",
                        .Productos = "Otros conceptos",
                        .Conceptos = ""
                    }).ToList
                ' Union de datos

                Dim lstAll = lstFcDatos.Union(lstRcDatos).Union(lstRmDatos).ToList

                ' lstAll holds invoices, then receipts, then remitos. The three projections must
                ' keep identical property names, order and types so they share one anonymous type.
                ' Having no Key properties, those rows compare by reference, so Union drops none
                ' of them. Remito rows use code prefix 40, take v_totalCosto only when
                ' mostrarCostosRemitos is set, and keep recaudado at 0. They set anulado to 1 when
                ' fecha_baja is non-empty, and fall back to vPertenece when pertenece is blank.
                .ctbComprobantes.DataSource = lstAll

                Dim lst As New List(Of Orden)
                ' Remito rows always set Productos, so any loaded remito makes this grouping
                ' available.
                If lstAll.Exists(Function(x) x.Productos <> "") Then lst.Add(New Orden("producto_stk_id", "Productos"))
                ' Servicios is offered only while active job categories exist, even if some
                ' invoices reference orders.
                If ClsEnumerados.Instancia.lstTrabajoCategoriaActivas.Count > 0 Then
                    If lstAll.Exists(Function(x) x.Servicios <> "") Then lst.Add(New Orden("orden_id", "Servicios"))
                End If
                If lstAll.Exists(Function(x) x.Conceptos <> "") Then lst.Add(New Orden("servicio_id", "Conceptos"))
                ' This fallback keeps tipofc from ever receiving an empty list of values.
                If Not lst.Any Then lst.Add(New Orden("recibo_id", "Recibos"))
                'Armo el parametro con las agrupaciones a mostrar
                With .ReportParameters("tipofc")
                    .AvailableValues.DisplayMember = "valor"
                    .AvailableValues.ValueMember = "id"
                    .AvailableValues.DataSource = lst
                    ' Every available grouping starts selected.
                    .Value = lst.Select(Function(f) f.id).ToArray
                End With

                'Comprobante habilitados en el parametro
                Dim lstCodComp = (From c In lstAll
                                  Group c By c.v_Comprobante Into Group
                                  Select id = Group.First.v_Comprobante, v_Comprobante).
                                  OrderBy(Function(a) a.v_Comprobante).ToList

                'Armo el parametro con los comprobantes del filtro
                With .ReportParameters("tipoComp")
                    ' Both members point to the same code text, for example 20B, since id is taken
                    ' from the group's first row.
                    .AvailableValues.DisplayMember = "id"
                    .AvailableValues.ValueMember = "v_Comprobante"
                    .AvailableValues.DataSource = lstCodComp
                    ' Every code found in the data starts selected. The OrderBy above lists them
                    ' grouped by prefix: invoices, credit notes, receipts, then remitos.
                    .Value = lstCodComp.Select(Function(x) x.id).ToArray
                End With

            End With
        End Sub

    End Class

End Class
