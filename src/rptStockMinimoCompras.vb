Imports modEntities

''' <summary>
''' Stock Mínimo y Compras: per product of the categories, its stock in the deposits of the branch, its minimum there, the
''' units bought for the branch in the period, and what is missing to reach the minimum.
''' </summary>
Public Class rptStockMinimoCompras
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Stock Mínimo y Compras")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal LstRubro As List(Of rubro), ByVal Suc As sucursal, ByVal desde As Date, ByVal hasta As Date)
        Cargar(Suc.nombre & " - " & Periodo(desde, hasta),
               "SELECT Rubro, Codigo, Producto, Stock, StockMinimo, Comprado, GREATEST(StockMinimo - Stock, 0) AS Faltante FROM (" &
               "SELECT r.descripcion AS Rubro, p.cod_bar AS Codigo, p.descripcion AS Producto," &
               " IFNULL((SELECT SUM(pc.cantidad) FROM " & producto_stk.EXISTENCIAS & " pc JOIN deposito d ON d.id = pc.deposito_id JOIN sector s ON s.id = d.sector_id" &
               " WHERE pc.producto_id = p.id AND s.sucursal_id = @p1), 0) AS Stock," &
               " IFNULL((SELECT ps.stock_minimo FROM producto_sucursal ps WHERE ps.producto_id = p.id AND ps.sucursal_id = @p1 LIMIT 1), p.stock_minimo) AS StockMinimo," &
               " IFNULL((SELECT SUM(fl.cantidad) FROM factura_linea fl JOIN factura f ON f.id = fl.factura_id WHERE fl.producto_id = p.id AND f.tipo_factura = 'COMPRA'" &
               " AND f.anulado = 0 AND f.sucursal_id = @p1 AND f.fecha >= @p2 AND f.fecha < @p3), 0) AS Comprado" &
               " FROM producto p LEFT JOIN rubro r ON r.id = p.rubro_id WHERE p.baja = 0 AND p.rubro_id IN (@p0)) t ORDER BY Rubro, Producto",
               LstRubro.Select(Function(r) r.id).ToList, Suc.id, desde.Date, hasta.Date.AddDays(1))
    End Sub

End Class
