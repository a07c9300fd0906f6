' Preloads everything a route sheet's receipts need for the report, so rendering does not query
' row by row. Invoices are collected from the receipts. Each related table is then read in a
' single batch by a list of ids and grouped into dictionaries keyed by the owning id. The results
' are attached to the shared invoice, line, order and product objects. The order of steps matters:
' invoice lines must be loaded before prices, order lines and products, because those queries take
' the line and product ids gathered from them.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEstilos.modReportes
Imports modEntities
Imports Telerik.Reporting.Processing
Imports modEntities.ClsVariablesSesion
Imports modFunciones
Imports modEntities.modelReportes
Partial Public Class rptHojaComprobantes
    Inherits Telerik.Reporting.Report

#Region "Precargas - OPTIMIZE"

    ''' <summary>
    ''' Works in place on the passed objects and returns nothing. Every load uses the session
    ''' connection from ClsVariablesSesion.Instancia.getConn.
    ''' </summary>
    Private Shared Sub PrecargarParaElArmado(HojadeRuta As hoja_ruta, comprobantes As List(Of hoja_ruta_comprobante))
        ' A null or empty receipt list ends the method before any query runs.
        If comprobantes Is Nothing OrElse comprobantes.Count = 0 Then Return

        ' The back-reference to the route sheet is set before the invoice check, so receipts
        ' without an invoice still receive it.
        For Each comp In comprobantes
            comp.Hoja_ruta = HojadeRuta
        Next

        ' 1. COMPRAS: Facturas y líneas
        Dim facturas = comprobantes.Where(Function(hrc) hrc.Factura IsNot Nothing AndAlso hrc.Factura.id > 0).Select(Function(hrc) hrc.Factura).ToList()
        ' Receipts whose invoice is Nothing or has an id of 0 or less are skipped. If none remain,
        ' nothing else is loaded, since every later query starts from these invoices.
        If facturas.Count = 0 Then Exit Sub

        'LINEAS
        Dim facturasids = facturas.Select(Function(f) f.id).Distinct().ToList()
        ' Two receipts that reference invoice 7 yield a single id 7, so its lines are read once.
        ' The invoice objects themselves are not deduplicated, and both get the same lists.
        Dim Lineas As List(Of factura_linea) = factura_linea.FillListByFacturaIDS(facturasids, ClsVariablesSesion.Instancia.getConn)

        'Creo los diccioanrios
        '1. ARMO diccionario para 
        Dim dictFacturaLineas As Dictionary(Of Integer, List(Of factura_linea)) = Lineas.GroupBy(Function(x) x.factura_id).
             ToDictionary(Function(g) g.Key, Function(g) g.ToList())

        Dim impuestos As List(Of factura_impuesto) = factura_impuesto.FillListByFacturaIDS(facturasids, ClsVariablesSesion.Instancia.getConn)
        ' Lines and taxes are grouped by factura_id. For example, lines with factura_id 7, 7 and 9
        ' become {7: two lines, 9: one line}, which are later looked up per invoice through
        ' ObtenerListaRpt.
        Dim dictFacturaImpuestos As Dictionary(Of Integer, List(Of factura_impuesto)) = impuestos.GroupBy(Function(x) x.factura_id).
             ToDictionary(Function(g) g.Key, Function(g) g.ToList())

        'ENTIDADES - 5 AGOSTO 2024
        Dim EntidadIDS As List(Of Integer) = facturas.Select(Function(f) f.entidad_id).Distinct().ToList()
        Dim Entidades As List(Of entidad) = entidad.FillListByEntidadIds(EntidadIDS, ClsVariablesSesion.Instancia.getConn)
        ' GroupBy followed by First keeps one entity per id. ToDictionary alone would throw if the
        ' batch returned the same id twice.
        Dim DictEntidades As Dictionary(Of Integer, entidad) = Entidades.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First())

        'CLIENTES SEGUN EntidadIDS
        Dim TmpCliente As List(Of cliente) = cliente.FillListByClienteIds(EntidadIDS, ClsVariablesSesion.Instancia.getConn)
        'Creo el dictionario de Clientes
        Dim dictCliente As Dictionary(Of Integer, cliente) = TmpCliente.GroupBy(Function(x) x.entidad_id).ToDictionary(Function(g) g.Key, Function(g) g.First())

        'Cliente Sucursal
        Dim sucursalids_con_valor = facturas.Where(Function(f) f.cliente_sucursal_id > 0).Select(Function(f) f.cliente_sucursal_id).Distinct().ToList()
        ' Only invoices with a cliente_sucursal_id above 0 contribute ids. Invoices without a
        ' branch are never matched against the branch dictionary.
        Dim clientesucursalid As List(Of cliente_sucursal) = cliente_sucursal.FillListByClienteSucursalIds(sucursalids_con_valor, ClsVariablesSesion.Instancia.getConn)

        'Creo el dictionaro de Clientes Sucursales
        Dim dictClienteSucursal As Dictionary(Of Integer, cliente_sucursal) = clientesucursalid.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First())
        'FILTRO la lista de entidad para los proveedores

        Dim Listentidades = DictEntidades.Values.ToList()
        ' Provider data is loaded only for entities actually returned by the entity query and
        ' having an id above 0, not for every id requested.
        Dim EntidadIDSProveedor As List(Of Integer) = Listentidades.Where(Function(e) e IsNot Nothing AndAlso e.id > 0).Select(Function(e) e.id).Distinct().ToList()

        ' When no usable entity came back, providers and characteristics are not queried at all,
        ' and those entity lists stay as they were.
        If EntidadIDSProveedor.Count > 0 Then
            'PROVEEDORES
            Dim TmpProveedores As List(Of proveedor) = proveedor.FillListByEntidadIDS(EntidadIDSProveedor, ClsVariablesSesion.Instancia.getConn)
            ' An entity can have several provider rows, so the groups keep full lists instead of
            ' taking the first row.
            Dim DictProveedores As Dictionary(Of Integer, List(Of proveedor)) = TmpProveedores.GroupBy(Function(x) x.entidad_id).ToDictionary(Function(g) g.Key, Function(g) g.ToList())
            'Aplico los proveedoes a las entidades
            For Each entidadactual In Listentidades
                If entidadactual Is Nothing Then Continue For
                Dim tmpproveedor As List(Of proveedor) = Nothing
                ' An entity with no provider row gets an empty list rather than Nothing, so report
                ' code can iterate lst_Proveedor without a null check.
                If DictProveedores.TryGetValue(entidadactual.id, tmpproveedor) = False Then
                    tmpproveedor = New List(Of proveedor)
                End If
                entidadactual.lst_Proveedor = tmpproveedor
            Next

            'Precarga caracteristicas de la entidad
            'ENTIDAD CARACTERISTICAS
            Dim LstEntidadCaracteristica = entidad_caracteristica.FillListByEntidadIds(EntidadIDSProveedor, ClsVariablesSesion.Instancia.getConn)
            ' Characteristics are grouped by entity_id and attached the same way, with an empty
            ' list when an entity has none.
            Dim DictEntidadCaracteristica As Dictionary(Of Integer, List(Of entidad_caracteristica)) = LstEntidadCaracteristica.GroupBy(Function(x) x.entidad_id).ToDictionary(Function(g) g.Key, Function(g) g.ToList())
            'Aplico caracteristicas a las entidades
            For Each proveedorActual In Listentidades
                If proveedorActual Is Nothing Then Continue For
                Dim tmpEntidadCaracteristica As List(Of entidad_caracteristica) = Nothing
                If DictEntidadCaracteristica.TryGetValue(proveedorActual.id, tmpEntidadCaracteristica) = False Then
                    tmpEntidadCaracteristica = New List(Of entidad_caracteristica)
                End If
                proveedorActual.lstEntidadCaracteristica = tmpEntidadCaracteristica
            Next
        End If

        'Asigno los valores que me faltan para las Facturas:
        'VOY A LA LISTA DE FACTURAS Y APLICO LO QUE FALTA
        For Each item In facturas

            'Le paso el detalle de la factura
            item.lst_FacturaLinea = ObtenerListaRpt(dictFacturaLineas, item.id)
            ' Lines and taxes are attached by invoice id. Entity and customer are then matched by
            ' the invoice's entidad_id, and the branch by cliente_sucursal_id. A property with no
            ' match is left unchanged.
            item.lst_FacturaImpuesto = ObtenerListaRpt(dictFacturaImpuestos, item.id)

            'Le paso la entidad
            If DictEntidades.ContainsKey(item.entidad_id) Then item.Entidad = DictEntidades(item.entidad_id)

            'Le paso el cliente
            If dictCliente.ContainsKey(item.entidad_id) Then item.Cliente = dictCliente(item.entidad_id)

            'le paso la cliente_sucursal
            If dictClienteSucursal.ContainsKey(item.cliente_sucursal_id) Then item.ClienteSucursal = dictClienteSucursal(item.cliente_sucursal_id)
        Next

        'LINEAS
        If Lineas.Count Then
            'Obtenemos la lista de factura_linea 
            Dim lineasids As List(Of Integer) = Lineas.Select(Function(fl) fl.id).Distinct().ToList()
            'ahora obtenemos las facturas precio a traves de lineasids
            Dim FacturaLIneaPrecioList As List(Of factura_linea_precio) = factura_linea_precio.FillListByFacturaLineaIDS(lineasids, ClsVariablesSesion.Instancia.getConn)
            ' Prices may be several per line, so they are grouped into lists by factura_linea_id.
            Dim dictFacturalineaprecio = FacturaLIneaPrecioList.GroupBy(Function(x) x.factura_linea_id).
        ToDictionary(Function(g) g.Key, Function(g) g.ToList())
            'Obtenemos los pedido_linea de las lineas
            Dim pedidolinea As List(Of pedido_linea) = pedido_linea.FillListByFacturaLineaIds(lineasids, ClsVariablesSesion.Instancia.getConn)
            'Armamos el diccionario de pedidio linea
            Dim dictPedidolinea = pedidolinea.GroupBy(Function(x) x.factura_linea_id).ToDictionary(Function(g) g.Key, Function(g) g.First())
            'Segunda Iteracion, aplicamos los precios y el pedido_linea a las lineas
            For Each flpActual In Lineas

                'Primero le paso los precios de la linea
                flpActual.lst_Factura_Linea_Precio = ObtenerListaRpt(dictFacturalineaprecio, flpActual.id)
                ' Only the first order line per invoice line is kept. A line with no order line
                ' gets a new empty pedido_linea, so report expressions can read its fields without
                ' checking for Nothing.
                If dictPedidolinea.ContainsKey(flpActual.id) Then
                    flpActual.Pedido_linea = dictPedidolinea(flpActual.id)
                Else
                    flpActual.Pedido_linea = New pedido_linea
                End If

            Next


            'Tomamos el resultante y le asignamos los pedidos que faltan
            Dim Linea_pedido_ids As List(Of Integer) = pedidolinea.Where(Function(pl) pl.pedido_id > 0).Select(Function(pl) pl.pedido_id).Distinct().ToList()
            ' Order lines with pedido_id 0 or below are excluded, so the order query runs only
            ' when at least one line references a real order.
            If Linea_pedido_ids.Count > 0 Then
                Dim lstPedidos As List(Of pedido) = pedido.FillListByPedidoIdsIds(Linea_pedido_ids, ClsVariablesSesion.Instancia.getConn)

                'Aplicamos los pedidos que nos faltan a los pedidos_linea
                Dim DictPedidos As Dictionary(Of Integer, pedido) = lstPedidos.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First())

                Dim pedidosucursalid = lstPedidos.Where(Function(p) p.cliente_sucursal_id > 0).Select(Function(p) p.cliente_sucursal_id).Distinct().ToList()
                ' Count is used as a Boolean here, so any nonzero count enters the block.
                If pedidosucursalid.Count Then
                    Dim pedidosucursal = cliente_sucursal.FillListByClienteSucursalIds(pedidosucursalid, ClsVariablesSesion.Instancia.getConn)
                    Dim dictpedidosucursal = pedidosucursal.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First())
                    For Each pedidoactual As pedido In lstPedidos
                        ' Orders carry their own branch, which is loaded separately from the
                        ' invoice branches. An order whose branch is missing from the result keeps
                        ' its current ClienteSucursal.
                        If pedidoactual.cliente_sucursal_id > 0 AndAlso dictpedidosucursal.ContainsKey(pedidoactual.cliente_sucursal_id) Then
                            pedidoactual.ClienteSucursal = dictpedidosucursal(pedidoactual.cliente_sucursal_id)
                        End If
                    Next
                End If

                'Aplico pedidos a Pedido_linea
                For Each pedido_linea_aPlicar In pedidolinea
                    ' Orders are attached to the same pedido_linea objects already placed on the
                    ' invoice lines, so those lines see them too. The empty placeholders created
                    ' above are not in this list and get no order.
                    If pedido_linea_aPlicar.pedido_id > 0 AndAlso DictPedidos.ContainsKey(pedido_linea_aPlicar.pedido_id) Then
                        pedido_linea_aPlicar.Pedido = DictPedidos(pedido_linea_aPlicar.pedido_id)
                    End If
                Next

            End If
        End If

        'PRODUCTOS
        Dim ProductoIDS As List(Of Integer) = Lineas.Where(Function(fl) fl.producto_id > 0).Select(Function(fl) fl.producto_id).Distinct().ToList()
        ' Product ids come from all loaded lines, de-duplicated and limited to ids above 0.
        ' Product queries run only when at least one line has a product.
        If ProductoIDS.Count > 0 Then
            'productos
            Dim ListProductos As List(Of producto) = producto.FillListByIds(ProductoIDS, ClsVariablesSesion.Instancia.getConn, Nothing)
            'Creo el diccionario de productos
            Dim DictProductos As Dictionary(Of Integer, producto) = ListProductos.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First())

            'Producto_calculoADD
            Dim producto_calculoLst = producto_calculo.FillListByProductoIds(ProductoIDS, ClsVariablesSesion.Instancia.getConn, ClsVariablesSesion.Instancia.Empresa.id, 0, Nothing, DateTime.MinValue, Nothing)
            ' Calculation rows are read for the session company's id, with the remaining arguments
            ' fixed, and grouped by producto_id. They are attached to each product before the
            ' products are assigned to lines.
            Dim dictProductoCalculo = producto_calculoLst.GroupBy(Function(x) x.producto_id).
                 ToDictionary(Function(g) g.Key, Function(g) g.ToList())

            For Each ProdActual In ListProductos
                ProdActual.lstProductoCalculo = ObtenerListaRpt(dictProductoCalculo, ProdActual.id)
            Next

            ' Because a product appears once in DictProductos, every line that refers to it shares
            ' the same producto instance.
            For Each lin In Lineas
                '-EXTRA> Asigno el Producto de la linea
                If lin.producto_id > 0 AndAlso DictProductos.ContainsKey(lin.producto_id) Then
                    lin.Producto = DictProductos(lin.producto_id)
                End If
            Next
        End If


        'PRODUCTOS STK
        Dim ProductoSTKids As List(Of Integer) = Lineas.Where(Function(fl) fl.producto_stk_id > 0).Select(Function(fl) fl.producto_stk_id).Distinct().ToList()
        ' Stock products are handled on their own, keyed by producto_stk_id. A line can therefore
        ' carry a stock product, a product, both or neither.
        If ProductoSTKids.Count > 0 Then
            Dim ListProductoStk As List(Of producto_stk) = producto_stk.FillListByIds(ProductoSTKids, ClsVariablesSesion.Instancia.getConn)
            Dim DictProductoStk As Dictionary(Of Integer, producto_stk) = ListProductoStk.GroupBy(Function(x) x.id).ToDictionary(Function(g) g.Key, Function(g) g.First)
            For Each ItemLinea In Lineas
                If ItemLinea.producto_stk_id > 0 AndAlso DictProductoStk.ContainsKey(ItemLinea.producto_stk_id) Then
                    ' Lines whose stock id has no matching row keep their current Producto_stk
                    ' value.
                    ItemLinea.Producto_stk = DictProductoStk(ItemLinea.producto_stk_id)
                End If
            Next
        End If

    End Sub

#End Region

End Class
