Imports modEntities

''' <summary>Cuentas a Pagar por Proveedor: per supplier, its current-account entries due in the period and what it is owed.</summary>
Public Class rptComprasPorProveedor
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Cuentas a Pagar por Proveedor")
        ' Replaces the shared session, which every later reader of ClsVariablesSesion.Instancia
        ' then sees.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliado As Boolean?, ByVal reg_real As Boolean?)
        ' Counts lines whose account is a supplier current-account payment form and whose due date
        ' falls in the period. Haber adds to purchases and debe to payments, so haber 500 and debe
        ' 200 give Saldo 300. A Nothing conciliado or reg_real turns that filter off, and zero
        ' balances are dropped.
        Cargar(Periodo(desde, hasta),
               "SELECT TRIM(CONCAT(e.apellido, ' ', e.nombre)) AS Proveedor, SUM(l.haber) AS Compras, SUM(l.debe) AS Pagos, SUM(l.haber - l.debe) AS Saldo" &
               " FROM libro_diario l JOIN entidad e ON e.id = l.entidad_id" &
               " WHERE l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = 'CTA CTE' AND aplicable LIKE '%PROVEEDOR%')" &
               " AND DATE(l.vencimiento) BETWEEN @p0 AND @p1 AND (@p2 IS NULL OR l.conciliado = @p2) AND (@p3 IS NULL OR l.reg_real = @p3)" &
               " GROUP BY l.entidad_id, e.apellido, e.nombre HAVING SUM(l.haber - l.debe) <> 0 ORDER BY Saldo DESC",
               desde.Date, hasta.Date, conciliado, reg_real)
    End Sub

End Class
