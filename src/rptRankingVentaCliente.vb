Imports modEntities

''' <summary>Ranking de Clientes: the clients by what they bought in the period (sales and debit notes less credit notes), the largest first.</summary>
Public Class rptRankingVentaCliente
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Ranking de Clientes")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT TRIM(CONCAT(e.apellido, ' ', e.nombre)) AS Cliente, COUNT(DISTINCT f.id) AS Comprobantes," &
               " SUM(IF(f.tipo_factura = 'NOTA DE CREDITO', -1, 1) * ROUND(fl.cantidad * fl.precio - fl.bonificacion, 2)) AS Importe" &
               " FROM factura f JOIN entidad e ON e.id = f.entidad_id JOIN factura_linea fl ON fl.factura_id = f.id" &
               " WHERE f.tipo_factura IN ('VENTA', 'NOTA DE DEBITO', 'NOTA DE CREDITO') AND f.anulado = 0 AND DATE(f.fecha) BETWEEN @p0 AND @p1" &
               " GROUP BY e.id, e.apellido, e.nombre ORDER BY Importe DESC",
               desde.Date, hasta.Date)
    End Sub

End Class
