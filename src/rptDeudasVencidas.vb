Imports modEntities

''' <summary>Deudas Vencidas: per client, the balance of its current-account entries due by a date.</summary>
Public Class rptDeudasVencidas
    Inherits RptListado

    Public Sub New()
        MyBase.New("Deudas Vencidas")
    End Sub

    Public Sub CargarDatos(ByVal conciliados As Boolean?, ByVal hasta As Date)
        ' The arguments fill @p0, @p1 and @p2 in order. DATE() drops the time, so anything due on
        ' hasta counts. A null conciliados makes @p2 IS NULL true and turns that filter off.
        ' aplicable need only start with CLIENTE, and only clients whose debe exceeds haber
        ' appear.
        Cargar("Vencidas al " & hasta.ToShortDateString,
               "SELECT CONCAT(e.apellido, ' ', e.nombre) AS Cliente, MIN(l.vencimiento) AS PrimerVencimiento, SUM(l.debe - l.haber) AS Deuda" &
               " FROM libro_diario l JOIN entidad e ON e.id = l.entidad_id" &
               " WHERE l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = @p0 AND aplicable LIKE 'CLIENTE%')" &
               " AND DATE(l.vencimiento) <= @p1 AND (@p2 IS NULL OR l.conciliado = @p2)" &
               " GROUP BY l.entidad_id, e.apellido, e.nombre HAVING SUM(l.debe - l.haber) > 0 ORDER BY Cliente",
               "CTA CTE", hasta.Date, conciliados)
    End Sub

End Class
