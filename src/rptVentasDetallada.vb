Imports modEntities

''' <summary>Total de Ventas Detallada: every line of the sales between two dates, conciliated or not as chosen; exportarExcel holds the same rows for the grid of the Excel export.</summary>
Public Class rptVentasDetallada
    Inherits RptListado

    Public Property exportarExcel As DataTable

    Public Sub New()
        MyBase.New("Total de Ventas Detallada")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliado As Boolean?, ByVal exportar As Boolean)
        Cargar(Periodo(desde, hasta),
               "SELECT f.fecha AS Fecha, CONCAT(f.tipo_factura, ' ', f.tipo, ' ', f.nro_factura) AS Comprobante, CONCAT(e.apellido, ' ', e.nombre) AS Cliente," &
               " u.usuario AS Vendedor, fl.cod_bar AS Codigo, fl.descripcion AS Descripcion, fl.cantidad AS Cantidad, fl.precio AS Precio," &
               " fl.bonificacion AS Bonificacion, fl.cantidad * fl.precio - fl.bonificacion AS Importe" &
               " FROM factura f JOIN factura_linea fl ON fl.factura_id = f.id LEFT JOIN entidad e ON e.id = f.entidad_id LEFT JOIN usuario u ON u.id = f.usuario_id" &
               " WHERE f.tipo_factura = 'VENTA' AND f.anulado = 0 AND f.fecha >= @p0 AND f.fecha < @p1 AND (@p2 IS NULL OR f.conciliado = @p2)" &
               " ORDER BY f.fecha, f.id, fl.id",
               desde.Date, hasta.Date.AddDays(1), conciliado)
        If exportar Then exportarExcel = DirectCast(tblDatos.DataSource, DataTable)
    End Sub

End Class
