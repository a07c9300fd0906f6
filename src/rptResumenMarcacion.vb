Imports modEntities

''' <summary>Resumen de la Marcacion de Productos: per day and category, the stock units marked (registered with their code) in the period.</summary>
Public Class rptResumenMarcacion
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Resumen de la Marcacion de Productos")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT DATE(ps.fecha_alta) AS Fecha, r.descripcion AS Rubro, COUNT(*) AS Unidades, SUM(ps.cantidad) AS Cantidad" &
               " FROM producto_stk ps JOIN producto p ON p.id = ps.producto_id LEFT JOIN rubro r ON r.id = p.rubro_id" &
               " WHERE ps.fecha_alta >= @p0 AND ps.fecha_alta < @p1 GROUP BY DATE(ps.fecha_alta), r.descripcion ORDER BY Fecha, Rubro",
               desde.Date, hasta.Date.AddDays(1))
    End Sub

End Class
