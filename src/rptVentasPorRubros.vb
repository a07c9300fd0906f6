' Loads sales data grouped by rubro into a Telerik report. CargarDatos writes the filter header,
' fetches invoice lines for the date range, attaches their invoices, processes, stock items and
' cost calculation rows, and projects each line into a row with margin figures held in
' lstVtasProd. When fornitura types are configured, it repeats this for order-based lines joined
' to their FORNITURA components and appends those rows. lstPS is then cut down to the stock items
' that appear in the rows, and report parameters are built, with property parameters only when
' requested. Option Compare Text makes the = string comparisons in this file case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class rptVentasPorRubros
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Fills the header, the data lists and the parameters in one call. A Nothing lstRubro,
    ''' sucursal or conciliados means no filter on that dimension, and the same values go to both
    ''' sales queries.
    ''' </summary>
    Public Sub CargarDatos(desde As Date, hasta As Date, Optional lstRubro As List(Of rubro) = Nothing, Optional sucursal As sucursal = Nothing, Optional conciliados? As Boolean = Nothing, Optional mostrarPropiedades As Boolean = False)
        picLogoEmpresa.Value = FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        ' The header is rebuilt from scratch on each call, so the appends below never pile up from
        ' an earlier run.
        txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString & vbNewLine

        ' A given rubro list, even an empty one, gets no rubro caption here; only Nothing adds the
        ' all-rubros text.
        If lstRubro Is Nothing Then
            txtFechas.Value += "Todos los Rubros - "
        End If

        ' Stored in the field so the property parameters at the end of the method follow the
        ' caller's choice.
        mostrarProp = mostrarPropiedades

        ' With a nullable Boolean, Nothing = False gives Nothing, which If treats as false. So
        ' this branch runs only for an explicit False, and the next check covers Nothing; True
        ' adds no caption.
        If conciliados = False Then
            txtFechas.Value += vbNewLine & "Operaciones de Prueba "
        End If
        If conciliados Is Nothing Then
            txtFechas.Value += vbNewLine & "Todas las Operaciones "
        End If

        ' Zero stands for no branch and is what the queries receive when sucursal is Nothing.
        Dim sucursal_id As Integer = 0
        If sucursal IsNot Nothing Then
            txtFechas.Value += sucursal.v_EmpresaSucursal
            sucursal_id = sucursal.id
        End If

        Dim fechaImpresion As Date = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " & fechaImpresion.ToShortDateString & " " & fechaImpresion.ToShortTimeString

        ' Direct sales lines, filtered by dates, rubros, branch and conciliados; every later list
        ' is derived from this one.
        Dim lstFl As List(Of factura_linea) = factura_linea.FillListVentasByFechasRubros(ClsVariablesSesion.Instancia.getConn, desde, hasta, lstRubro, sucursal_id, conciliados)
        ' Returns the invoices of these lines; the join at the projection keeps only lines whose
        ' invoice appears here.
        Dim lstF As List(Of factura) = factura_linea.CargarRelaciones(lstFl)
        ' Lines with producto_stk_id 0 have no stock item and are skipped. GroupBy id plus First
        ' keeps one stock item per id when several lines sell the same item.
        Dim lstProdStk As List(Of producto_stk) = lstFl.FindAll(Function(x) x.producto_stk_id > 0).Select(Function(x) x.Producto_stk).GroupBy(Function(x) x.id).Select(Function(g) g.First()).ToList
        ' Distinct so each process is loaded once, then attached to every invoice that uses it; an
        ' invoice whose process is not found gets Nothing.
        Dim lstProcId As List(Of Integer) = (From x As factura In lstF Select x.proceso_id).Distinct.ToList
        Dim lstProc As List(Of proceso) = proceso.FillListByProcesoIds(lstProcId, ClsVariablesSesion.Instancia.getConn)

        For Each ft As factura In lstF
            ft.Proceso = lstProc.Find(Function(x) x.id = ft.proceso_id)
        Next

        ' Must run before the next loop, which reads ps.Producto and pd.lstProductoCalculo from
        ' these stock items.
        producto_stk.CargarRelaciones(lstProdStk)

        Dim lstPc As New List(Of producto_calculo)

        ' Grouping by producto_id adds each product's calculation rows once, even when several
        ' stock items share the product.
        For Each pd As producto In (From ps In lstProdStk Group By ps.producto_id Into Group Select Group.First().Producto)
            lstPc.AddRange(pd.lstProductoCalculo)
        Next

        ' A line becomes a row only if its invoice, its stock item and a calculation row passing
        ' the Where were all found; a product with two passing calculation rows yields its line
        ' twice. Example: precio 150, precioSinImp 120, costo 100 gives porcUtilidadCosto 0.5,
        ' descUtilidad 50, porcUtilidadPrecio 0.2 and descUtilidadPrecio 20; with costo 0 both
        ' percentages are 0. moneda_id takes moneda_base_id whenever that is nonzero.
        lstVtasProd = (From fl In lstFl
                       Join f In lstF On fl.factura_id Equals f.id
                       Join ps In lstProdStk On fl.producto_stk_id Equals ps.id
                       Join pc In lstPc On ps.producto_id Equals pc.producto_id
                       Where pc.empresa_id = ClsVariablesSesion.Instancia.Empresa.id And pc.proveedor_id = 0 And pc.Tipo_producto_calculo.tipo.ToUpper = "COSTO BRUTO" And pc.Tipo_producto_calculo.formacalculo.ToUpper = "IMPORTE"
                       Select factura_linea_id = fl.id,
                              fl.producto_stk_id,
                              fl.vOrden,
                              fl.factura_id,
                              fl.descripcion,
                              fl.fecha,
                              fl.rubro_id,
                              fl.StringRubro,
                              fl.v_CodigoBarra,
                              fl.cod_bar,
                              fl.cod_bar_proveedor,
                              fl.cant,
                              fl.precio,
                              fl.precioSinImp,
                              fl.costo,
                              fl.mix,
                              fl.nombre_moneda,
                              fl.costovar,
                              fl.moneda_id,
                              fl.moneda_base_id,
                              fl.mixPromo,
                              fl.proveedor_id,
                              fl.marca_id,
                              fl.v_Marca,
                              sucursalId = fl.sucursal_id,
                              fl.lstPV
                       ).ToList.Select(Function(l) New With {
                                            .moneda_id = If(l.moneda_base_id = 0, l.moneda_id, l.moneda_base_id),
                                            .nombre_moneda = l.nombre_moneda,
                                            .costoVar = l.costovar,
                                            .porcUtilidadCosto = If(l.costo = 0, 0, ((l.precio - l.costo) / l.costo)),
                                            .descUtilidad = (l.precio - l.costo),
                                            .porcUtilidadPrecio = If(l.costo = 0, 0, ((l.precioSinImp - l.costo) / l.costo)),
                                            .descUtilidadPrecio = (l.precioSinImp - l.costo),
                                            .cant = l.cant,
                                            .costo = l.costo,
                                            .precio = l.precio,
                                            .precioSinImp = l.precioSinImp,
                                            .descripcion = l.descripcion,
                                            .factura_linea_id = l.factura_linea_id,
                                            .factura_id = l.factura_id,
                                            .StringRubro = l.StringRubro,
                                            .fecha = l.fecha,
                                            .rubro_id = l.rubro_id,
                                            .producto_stk_id = l.producto_stk_id,
                                            .v_CodigoBarra = l.v_CodigoBarra,
                                            .cod_bar = l.cod_bar,
                                            .cod_bar_proveedor = l.cod_bar_proveedor,
                                            .mix = l.mix,
                                            .mixPromo = l.mixPromo,
                                            .vOrden = l.vOrden,
                                            .proveedor_id = l.proveedor_id,
                                            .marca_id = l.marca_id,
                                            .v_Marca = l.v_Marca,
                                            .sucursal_id = l.sucursalId,
                                            .lstPV = l.lstPV,
                                            .Tcosto = "COSTO",
                                            .TUtil = "UTILIDAD",
                                            .TPrecio = "PRECIO",
                                            .TporcUtil = "UTILCOSTO"
                                            }).ToList
        ' lstPS is a field, so clearing it stops stock items from an earlier call from mixing with
        ' this one.
        lstPS.Clear()
        lstPS.AddRange(lstProdStk)
        ' The order-based query runs only when at least one fornitura type is configured;
        ' otherwise the report holds direct sales only.
        If ClsEnumerados.Instancia.lstFornituras.Count > 0 Then
            ' Same filters as the direct query, so both row sets cover the same period, rubros and
            ' branch.
            Dim lstFlOrd As List(Of factura_linea) = factura_linea.FillListVentasOrdenesByRubros(ClsVariablesSesion.Instancia.getConn, desde, hasta, lstRubro, sucursal_id, conciliados)
            If lstFlOrd.Count > 0 Then
                Dim lstFO As List(Of factura) = factura_linea.CargarRelaciones(lstFlOrd)
                Dim lstProcIdO As List(Of Integer) = (From x As factura In lstFO Select x.proceso_id).Distinct.ToList
                Dim lstProcO As List(Of proceso) = proceso.FillListByProcesoIds(lstProcIdO, ClsVariablesSesion.Instancia.getConn)

                For Each ft As factura In lstFO
                    ft.Proceso = lstProcO.Find(Function(x) x.id = ft.proceso_id)
                Next

                ' Not made distinct, so an order that appears on several lines is passed to the
                ' loader more than once.
                Dim lstOrdenId As List(Of Integer) = (From x As factura_linea In lstFlOrd Select x.orden_id).ToList
                Dim lstOPS As List(Of orden_producto_stk) = orden_producto_stk.FillListByOrdenIds(lstOrdenId, ClsVariablesSesion.Instancia.getConn)

                ' Only components typed FORNITURA remain, so an order with none of them gives no
                ' rows below.
                lstOPS = lstOPS.FindAll(Function(x) x.tipo = "FORNITURA")
                ' Must be followed by CargarRelaciones, since the grouping below reads Producto
                ' and its calculation rows from these items.
                Dim lstPSFor As List(Of producto_stk) = producto_stk.FillListByIds((From x In lstOPS Select x.producto_stk_id).ToList, ClsVariablesSesion.Instancia.getConn)
                producto_stk.CargarRelaciones(lstPSFor)

                Dim lstPcOrd As New List(Of producto_calculo)

                ' Gathers calculation rows for the component products, one set per product, for
                ' the Where filter of the next query.
                For Each pd As producto In (From ps In lstPSFor Group By ps.producto_id Into Group Select Group.First().Producto)
                    lstPcOrd.AddRange(pd.lstProductoCalculo)
                Next

                ' Each row carries the fields of the order's invoice line. The component stock
                ' items and their calculo rows only decide which lines appear and how many times,
                ' and the calculo rows are narrowed as in the direct sales query.
                Dim lstOrdenesFor = (From fl In lstFlOrd
                                     Join f In lstFO On fl.factura_id Equals f.id
                                     Join ops In lstOPS On fl.orden_id Equals ops.orden_id
                                     Join ps In lstPSFor On ops.producto_stk_id Equals ps.id
                                     Join pc In lstPcOrd On ps.producto_id Equals pc.producto_id
                                     Where pc.empresa_id = ClsVariablesSesion.Instancia.Empresa.id And pc.proveedor_id = 0 And pc.Tipo_producto_calculo.tipo.ToUpper = "COSTO BRUTO" And pc.Tipo_producto_calculo.formacalculo.ToUpper = "IMPORTE"
                                     Select factura_linea_id = fl.id,
                                            fl.producto_stk_id,
                                            fl.vOrden,
                                            fl.factura_id,
                                            fl.descripcion,
                                            fl.fecha,
                                            fl.rubro_id,
                                            fl.StringRubro,
                                            fl.v_CodigoBarra,
                                            fl.cod_bar,
                                            fl.cod_bar_proveedor,
                                            fl.cant,
                                            fl.precio,
                                            fl.precioSinImp,
                                            fl.costo,
                                            fl.mix,
                                            fl.nombre_moneda,
                                            fl.costovar,
                                            fl.moneda_id,
                                            fl.moneda_base_id,
                                            fl.mixPromo,
                                            fl.proveedor_id,
                                            fl.marca_id,
                                            fl.v_Marca,
                                            sucursalId = fl.sucursal_id,
                                            fl.lstPV
                                     ).ToList.Select(Function(l) New With {
                                                        .moneda_id = If(l.moneda_base_id = 0, l.moneda_id, l.moneda_base_id),
                                                        .nombre_moneda = l.nombre_moneda,
                                                        .costoVar = l.costovar,
                                                        .porcUtilidadCosto = If(l.costo = 0, 0, ((l.precio - l.costo) / l.costo)),
                                                        .descUtilidad = (l.precio - l.costo),
                                                        .porcUtilidadPrecio = If(l.costo = 0, 0, ((l.precioSinImp - l.costo) / l.costo)),
                                                        .descUtilidadPrecio = (l.precioSinImp - l.costo),
                                                        .cant = l.cant,
                                                        .costo = l.costo,
                                                        .precio = l.precio,
                                                        .precioSinImp = l.precioSinImp,
                                                        .descripcion = l.descripcion,
                                                        .factura_linea_id = l.factura_linea_id,
                                                        .factura_id = l.factura_id,
                                                        .StringRubro = l.StringRubro,
                                                        .fecha = l.fecha,
                                                        .rubro_id = l.rubro_id,
                                                        .producto_stk_id = l.producto_stk_id,
                                                        .v_CodigoBarra = l.v_CodigoBarra,
                                                        .cod_bar = l.cod_bar,
                                                        .cod_bar_proveedor = l.cod_bar_proveedor,
                                                        .mix = l.mix,
                                                        .mixPromo = l.mixPromo,
                                                        .vOrden = l.vOrden,
                                                        .proveedor_id = l.proveedor_id,
                                                        .marca_id = l.marca_id,
                                                        .v_Marca = l.v_Marca,
                                                        .sucursal_id = l.sucursalId,
                                                        .lstPV = l.lstPV,
                                                        .Tcosto = "COSTO",
                                                        .TUtil = "UTILIDAD",
                                                        .TPrecio = "PRECIO",
                                                        .TporcUtil = "UTILCOSTO"
                                                        }).ToList
                ' This works because the member list is identical to the direct sales projection,
                ' so both queries produce the same anonymous type.
                lstVtasProd.AddRange(lstOrdenesFor)
                ' Component stock items join the direct ones; the filter after this block decides
                ' which of them remain.
                lstPS.AddRange(lstPSFor)
            End If
        End If

        ' A stock item is kept once for each row whose producto_stk_id matches its id. An item
        ' sold on three rows appears three times, and one with no row is dropped. Order rows carry
        ' the invoice line's producto_stk_id, so a component item stays only if some row has its
        ' id. The cast to IEnumerable(Of Object) makes v.producto_stk_id a late-bound read.
        lstPS = (From ps In lstPS
                 Join v In CType(lstVtasProd, IEnumerable(Of Object)) On ps.id Equals v.producto_stk_id
                 Select ps).ToList

        ' Receives whether no branch filter was given.
        CrearParametros(sucursal Is Nothing)
        ' Property parameters use the filtered lstPS, so they match only the stock items that
        ' appear in the report rows.
        If mostrarProp Then
            clsPP.CrearParametros(lstPS, MyBase.Report, ctbVentasRub)
        End If

    End Sub

End Class
