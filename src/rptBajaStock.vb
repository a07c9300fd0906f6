Imports modEntities

''' <summary>Listado Baja de Stock: the lines of the stock write-offs (comprobantes BAJA DE STOCK) of the period, of the reconciled state chosen (Nothing: both).</summary>
Public Class rptBajaStock
    Inherits RptListado

    Public Sub New()
        MyBase.New("Listado Baja de Stock")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal conciliado As Boolean?)
        Cargar(Periodo(desde, hasta),
               "SELECT f.fecha AS Fecha, f.nro_factura AS Comprobante, p.cod_bar AS Codigo, IF(fl.descripcion = '', p.descripcion, fl.descripcion) AS Producto," &
               " fl.cantidad AS Cantidad, f.observacion AS Motivo, u.usuario AS Usuario" &
               " FROM factura f JOIN factura_linea fl ON fl.factura_id = f.id LEFT JOIN producto p ON p.id = fl.producto_id LEFT JOIN usuario u ON u.id = f.usuario_id" &
               " WHERE f.tipo_factura = 'BAJA DE STOCK' AND f.anulado = 0 AND f.fecha >= @p0 AND f.fecha < @p1 AND (@p2 IS NULL OR f.conciliado = @p2)" &
               " ORDER BY f.fecha, f.id, fl.id",
               desde.Date, hasta.Date.AddDays(1), conciliado)
    End Sub

End Class
