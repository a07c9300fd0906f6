Imports modEntities

''' <summary>Caida de Cartera: the installments of the clients' credit accounts (payment method CTA CTE) that fall due in a period.</summary>
Public Class rptCaidaDeCartera
    Inherits RptListado

    Public Sub New()
        MyBase.New("Caida de Cartera")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT DATE(l.vencimiento) AS Vencimiento, CONCAT(e.apellido, ' ', e.nombre) AS Cliente, p.comprobante AS Comprobante," &
               " CONCAT(l.cuota, '/', l.cuotas) AS Cuota, l.debe AS Importe" &
               " FROM libro_diario l JOIN proceso p ON p.id = l.proceso_id JOIN entidad e ON e.id = l.entidad_id" &
               " WHERE l.cuenta_id IN (SELECT cuenta_id FROM forma_pago WHERE tipo = @p0) AND l.debe > 0" &
               " AND DATE(l.vencimiento) BETWEEN @p1 AND @p2 ORDER BY l.vencimiento, Cliente",
               "CTA CTE", desde.Date, hasta.Date)
    End Sub

End Class
