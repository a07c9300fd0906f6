Imports modEntities

''' <summary>
''' Planilla de Caja by movement, grouped by payment method: each entry of the period in a branch (the
''' session's when none is given; "(TODAS)", id 0: every branch) and, when idCaja is set, of that cash box's operations. filtrarPorHora
''' compares the date and time of desde and hasta, else whole days.
''' </summary>
Public Class rptPlanillaCajaColapsable
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Planilla de Caja")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliados As Boolean?, ByVal Sucursal As sucursal, ByVal idCaja As Integer, ByVal filtrarPorHora As Boolean)
        If Sucursal Is Nothing Then Sucursal = ClsVariablesSesion.Instancia.Sucursal
        If Not filtrarPorHora Then
            desde = desde.Date
            hasta = hasta.Date.AddDays(1).AddTicks(-1)
        End If
        Cargar(Periodo(desde, hasta) & " - " & Sucursal.nombre,
               "SELECT fp.nombre AS FormaPago, p.fechahora AS Fecha, p.comprobante AS Comprobante, l.debe AS Ingreso, l.haber AS Egreso" &
               " FROM libro_diario l JOIN proceso p ON p.id = l.proceso_id JOIN forma_pago fp ON fp.cuenta_id = l.cuenta_id" &
               " LEFT JOIN caja_operacion co ON co.id = p.caja_operacion_id" &
               " WHERE p.fechahora BETWEEN @p0 AND @p1 AND (@p2 = 0 OR l.sucursal_id = @p2) AND (@p3 IS NULL OR l.conciliado = @p3) AND (@p4 = 0 OR co.caja_id = @p4)" &
               " ORDER BY fp.orden, fp.nombre, p.fechahora, l.id",
               desde, hasta, Sucursal.id, conciliados, idCaja)
    End Sub

End Class
