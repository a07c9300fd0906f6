' Builds the data for a Telerik report of supplies tied to work orders, with three modes: pending
' at workshops, delivered (write-off) and all associated. The method sets the header and title,
' loads the branch's stock movements, and batch-loads the related stock products, order links,
' order lines, orders and clients. In delivered mode it also loads sale invoice lines. It then
' joins everything into flat rows bound to ctbFornituras. Option Compare Text makes the string
' comparisons with = below, such as "VENTA" and "ENVIADA", case-insensitive.
Option Compare Text

Imports modEntities
Imports modFunciones

Partial Public Class rptForniturasOrdenes
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' A nullable flag left as Nothing acts as False in every If test below. An omitted date is
    ''' Date.MinValue, and it is still passed to the movement query.
    ''' </summary>
    Private Sub CargarDatos(Optional ByVal enProveedor As Boolean? = Nothing, Optional ByVal entregadas As Boolean? = Nothing, Optional ByVal desde As Date = Nothing, Optional ByVal hasta As Date = Nothing,
                            Optional ByVal conciliados As Boolean? = Nothing)

        ' The form configuration is matched by name, ignoring case. It falls back to an empty
        ' object so that GetPrimerPropiedad on it later can still be called when no entry exists.
        fconf = modEntities.ClsEnumerados.Instancia.lstFormularioConfiguracion.Find(Function(x) x.nombre_form.ToUpper = NombreBase.ToUpper)
        If fconf Is Nothing Then
            fconf = New modEntities.formulario_configuracion
        End If

        picLogoEmpresa.Value = modFunciones.FuncUtiles.Bytes2Image(ClsVariablesSesion.Instancia.Sucursal.pic_header_reporte)
        Dim fecha As Date = ClsMain.FechaHora
        txtImpresion.Value = "Impresión: " + fecha.ToShortDateString() + " " + fecha.ToShortTimeString
        '------------------------------------------------------
        If enProveedor Then
            txtTitulo.Value = "Fornituras Pendientes de Talleres"
        Else
            If entregadas Then
                txtTitulo.Value = "Baja de Fornituras"

                txtFechas.Value = "Desde: " & desde.ToShortDateString & " Hasta: " & hasta.ToShortDateString
                ' Nothing adds "Todas las operaciones" and False adds "Operaciones de Prueba".
                ' True adds no second line.
                If conciliados Is Nothing Then
                    txtFechas.Value += vbCrLf & "Todas las operaciones"
                Else
                    If Not conciliados Then
                        txtFechas.Value += vbCrLf & "Operaciones de Prueba"
                    End If
                End If
            Else
                txtTitulo.Value = "Fornituras Asociadas a Órdenes de Trabajo"
            End If
        End If

        '- Datos
        Dim lst_mov As List(Of movimiento) = movimiento.FillListOrdenFornituras(ClsVariablesSesion.Instancia.getConn, entregadas, desde, hasta, ClsVariablesSesion.Instancia.Sucursal.id)

        ' These lists start empty so that when there are no movements the final query still runs
        ' and yields zero rows.
        Dim lst_pstk As New List(Of producto_stk)
        Dim lst_spstk As New List(Of orden_producto_stk)
        Dim lst_ol As New List(Of orden_linea)
        Dim lst_o As New List(Of orden)
        Dim lst_fl As New List(Of factura_linea)
        Dim lst_f As New List(Of factura)

        If lst_mov.Count > 0 Then
            ' Both lookups use the distinct product-stock ids of the movements, for example
            ' movements on stock 7, 7 and 9 query ids 7 and 9 once each.
            lst_spstk = orden_producto_stk.FillListByProductoStkIds(lst_mov.Select(Function(x) x.producto_stk_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            lst_pstk = producto_stk.FillListByIds(lst_mov.Select(Function(x) x.producto_stk_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            lst_ol = orden_linea.FillListByIds(lst_mov.Select(Function(x) x.orden_linea_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            ' Orders are reached through the movements' order lines, not from the movements
            ' directly.
            lst_o = orden.FillListByIds(lst_ol.Select(Function(x) x.orden_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)

            ' Invoices matter only in delivered mode. In the other modes lst_fl and lst_f stay
            ' empty, and every row gets a blank invoice line and "NO" unless that blank line's
            ' quantities already cover the movement.
            If entregadas Then
                lst_fl = factura_linea.FillListByOrdenIds(lst_o.Select(Function(x) x.id).ToList, ClsVariablesSesion.Instancia.getConn)

                lst_f = factura.FillListByIds(lst_fl.Select(Function(x) x.factura_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
                lst_f = lst_f.FindAll(Function(x) x.tipo_factura = "VENTA")

                ' This inner join drops lines belonging to invoices that are not of type VENTA.
                lst_fl = (From fl In lst_fl
                          Join f In lst_f On fl.factura_id Equals f.id
                          Select fl).ToList
            End If
            '---------------------------------------------
            '-Datosextra
            Dim lst_cmt As List(Of costo_material) = costo_material.FillListByIds(lst_pstk.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Dim lst_pc As List(Of producto_calculo) = producto_calculo.FillListByProductoIds(lst_pstk.Select(Function(x) x.producto_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            ' Each stock product gets its material costs and calculations. FindAll returns an
            ' empty list when nothing matches.
            For Each ps In lst_pstk
                Dim aux_lst_cmt As List(Of costo_material) = lst_cmt.FindAll(Function(x) x.producto_stk_id = ps.id)
                If aux_lst_cmt IsNot Nothing Then
                    ps.lst_CostoMaterial = aux_lst_cmt
                Else
                    ps.lst_CostoMaterial = New List(Of costo_material)
                End If

                Dim aux_lst_pc As List(Of producto_calculo) = lst_pc.FindAll(Function(x) x.producto_id = ps.producto_id)
                If aux_lst_pc Is Nothing Then aux_lst_pc = New List(Of producto_calculo)
                ps.lstProductoCalculo = aux_lst_pc
                ' The stock product and its product share the same list instance.
                ps.Producto.lstProductoCalculo = aux_lst_pc
            Next

            ' This replaces lst_ol with every line of each order, not only the lines referenced by
            ' movements. The final join uses this wider list.
            lst_ol = orden_linea.FillListByOrdenIds(lst_o.Select(Function(x) x.id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            Dim lst_c As List(Of cliente) = cliente.FillListByClienteIds(lst_o.Select(Function(x) x.cliente_id).Distinct.ToList, ClsVariablesSesion.Instancia.getConn)
            For Each o In lst_o
                o.lst_OrdenLinea = lst_ol.FindAll(Function(x) x.orden_id = o.id)
                o.Cliente = lst_c.Find(Function(x) x.id = o.cliente_id)
            Next

            If enProveedor Then
                ' For each sent order, the supplier comes from the last shipment line. Grouping by
                ' id then keeps one supplier object per id, to serve as the parameter's choices.
                Dim lst_prov As List(Of proveedor) = (From x In lst_o
                                                      Where x.v_Estado = "ENVIADA"
                                                      Select x.v_lstOrdenLineaEnvios.Last.Proveedor).ToList
                lst_prov = (From p In lst_prov
                            Group p By p.id Into a = Group
                            Select a.First).ToList

                Dim rpt_prov As New Telerik.Reporting.ReportParameter
                With rpt_prov
                    .Name = "parProveedor"
                    .Type = Telerik.Reporting.ReportParameterType.Integer
                    .Text = "Taller"
                    .MultiValue = True
                    .AutoRefresh = True
                    .AvailableValues.DisplayMember = fconf.GetPrimerPropiedad("Ver Proveedor", "v_ProveedorAyN")
                    .AvailableValues.ValueMember = "id"
                    .AvailableValues.DataSource = lst_prov
                    ' All suppliers are selected by default, so the report first shows every
                    ' workshop.
                    .Value = lst_prov.Select(Function(x) x.id).ToArray
                    .Visible = True
                End With
                Me.ReportParameters.Add(rpt_prov)

                ' The filter keeps rows whose proveedor_id, the order's v_Taller id, is among the
                ' selected parameter values.
                Dim fprov As New Telerik.Reporting.Filter
                fprov.Expression = "=proveedor_id"
                fprov.Operator = Telerik.Reporting.FilterOperator.In
                fprov.Value = "=Parameters.parProveedor.Value"

                Me.ctbFornituras.Filters.Add(fprov)
            End If
        End If

        ' Movement, stock product, order link, order line and order are inner joins, so a movement
        ' missing any of them is dropped. Several order links for one stock id repeat the row.
        ' Invoice lines and invoices are left joins, which yields one row per invoice line of the
        ' order. For example, cantidad 2 with producto_unidad_mult 6 gives 12, so a movement of 10
        ' shows "SI" and one of 15 shows "NO".
        Me.ctbFornituras.DataSource = (From m In lst_mov
                                       Join ps In lst_pstk On m.producto_stk_id Equals ps.id
                                       Join sps In lst_spstk On m.producto_stk_id Equals sps.producto_stk_id
                                       Join ol In lst_ol On m.orden_linea_id Equals ol.id
                                       Join o In lst_o On ol.orden_id Equals o.id
                                       Group Join auxFL In lst_fl On o.id Equals auxFL.orden_id Into tmpfl = Group
                                       From fl In tmpfl.DefaultIfEmpty(New factura_linea)
                                       Group Join auxF In lst_f On fl.factura_id Equals auxF.id Into tmpF = Group
                                       From fac In tmpF.DefaultIfEmpty(New factura)
                                       Where If(enProveedor, o.v_Estado = "ENVIADA", True)
                                       Select New With {.id = m.orden_linea_id,
                                                        .v_origen = o.numero,
                                                        .v_producto_stk_id = m.producto_stk_id,
                                                        .v_producto = ps.v_detalle,
                                                        .v_producto_lote = ps.lote,
                                                        .v_stk_id = ps.v_stk_id,
                                                        .v_producto_unidad = ps.producto_unidad_t,
                                                        .v_producto_cantidad_porcentaje = ps.v_cantidad_porcentaje,
                                                        .v_cantidad_enviada = sps.v_q_enviada,
                                                        .v_cantidad_entregada = m.cantidad,
                                                        .v_tipo_asoc_gts = ol.v_TipoAsociadoGTS(sps.producto_stk_origen_id),
                                                        .fecha_entrega = m.fecha,
                                                        .v_facturado = If(fl.cantidad * fl.producto_unidad_mult >= m.cantidad, "SI", "NO"),
                                                        .proveedor_id = o.v_Taller.id}).ToList
    End Sub

End Class
