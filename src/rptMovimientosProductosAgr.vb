Imports modEntities

''' <summary>Movimientos de un Depósito agrupados por categoría: per product category, the units and quantities that entered and left the warehouse between two dates, and the stock they leave there at the end.</summary>
Public Class rptMovimientosProductosAgr
    Inherits RptListado

    ''' <summary>
    ''' Replaces the shared session instance, so every later reader of ClsVariablesSesion.Instancia
    ''' gets ClsVarSesion.
    ''' </summary>
    Public Sub New(ByVal ClsVarSesion As ClsVariablesSesion)
        MyBase.New("Movimientos de un Depósito por Categoría")
        ClsVariablesSesion.Instancia = ClsVarSesion
    End Sub

    ''' <summary>
    ''' Stock adds each INGRESO and subtracts each EGRESO before the end bound, giving the balance
    ''' at the close of hasta, while Ingresos and Egresos count only movements from desde on. Other
    ''' estados add 0, and products without a rubro are grouped under ''.
    ''' </summary>
    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, Optional ByVal Prod As producto = Nothing, Optional ByVal Dep As deposito = Nothing)
        ' For hasta 31 March the bound is 1 April at midnight with a strict <, so all of 31 March
        ' counts. A missing Dep or Prod is sent as 0, which turns off its filter.
        Cargar(Periodo(desde, hasta) & If(Dep Is Nothing, "", vbCrLf & Dep.v_NombreDesc) & If(Prod Is Nothing, "", vbCrLf & Prod.descripcion),
               "SELECT IFNULL(r.descripcion, '') AS Categoria," &
               " SUM(CASE WHEN m.fechahora >= @p0 AND me.efecto = 'INGRESO' THEN m.cantidad ELSE 0 END) AS Ingresos," &
               " SUM(CASE WHEN m.fechahora >= @p0 AND me.efecto = 'EGRESO' THEN m.cantidad ELSE 0 END) AS Egresos," &
               " SUM(CASE me.efecto WHEN 'INGRESO' THEN m.cantidad WHEN 'EGRESO' THEN -m.cantidad ELSE 0 END) AS Stock" &
               " FROM (SELECT m.fechahora, m.movimiento_estado_id, m.deposito_id, ps.producto_id, m.cantidad FROM movimiento m JOIN producto_stk ps ON ps.id = m.producto_stk_id" &
               " UNION ALL SELECT fechahora, movimiento_estado_id, deposito_id, producto_id, cantidad FROM movimiento_cantidad) m LEFT JOIN movimiento_estado me ON me.id = m.movimiento_estado_id" &
               " LEFT JOIN producto p ON p.id = m.producto_id LEFT JOIN rubro r ON r.id = p.rubro_id" &
               " WHERE m.fechahora < @p1 AND (@p2 = 0 OR m.deposito_id = @p2) AND (@p3 = 0 OR m.producto_id = @p3)" &
               " GROUP BY r.descripcion ORDER BY Categoria",
               desde.Date, hasta.Date.AddDays(1), If(Dep Is Nothing, 0, Dep.id), If(Prod Is Nothing, 0, Prod.id))
    End Sub

End Class
