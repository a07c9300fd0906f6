Imports modEntities

''' <summary>Cta Cte Mayorista: per client, the balance of the current-account (CTA CTE) entries up to Hasta, of the clients of the provinces given (ids joined by commas; all when empty).</summary>
Public Class rptCtaCteMayorista
    Inherits RptListado

    Private ReadOnly Provincias As List(Of Integer)

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion, ByVal provs As String)
        MyBase.New("Cta Cte Mayorista")
        ClsVariablesSesion.Instancia = ClsVarSess
        Provincias = provs.Split(","c).Where(Function(t) IsNumeric(t)).Select(Function(t) CInt(t)).ToList
    End Sub

    Public Sub CargarDatos(ByVal hasta As Date)
        Cargar("Hasta " & hasta.ToShortDateString,
               "SELECT CONCAT(e.apellido, ' ', e.nombre) AS Cliente, lo.nombre AS Localidad, pr.nombre AS Provincia, SUM(l.debe) AS Debe, SUM(l.haber) AS Haber, SUM(l.debe - l.haber) AS Saldo" &
               " FROM libro_diario l JOIN proceso p ON p.id = l.proceso_id JOIN entidad e ON e.id = l.entidad_id" &
               " LEFT JOIN localidad lo ON lo.id = e.localidad_id LEFT JOIN provincia pr ON pr.id = lo.provincia_id" &
               " WHERE l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = 'CTA CTE') AND DATE(p.fechahora) <= @p0" &
               " AND (@p1 = 0 OR lo.provincia_id IN (@p2))" &
               " GROUP BY l.entidad_id, e.apellido, e.nombre, lo.nombre, pr.nombre HAVING SUM(l.debe - l.haber) <> 0 ORDER BY Provincia, Cliente",
               hasta.Date, Provincias.Count, Provincias)
    End Sub

End Class
