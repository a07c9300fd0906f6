Imports modEntities

''' <summary>Planilla de Caja: per payment method, what came in and went out in a branch over the period (the session's branch when none is given; "(TODAS)", id 0: every branch).</summary>
Public Class rptPlanillaCaja
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Planilla de Caja")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?, ByVal Sucursal As sucursal)
        If Sucursal Is Nothing Then Sucursal = ClsVariablesSesion.Instancia.Sucursal
        Cargar(Periodo(desde, hasta) & " - " & Sucursal.nombre,
               "SELECT fp.nombre AS FormaPago, SUM(l.debe) AS Ingresos, SUM(l.haber) AS Egresos, SUM(l.debe - l.haber) AS Saldo" &
               " FROM libro_diario l JOIN proceso p ON p.id = l.proceso_id JOIN forma_pago fp ON fp.cuenta_id = l.cuenta_id" &
               " WHERE DATE(p.fechahora) BETWEEN @p0 AND @p1 AND (@p2 = 0 OR l.sucursal_id = @p2) AND (@p3 IS NULL OR l.conciliado = @p3)" &
               " GROUP BY fp.id, fp.nombre, fp.orden ORDER BY fp.orden, fp.nombre",
               desde.Date, hasta.Date, Sucursal.id, conciliados)
    End Sub

End Class
