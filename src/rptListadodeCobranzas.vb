Imports modEntities

''' <summary>Listado de Cobranzas: the receipts of a period with their client and the sum of their payments.</summary>
Public Class rptListadodeCobranzas
    Inherits RptListado

    Public Sub New()
        MyBase.New("Listado de Cobranzas")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?)
        ' DATE() with BETWEEN includes both end days. A receipt with no payments still shows, with
        ' Importe 0, through the LEFT JOIN and COALESCE. A receipt without a matching client is
        ' dropped by the inner join.
        Cargar(Periodo(desde, hasta),
               "SELECT r.fechahora AS Fecha, r.tipo AS Tipo, r.nro_recibo AS Numero, CONCAT(e.apellido, ' ', e.nombre) AS Cliente, COALESCE(SUM(pg.importe), 0) AS Importe" &
               " FROM recibo r JOIN entidad e ON e.id = r.cliente_id LEFT JOIN pago pg ON pg.recibo_id = r.id" &
               " WHERE DATE(r.fechahora) BETWEEN @p0 AND @p1 AND COALESCE(r.anulado, 0) = 0 AND (@p2 IS NULL OR r.conciliado = @p2)" &
               " GROUP BY r.id, r.fechahora, r.tipo, r.nro_recibo, e.apellido, e.nombre ORDER BY r.fechahora, r.nro_recibo",
               desde.Date, hasta.Date, conciliados)
    End Sub

End Class
