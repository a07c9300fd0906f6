Imports modEntities

''' <summary>
''' Estadística de Compras/Frecuencia: per client, its categories, how many sale invoices it had in the period, what
''' they add up to, the average, the last one and the days of the period per purchase.
''' </summary>
Public Class rptEstadisticaCompraCliente
    Inherits RptListado

    Public Sub New()
        MyBase.New("Estadística de Compras / Frecuencia y Categorización")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT TRIM(CONCAT(e.apellido, ' ', e.nombre)) AS Cliente," &
               " (SELECT GROUP_CONCAT(cc.categoria ORDER BY cc.categoria SEPARATOR ', ') FROM cliente_cliente_cat ccc JOIN cliente_categoria cc ON cc.id = ccc.cliente_categoria_id WHERE ccc.entidad_id = e.id) AS Categoria," &
               " COUNT(DISTINCT f.id) AS Compras, SUM(ROUND(fl.cantidad * fl.precio - fl.bonificacion, 2)) AS Importe," &
               " SUM(ROUND(fl.cantidad * fl.precio - fl.bonificacion, 2)) / COUNT(DISTINCT f.id) AS Promedio, MAX(f.fecha) AS UltimaCompra," &
               " (DATEDIFF(@p1, @p0) + 1) / COUNT(DISTINCT f.id) AS Frecuencia" &
               " FROM factura f JOIN entidad e ON e.id = f.entidad_id JOIN factura_linea fl ON fl.factura_id = f.id" &
               " WHERE f.tipo_factura = 'VENTA' AND f.anulado = 0 AND DATE(f.fecha) BETWEEN @p0 AND @p1" &
               " GROUP BY e.id, e.apellido, e.nombre ORDER BY Compras DESC, Importe DESC",
               desde.Date, hasta.Date)
    End Sub

End Class
