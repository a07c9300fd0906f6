Option Compare Text
Imports modEntities

Partial Public Class rptGralVentasDet
    Inherits Telerik.Reporting.Report
    Private desde As DateTime
    Private hasta As DateTime
    Private conciliados As Boolean?


    Private Sub ObtenerDatos()

        Dim vSucs() = DirectCast(Me.ReportParameters("parSucursales").Value, Object())
        Dim sucsIds As List(Of Integer) = vSucs.Select(Function(s) CInt(s)).ToList

        lstLDVentas = libro_diario.FillListByVentas(desde, hasta, "", vendId, Nothing, "'VENTA','NOTA DE CREDITO','NOTA DE DEBITO'", conciliados, False, sucsIds)
        lstLDVentas.RemoveAll(Function(x) x.moneda_id <> 1)
        lstProcIds = lstLDVentas.Select(Function(x) x.proceso_id).Distinct.ToList

        obtenerFacturas()

    End Sub
    Private Sub obtenerFacturas()
        lstFacturas = factura.FillListByProcesoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)
        For Each f In factura.FillListByProcesoAnuladoIds(lstProcIds, ClsVariablesSesion.Instancia.getConn)
            If Not lstFacturas.Exists(Function(x) x.id = f.id) Then lstFacturas.Add(f)

        Next
        lstFacturasLineas = factura_linea.FillListByFacturaIDS(lstFacturas.Select(Function(x) x.id).ToList, ClsVariablesSesion.Instancia.getConn)

        lstVentasACredito = (From ld In lstLDVentas, f In lstFacturas Where (ld.proceso_id = f.proceso_id Or ld.proceso_id = f.anulado) AndAlso f.tipo_factura = "VENTA" AndAlso lstCtasCtaCte.Exists(Function(x) x.id = ld.v_CuentaContableId) AndAlso ld.v_Importe <> 0 Select ld.proceso_id).Distinct.ToList
        Dim factsLineConOT = lstFacturasLineas.FindAll(Function(x) x.orden_id > 0)
        Dim ordenesIds = (From l In factsLineConOT
                          Select l.orden_id).Distinct.ToList


        lstOT = orden_trabajo.FillListByOrdenIds(ordenesIds, ClsVariablesSesion.Instancia.getConn)
        lstOM = orden_material.FillListByOrdenIds(ordenesIds, ClsVariablesSesion.Instancia.getConn)
        lstOPS = orden_producto_stk.FillListByOrdenIds(ordenesIds, ClsVariablesSesion.Instancia.getConn)
    End Sub
End Class
