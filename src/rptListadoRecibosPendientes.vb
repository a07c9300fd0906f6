Imports modEntities

''' <summary>Listado de Recibos Pendientes: the receipts of the chosen users between two dates that are not annulled and not yet handed in (entregado), with their amount.</summary>
Public Class rptListadoRecibosPendientes
    Inherits RptListado

    Public Sub New()
        MyBase.New("Listado de Recibos Pendientes")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal UsuariosIds As List(Of Integer))
        Cargar(Periodo(desde, hasta),
               "SELECT r.fechahora AS Fecha, r.nro_recibo AS Recibo, CONCAT(e.apellido, ' ', e.nombre) AS Cliente, u.usuario AS Usuario," &
               " (SELECT IFNULL(SUM(rl.importe), 0) FROM recibo_linea rl WHERE rl.recibo_id = r.id) AS Importe" &
               " FROM recibo r LEFT JOIN entidad e ON e.id = r.cliente_id LEFT JOIN usuario u ON u.id = r.usuario_id" &
               " WHERE r.entregado = 0 AND IFNULL(r.anulado, 0) = 0 AND r.fechahora >= @p0 AND r.fechahora < @p1 AND r.usuario_id IN (@p2)" &
               " ORDER BY u.usuario, r.fechahora, r.nro_recibo",
               desde.Date, hasta.Date.AddDays(1), UsuariosIds)
    End Sub

End Class
