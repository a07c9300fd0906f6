' Fills a Telerik report for one picking order. CargarDatos writes the header fields, loads lot
' stock when any line has a lot-controlled product, narrows columns when the deliveries belong to
' more than one entity, then binds detail rows to ctbOrdenPickeoLinea. The detail rows come from
' joining picking lines, picking-delivery links, delivery orders and their lines. getUltimosLotes
' totals lot stock per product, expiry and lot number into lstProdLote, which getLote reads to
' format lot text.
Imports modEntities

Partial Public Class rptPickeo
    Inherits Telerik.Reporting.Report

    Sub CargarDatos(OrdenPickeo As orden_pickeo)
        With OrdenPickeo
            ' HEADER
            Me.txtNroPickeo.Value = .nro_orden
            ' Only lines with producto_id above zero count, both here and in the quantity sum. For
            ' example, lines with product ids 5, 7 and 0 and quantities 3, 2 and 4 give 2 items
            ' and "5" articles.
            Me.txtCantItems.Value = .lstOrdenPickeoLinea.FindAll(Function(x) x.producto_id > 0).Count
            Me.txtCantArt.Value = CStr(.lstOrdenPickeoLinea.FindAll(Function(x) x.producto_id > 0).Sum(Function(pl) pl.cantidad_pickear))

            Me.txtFechaPickeo.Value = .fechahora
            ' The earliest delivery by fecha_entrega is used. First throws if vlstOrdenEntrega is
            ' empty, so the order needs at least one delivery order.
            Dim OrdenEntregaMin As Date = .vlstOrdenEntrega.OrderBy(Function(x) x.fecha_entrega).First.vHoraHastaAdic
            Me.txtFechaReparto.Value = .vlstOrdenEntrega.OrderBy(Function(x) x.fecha_entrega).First.fecha_entrega.ToShortDateString
            ' The hours come from the earliest delivery's fecha_entrega and its vHoraHastaAdic.
            ' For example, hours 9 and 13 append " (9hs - 13hs)".
            Me.txtFechaReparto.Value &= " (" & .vlstOrdenEntrega.OrderBy(Function(x) x.fecha_entrega).First.fecha_entrega.Hour & "hs - " & OrdenEntregaMin.Hour & "hs)"

            Dim lstOrdenPickeoEntrega = modEntities.orden_pickeo_entrega.FillListByOrdenPickeo(.id, ClsVariablesSesion.Instancia.getConn)

            'Comparar las 3 listas para generar un set unico know para la entidad de las ordenes entrega
            Dim lstOrdenEntregaLinea As New List(Of orden_entrega_linea)
            ' Flattens every delivery order's lines into one list, so the join below can match
            ' them by order id and product.
            For Each oe As orden_entrega In .vlstOrdenEntrega
                lstOrdenEntregaLinea.AddRange(oe.lstOrdenEntregaLinea)
            Next

            Dim HayControlLote As Boolean = .lstOrdenPickeoLinea.Exists(Function(x) x.Producto.control_lote)
            If HayControlLote Then
                ' Takes distinct product ids, so each lot-controlled product is queried once.
                Dim lstProdLotes = .lstOrdenPickeoLinea.Where(Function(x) x.Producto.control_lote).Select(Function(x) x.producto_id).Distinct.ToList
                Me.lstProdLote = Me.getUltimosLotes(lstProdLotes)
            End If

            ' With several entities, the description fields give up the lot column's width, and
            ' the check columns are halved. For example, a width of 2 becomes 1.
            If .vlstOrdenEntrega.Select(Function(x) x.entidad_id).Distinct.Count > 1 Then 'SI ES DIFERENTE ENTIDAD
                If HayControlLote Then
                    Me.txtEncabezadoDesc.Width = Me.txtEncabezadoDesc.Width - Me.txtLote.Width
                    Me.txtTituloRubro.Width = Me.txtTituloRubro.Width - Me.txtLote.Width
                    Me.txtDescripcion.Width = Me.txtDescripcion.Width - Me.txtLote.Width
                End If

                Dim AnchoCheck = Me.txtEncabezadoCheck.Width / 2
                Me.txtEncabezadoCheck.Width = AnchoCheck
                Me.txtCheckDetalle.Width = AnchoCheck
                Me.txtCheckRubro.Width = AnchoCheck
            End If

            ' Each picking line joins every picking-delivery link of its picking order, then the
            ' delivery order, then that delivery's line for the same product. The result is one
            ' row per picking line per delivery that contains that product. Deliveries lacking the
            ' product yield no row for it.
            Dim Result = From opl In .lstOrdenPickeoLinea
                         Join ope In lstOrdenPickeoEntrega On opl.orden_pickeo_id Equals ope.orden_pickeo_id
                         Join oe In .vlstOrdenEntrega On ope.orden_entrega_id Equals oe.id
                         Join oel In lstOrdenEntregaLinea On oe.id Equals oel.orden_entrega_id And opl.producto_id Equals oel.producto_id
                         Select New With {.prod_id = opl.producto_id,
                                          .prod_codigo = opl.Producto.codigo,
                                          .prod_control_lote = opl.Producto.control_lote,
                                          .prod_descripcion = opl.Producto.certificacion & " " &
                                                       opl.Producto.descripcion_corta & " " &
                                                       opl.Producto.venta_cantidad & " " &
                                                       opl.Producto.venta_unidad_medida.abreviacion,
                                          .prod_ean = opl.Producto.ean_caja,
                                          .oe_id = oe.id,
                                          .oe_fechaentrega = oe.fecha_entrega,
                                          .entidad_desc = oe.entidad.descripcion,
                                          .oel_cantidad = oel.cantidad_pickear,
                                          .oel_desc_extra = oel.descripcion_extra,
                                          .check = False
                                     }

            ' The LINQ query is deferred, so it runs when the table enumerates its data source.
            Me.ctbOrdenPickeoLinea.DataSource = Result

        End With
        Me.txtCodBarPickeo.Value = OrdenPickeo.nro_orden
    End Sub

    ''' <summary>
    ''' When lstDepIds is Nothing, the branch deposits from ClsEnumerados are used.
    ''' </summary>
    Private Function getUltimosLotes(lstProdIds As List(Of Integer), Optional lstDepIds As List(Of Integer) = Nothing) As List(Of producto_lote)

        Dim lstUltimosLotes As New List(Of producto_lote)
        Dim lstProductosLote As New List(Of producto_lote)

        'Valor x Defecto, los depositos de Sucursal
        If lstDepIds Is Nothing Then
            Dim lstDepositos = ClsEnumerados.Instancia.lst_DepositoSucursal
            lstProductosLote = producto_lote.FillListByProdDepositos(lstProdIds, lstDepositos.Select(Function(x) x.id).ToList, ClsVariablesSesion.Instancia.getConn, True, Date.Now)
        Else
            lstProductosLote = producto_lote.FillListByProdDepositos(lstProdIds, lstDepIds, ClsVariablesSesion.Instancia.getConn, True, Date.Now)
        End If

        ' Merges the same product, expiry and lot across deposits by summing cantidad. For
        ' example, quantities 3 and 4 of one lot become 7. Results are ordered by product id, then
        ' expiry.
        Dim lstSumTotal = (From l In lstProductosLote
                           Group By l.producto_id, l.vencimiento, l.nro_lote Into linea = Group
                           Select linea.First.Producto, linea.First.vencimiento, linea.First.nro_lote, cantidad = linea.Sum(Function(x) x.cantidad)
                           Order By Producto.id, vencimiento).ToList

        For Each Pl In lstSumTotal.ToList
            ' The new objects carry only product id, quantity, expiry and lot number.
            Dim pl_lote As New producto_lote
            pl_lote.producto_id = Pl.Producto.id
            pl_lote.cantidad = Pl.cantidad
            pl_lote.vencimiento = Pl.vencimiento
            pl_lote.nro_lote = Pl.nro_lote
            lstUltimosLotes.Add(pl_lote)
        Next

        Return lstUltimosLotes
    End Function

    Private Function getLote(IdProd As Integer) As String
        ' FindAll keeps list order, so this product's lots are in ascending expiry.
        Dim lista = Me.lstProdLote.FindAll(Function(x) x.producto_id = IdProd)

        If lista IsNot Nothing Then
            If lista.Count = 1 Then
                ' A single lot is shown as expiry in dd/MM/yy, followed by the quantity in
                ' parentheses.
                Return String.Format("{0} ({1})", lista.First.vencimiento.ToString("dd/MM/yy"), lista.First.cantidad)
            ElseIf lista.Count > 1 Then
                Dim str As String = ""
                ' With several lots, only the first two, which expire earliest, are listed, each
                ' ending in a line break.
                For x = 0 To 1
                    str = str & String.Format("{0} ({1}) {2}", lista(x).vencimiento.ToString("dd/MM/yy"), lista(x).cantidad, vbCrLf)
                Next
                Return str
            Else
                ' A product with no lot stock shows "-".
                Return "-"
            End If
        Else
            Return "-"
        End If
    End Function

End Class
