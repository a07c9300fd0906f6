Imports modEntities

''' <summary>Clientes Deudores: per client, the balance of its current-account entries due in the period, of a branch (0: all).</summary>
Public Class rptDeudores
    Inherits RptListado

    ''' <summary>
    ''' Sets the shared session instance that CargarDatos later uses for the connection.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Clientes Deudores")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal sucursal_id As Integer)
        ' BETWEEN includes both end dates, and a sucursal_id of 0 lists every branch. A client
        ' with debe 500 and haber 200 shows a Deuda of 300, while one at 200 and 200 is dropped by
        ' HAVING. The largest debts come first.
        Cargar(Periodo(desde, hasta),
               "SELECT TRIM(CONCAT(e.apellido, ' ', e.nombre)) AS Cliente, SUM(l.debe) AS Debe, SUM(l.haber) AS Haber, SUM(l.debe - l.haber) AS Deuda" &
               " FROM libro_diario l JOIN entidad e ON e.id = l.entidad_id" &
               " WHERE l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = 'CTA CTE' AND aplicable LIKE 'CLIENTE%')" &
               " AND DATE(l.vencimiento) BETWEEN @p0 AND @p1 AND (@p2 = 0 OR l.sucursal_id = @p2)" &
               " GROUP BY l.entidad_id, e.apellido, e.nombre HAVING SUM(l.debe - l.haber) > 0 ORDER BY Deuda DESC",
               desde.Date, hasta.Date, sucursal_id)
    End Sub

End Class
