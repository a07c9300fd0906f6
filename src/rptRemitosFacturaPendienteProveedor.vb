Imports modEntities

''' <summary>Remitos con Facturas Pendientes: the suppliers' delivery notes of the period that no invoice has taken yet.</summary>
Public Class rptRemitosFacturaPendienteProveedor
    Inherits RptListado

    Public Sub New()
        MyBase.New("Remitos con Facturas Pendientes")
    End Sub

    ''' <summary>
    ''' Keeps notes that have an origin entity, no invoice (factura_id 0) and are not annulled;
    ''' DATE() lets hasta cover its whole day. The LEFT JOINs keep notes with no lines (Lineas 0,
    ''' Cantidad and Costo 0 through IFNULL) or no supplier row. An empty or missing razon_social
    ''' falls back to surname and name. Lines of 2 at 10 and 3 at 5 give Cantidad 5 and Costo 35.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT r.fechahora AS Fecha, r.num_remito AS Remito, COALESCE(NULLIF(p.razon_social, ''), CONCAT(e.apellido, ' ', e.nombre)) AS Proveedor," &
               " COUNT(rl.id) AS Lineas, IFNULL(SUM(rl.cantidad), 0) AS Cantidad, IFNULL(SUM(rl.cantidad * rl.costo), 0) AS Costo" &
               " FROM remito r JOIN entidad e ON e.id = r.entidad_origen_id LEFT JOIN proveedor p ON p.entidad_id = r.entidad_origen_id LEFT JOIN remito_linea rl ON rl.remito_id = r.id" &
               " WHERE r.entidad_origen_id > 0 AND r.factura_id = 0 AND r.anulado = 0 AND DATE(r.fechahora) BETWEEN @p0 AND @p1" &
               " GROUP BY r.id, r.fechahora, r.num_remito, p.razon_social, e.apellido, e.nombre ORDER BY r.fechahora, r.id",
               desde.Date, hasta.Date)
    End Sub

End Class
