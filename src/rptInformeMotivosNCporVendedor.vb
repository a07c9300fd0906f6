Imports modEntities

''' <summary>Informe de Motivos de NC por Vendedores: per seller and reason (the note's observation), the credit notes issued between two dates, how many and their amount.</summary>
Public Class rptInformeMotivosNCporVendedor
    Inherits RptListado

    Public Sub New()
        MyBase.New("Informe de Motivos de NC por Vendedores")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        Cargar(Periodo(desde, hasta),
               "SELECT u.usuario AS Vendedor, f.observacion AS Motivo, COUNT(*) AS Cantidad," &
               " SUM((SELECT IFNULL(SUM(fl.cantidad * fl.precio - fl.bonificacion), 0) FROM factura_linea fl WHERE fl.factura_id = f.id)) AS Importe" &
               " FROM factura f LEFT JOIN usuario u ON u.id = f.usuario_id" &
               " WHERE f.tipo_factura = 'NOTA DE CREDITO' AND f.anulado = 0 AND f.fecha >= @p0 AND f.fecha < @p1" &
               " GROUP BY f.usuario_id, u.usuario, f.observacion ORDER BY Vendedor, Motivo",
               desde.Date, hasta.Date.AddDays(1))
    End Sub

End Class
