Imports modEntities

''' <summary>Desempeño de mecánicos: the jobs done under a client's guarantee in the period, one row a job, with the user
''' who took its order, the guarantee, the job's list price and what the order's invoice lines billed for it.</summary>
Public Class subRptTrabajosGarantiasMecanicos
    Inherits RptListado

    Public Sub New()
        MyBase.New("Desempeño de mecánicos")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal lstOrdenTrabajo As List(Of orden_trabajo))
        txtFechas.Value = Periodo(desde, hasta)
        tblDatos.DataSource = (From ot In lstOrdenTrabajo
                               Let Garantia = ClsEnumerados.Instancia.lstPromocionLinea.Find(Function(x) x.id = ot.promocion_linea_cliente_id)
                               Select New With {
                                   .Mecanico = If(ot.Orden.v_Usuario Is Nothing, "", ot.Orden.v_Usuario.usuario),
                                   .Orden = ot.Orden.nro_orden,
                                   .Fecha = ot.Orden.fecha_hora,
                                   .Trabajo = ot.trabajo,
                                   .Garantia = If(Garantia Is Nothing, "", Garantia.descripcion),
                                   .Precio = If(ot.Trabajo_precio Is Nothing, 0D, ot.Trabajo_precio.precio),
                                   .Facturado = ot.Orden.lst_FacturaLinea.Where(Function(fl) fl.trabajo_precio_id = ot.trabajo_precio_id).Sum(Function(fl) fl.v_Subtotal)
                               }).OrderBy(Function(x) x.Mecanico).ThenBy(Function(x) x.Fecha).ToList
    End Sub

End Class
