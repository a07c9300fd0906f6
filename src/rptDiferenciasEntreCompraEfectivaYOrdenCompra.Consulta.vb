' Builds the data for a Telerik cross-tab report that sets orders (ordencompra) beside the
' invoices (factura) they reference. TraerObjetosRelacionados starts from the orders already in
' lstOC, bulk-loads their lines, invoices, entities and suppliers, links them onto the objects,
' and flattens invoice lines and taxes into lstFL and lstFI. CalcularConsulta then joins those
' lists, filters by the Sucursal parameter and binds the rows to crossTabConsulta. That makes
' TraerObjetosRelacionados a required first step. The getJoin overloads give each row its fJoin
' and ocJoin values by reshaping invoice and order lines into one Linea form.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class rptDiferenciasEntreCompraEfectivaYOrdenCompra
    Inherits Telerik.Reporting.Report

    Private Sub TraerObjetosRelacionados()
        ' Fetches all lines in one call for the distinct order ids, rather than one query per
        ' order.
        Me.lstOCL = modEntities.ordencompra_linea.FillListByOrdenCompraIds(Me.lstOC.Select(Function(oc) oc.id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)

        Me.lstF = modEntities.factura.FillListByIds(Me.lstOC.Select(Function(oc) oc.factura_id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)
        ' The returned list replaces lstF, and the loop below reads lst_FacturaLinea and
        ' lst_FacturaImpuesto from these invoices.
        Me.lstF = modEntities.factura.CargarRelaciones(Me.lstF, Nothing, True)

        Dim lstEntidadIds As List(Of Integer) = Me.lstOCL.Select(Function(x) x.entidad_id).ToList
        ' Entity ids from both order lines and invoice lines are gathered so a single query can
        ' load every entity both loops need.
        lstEntidadIds = lstEntidadIds.Union(Me.lstF.SelectMany(Function(f) f.lst_FacturaLinea).Select(Function(x) x.entidad_id).ToList).Distinct.ToList
        Dim lstEntidad As List(Of modEntities.entidad) = modEntities.entidad.FillListByEntidadIds(lstEntidadIds, modEntities.ClsVariablesSesion.Instancia.getConn)
        Dim lstProveedor As List(Of modEntities.proveedor) = modEntities.proveedor.FillListByIDS(Me.lstOC.Select(Function(x) x.proveedor_id).Distinct.ToList, modEntities.ClsVariablesSesion.Instancia.getConn)


        For Each item In Me.lstOC
            item.Proveedor = lstProveedor.Find(Function(x) x.id = item.proveedor_id)
            item.lst_OrdencompraLinea = Me.lstOCL.FindAll(Function(l) l.ordencompra_id = item.id)

            ' Find gives Nothing when the order's invoice was not loaded. Such an order is dropped
            ' by the factura_id join in CalcularConsulta before oc.Factura is read.
            item.Factura = Me.lstF.Find(Function(f) f.id = item.factura_id)

            For Each jtem In item.lst_OrdencompraLinea
                ' Lines with no entity id (zero or less) get an empty entidad instead of Nothing.
                ' A positive id missing from lstEntidad still leaves Nothing.
                If jtem.entidad_id > 0 Then
                    jtem.Entidad = lstEntidad.Find(Function(x) x.id = jtem.entidad_id)
                Else
                    jtem.Entidad = New modEntities.entidad
                End If
            Next
        Next

        CargarParametros(Me.mostrarComboSuc)

        ' lstFL and lstFI are appended to and not reset here, so this method should run once per
        ' load.
        For Each item In Me.lstF
            Me.lstFL.AddRange(item.lst_FacturaLinea)

            For Each jtem In item.lst_FacturaLinea
                If jtem.entidad_id > 0 Then
                    jtem.Entidad = lstEntidad.Find(Function(x) x.id = jtem.entidad_id)
                Else
                    jtem.Entidad = New modEntities.entidad
                End If
            Next

            ' An invoice without taxes still needs one row in lstFI. Otherwise the inner join on
            ' fi in CalcularConsulta would drop the invoice entirely.
            If item.lst_FacturaImpuesto.Count > 0 Then
                Me.lstFI.AddRange(item.lst_FacturaImpuesto)
            Else
                ' Only factura_id is set on this placeholder, so the join matches it; its other
                ' members keep their defaults.
                Dim dummy As New modEntities.factura_impuesto()
                dummy.factura_id = item.id
                Me.lstFI.Add(dummy)
            End If
        Next

    End Sub

    Private Sub CalcularConsulta()
        ' The Sucursal parameter is read as an array. Contains uses Object.Equals, so a value
        ' matches oc.sucursal_id only when both its boxed type and its value are equal.
        Dim sucursales As Object() = CType(Me.ReportParameters("Sucursal").Value, Object())

        ' All joins are inner joins. An order whose invoice id matches no loaded invoice yields no
        ' rows. Each row is one order line × invoice line × invoice tax, so order and invoice
        ' totals repeat on every combination. difPorcentaje is a fraction, not a
        ' percentage: invoice 1100 and order 1000 give a dif of 100 and a
        ' difPorcentaje of 0.1. An order total of 0 makes the Decimal division throw
        ' DivideByZeroException.
        Dim l = (From oc In Me.lstOC
                 Join ocl In Me.lstOCL On oc.id Equals ocl.ordencompra_id
                 Join f In Me.lstF On oc.factura_id Equals f.id
                 Join fl In Me.lstFL On f.id Equals fl.factura_id
                 Join fi In Me.lstFI On f.id Equals fi.factura_id
                 Where sucursales.Contains(oc.sucursal_id)
                 Select sucursal_id = oc.sucursal_id,
                        sucursal = oc.Sucursal.nombre,
                        idOC = oc.id,
                        nroOrden = oc.vPrefNro,
                        fecha = oc.fecha,
                        fechaAutorizacion = oc.fechahora_auth,
                        estado = oc.estado,
                        proveedor = fconf.GetString(oc.Proveedor, "Ver Proveedor", oc.Proveedor.v_ProveedorAyN),
                        usuarioCompra = oc.UsuarioCompra.usuario,
                        usuarioAutorizacion = oc.UsuarioAuth.usuario,
                        usuarioSolicita = oc.UsuarioSolicita.usuario,
                        usuarioRecibe = oc.UsuarioRecibe.usuario,
                        totalOC = oc.v_total,
                        dif = CDec(CDec(oc.Factura.v_TotalFactura) - CDec(oc.v_total)),
                        difPorcentaje = CDec((CDec(f.v_TotalFactura) - CDec(oc.v_total))) / CDec(oc.v_total),
                        idOCL = ocl.id,
                        cantidadLineaOC = ocl.cantidad,
                        desLineaOC = ocl.vDescripcion,
                        precioOCL = ocl.v_totallinea,
                        vGastoLineaOC = ocl.vGastoOServicio,
                        oclImpuestoId = ocl.impuesto_id,
                        vCentroCostosLineaOC = ocl.vEntidad,
                        vencimientoLineaOC = ocl.vencimiento,
                        vSucursalLineaOC = ocl.vSucursal,
                        f_ordencompra_id = oc.id,
                        idF = f.id,
                        nroFactura = oc.Factura.v_PrefijoTipoNro,
                        f_tipo = f.tipo,
                        fechaFactura = f.fecha,
                        usuarioFactura = f.Usuario.usuario,
                        totalFactura = oc.Factura.v_TotalFactura,
                        idFL = fl.id,
                        cantidadLineaF = fl.cantidad,
                        desLineaF = fl.descripcion,
                        precioFL = fl.v_Subtotal,
                        vGastoLineaF = fl.vGastoOServicio,
                        vCentroCostosLineaF = fl.vEntidad,
                        vencimientoLineaF = fl.vencimiento,
                        vSucursalLineaF = fl.Sucursal.nombre,
                        idFI = fi.id,
                        fi_impuesto_id = fi.impuesto_id,
                        nombreImpuesto = fi.Impuesto.v_nombre,
                        fi_cuenta = fi.Impuesto.v_cuenta,
                        importeImpuesto = fi.importe,
                        fJoin = Me.getJoin(f.v_TotalFactura, f),
                        ocJoin = getJoin(oc.v_total, oc)).ToList

        ' The cross-tab is bound to the list of anonymous rows, so its fields refer to the
        ' property names in the Select.
        Me.crossTabConsulta.DataSource = l
    End Sub

    ''' <summary>
    ''' Puts invoice lines and invoice taxes into one Linea list. CInt rounds fractional quantities
    ''' to even, so 2.5 becomes 2 and 3.5 becomes 4. Each tax becomes a quantity-1 line named after
    ''' the tax, with zero ids, a fixed 1900-01-01 date and its impuesto_id.
    ''' </summary>
    Private Function getJoin(total As Decimal, f As modEntities.factura) As Integer
        Dim _lstLineas As New List(Of Linea)


        _lstLineas.AddRange((From x In f.lst_FacturaLinea
                             Select New Linea(CInt(x.cantidad), x.descripcion, x.gasto_tipo_id, x.entidad_id, x.sucursal_id, x.vencimiento, 0, x.servicio_id)).ToList)
        _lstLineas.AddRange((From x In f.lst_FacturaImpuesto
                             Select New Linea(1, x.Impuesto.v_nombre, 0, 0, 0, Date.Parse("1900-01-01 00:00:00"), x.impuesto_id, 0)).ToList)

        ' Both overloads end in the overload taking a List(Of Linea), so invoices and orders are
        ' judged on the same shape.
        Return getJoin(total, _lstLineas)

    End Function

    ''' <summary>
    ''' Order lines already carry their own impuesto_id, so unlike the invoice overload no separate
    ''' tax lines are added.
    ''' </summary>
    Private Function getJoin(total As Decimal, o As modEntities.ordencompra) As Integer
        Dim _lstLineas As New List(Of Linea)

        _lstLineas.AddRange((From x In o.lst_OrdencompraLinea
                             Select New Linea(CInt(x.cantidad), x.vDescripcion, x.gasto_tipo_id, x.entidad_id, x.sucursal_id, x.vencimiento, x.impuesto_id, x.servicio_id)).ToList)

        Return getJoin(total, _lstLineas)

    End Function

End Class
