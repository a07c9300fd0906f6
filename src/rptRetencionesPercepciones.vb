Imports modEntities

''' <summary>Retenciones Aplicadas: the retentions made on the payment orders of the period to suppliers of the chosen provinces (ids separated by commas).</summary>
Public Class rptRetencionesPercepciones
    Inherits RptListado

    Public Sub New()
        MyBase.New("Retenciones Aplicadas")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal provincias As String, ByVal Proveedor As entidad)
        ' @p0 and @p1 are compared with BETWEEN on DATE(op.fechahora), so both end days are
        ' included. Cancelled orders are left out. FIND_IN_SET keeps the supplier's province if
        ' its id is in the list, so "1,5" keeps provinces 1 and 5. A Nothing supplier sends 0, and
        ' @p3 = 0 turns off the supplier filter. The inner joins drop suppliers with no locality.
        Cargar(Periodo(desde, hasta),
               "SELECT op.fechahora AS Fecha, op.nro_orden AS Orden, TRIM(CONCAT(e.apellido, ' ', e.nombre)) AS Proveedor, pr.nombre AS Provincia," &
               " r.nombre AS Retencion, opr.nro_retencion AS Numero, opr.importe_retenido AS Importe" &
               " FROM orden_pago_retencion opr JOIN orden_pago op ON op.id = opr.orden_pago_id JOIN retencion r ON r.id = opr.retencion_id" &
               " JOIN entidad e ON e.id = op.entidad_id JOIN localidad lo ON lo.id = e.localidad_id JOIN provincia pr ON pr.id = lo.provincia_id" &
               " WHERE DATE(op.fechahora) BETWEEN @p0 AND @p1 AND op.anulado = 0 AND FIND_IN_SET(lo.provincia_id, @p2) AND (@p3 = 0 OR op.entidad_id = @p3)" &
               " ORDER BY op.fechahora, op.nro_orden, opr.id",
               desde.Date, hasta.Date, provincias, If(Proveedor Is Nothing, 0, Proveedor.id))
    End Sub

End Class
