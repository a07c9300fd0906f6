Imports modEntities

''' <summary>Ordenes de Entrega por Cliente: per client, its delivery orders of a period, of one branch or of all ("(TODAS)", id 0).</summary>
Public Class rptOrdenesEntregaPorCliente
    Inherits RptListado

    ''' <summary>
    ''' The given session object becomes the shared ClsVariablesSesion.Instancia, so any code that
    ''' reads that instance afterwards uses this session.
    ''' </summary>
    Public Sub New(ByVal ClsVarSesion As ClsVariablesSesion)
        MyBase.New("Ordenes de Entrega por Cliente")
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal Sucursal As sucursal)
        ' The title adds a branch name on a new line only for a real branch. Nothing and id 0 both
        ' send 0 as @p2, and "@p2 = 0" then drops the branch filter. The LEFT JOIN with IFNULL
        ' gives an order with no lines a Cantidad of 0 instead of leaving it out. DATE() makes
        ' hasta cover its whole day.
        Cargar(Periodo(desde, hasta) & If(Sucursal Is Nothing OrElse Sucursal.id = 0, "", vbCrLf & Sucursal.nombre),
               "SELECT CONCAT(e.apellido, ' ', e.nombre) AS Cliente, o.nro_orden AS Orden, DATE(o.fechahora) AS Fecha, DATE(o.fecha_entrega) AS Entrega," &
               " o.nro_factura AS Factura, IFNULL(SUM(ol.cantidad), 0) AS Cantidad" &
               " FROM orden_entrega o JOIN entidad e ON e.id = o.entidad_id LEFT JOIN orden_entrega_linea ol ON ol.orden_entrega_id = o.id" &
               " WHERE DATE(o.fechahora) BETWEEN @p0 AND @p1 AND (@p2 = 0 OR o.sucursal_id = @p2)" &
               " GROUP BY o.id, e.apellido, e.nombre, o.nro_orden, o.fechahora, o.fecha_entrega, o.nro_factura ORDER BY Cliente, o.fechahora",
               desde.Date, hasta.Date, If(Sucursal Is Nothing, 0, Sucursal.id))
    End Sub

End Class
