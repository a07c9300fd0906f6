Imports modEntities

''' <summary>Visitas Vendedor: per seller, the clients that got a sale of theirs between the two days, with the first and last time and how many sales.</summary>
Public Class rptVisitasPorVendedor
    Inherits RptListado

    Public Sub New()
        MyBase.New("Visitas Vendedor")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT u.usuario AS Vendedor, CONCAT(e.apellido, ' ', e.nombre) AS Cliente, MIN(f.fecha) AS Primera, MAX(f.fecha) AS Ultima, COUNT(*) AS Ventas" &
               " FROM factura f JOIN usuario u ON u.id = f.usuario_id LEFT JOIN entidad e ON e.id = f.entidad_id" &
               " WHERE f.tipo_factura = 'VENTA' AND f.anulado = 0 AND f.fecha >= @p0 AND f.fecha < @p1" &
               " GROUP BY f.usuario_id, u.usuario, f.entidad_id, e.apellido, e.nombre ORDER BY Vendedor, Primera",
               desde.Date, hasta.Date.AddDays(1))
    End Sub

End Class
