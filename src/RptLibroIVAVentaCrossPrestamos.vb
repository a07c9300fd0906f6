Imports modEntities

''' <summary>Libro Iva Venta of a branch: each sales invoice of the period with its net, VAT and total (credit notes subtract).</summary>
Public Class RptLibroIVAVentaCrossPrestamos
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Libro Iva Venta")
        ' RptListado.Cargar opens its connection through ClsVariablesSesion.Instancia.getConn, so
        ' the session is stored here, before CargarDatos can run.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal Sucursal As sucursal)
        ' Values bind in order: @p0 and @p1 are the dates, @p2 is the branch, @p3 is the three
        ' sales operations, and @p4 is the credit note type that flips the signs. Line prices
        ' include VAT and suntuario, so neto strips both. For example, 2 units at 121 with 21%
        ' VAT, no suntuario and no discount give neto 200, Iva 42 and Total 242, or -200, -42 and
        ' -242 for a NOTA DE CREDITO. Grouping by f.id gives one row per invoice.
        Cargar(Periodo(desde, hasta) & " - " & Sucursal.nombre,
               "SELECT DATE(f.fecha) AS Fecha, CONCAT(f.tipo_factura, ' ', f.tipo, ' ', f.nro_factura) AS Comprobante, CONCAT(e.apellido, ' ', e.nombre) AS Cliente, e.cuil AS Cuit," &
               " SUM(x.neto) * IF(f.tipo_factura = @p4, -1, 1) AS Neto, SUM(x.neto * x.iva / 100) * IF(f.tipo_factura = @p4, -1, 1) AS Iva," &
               " SUM(x.neto * (1 + x.iva / 100)) * IF(f.tipo_factura = @p4, -1, 1) AS Total" &
               " FROM factura f JOIN entidad e ON e.id = f.entidad_id" &
               " JOIN (SELECT fl.factura_id, fl.iva, (fl.cantidad * fl.precio - fl.bonificacion) / (1 + (fl.iva + fl.suntuario) / 100) AS neto FROM factura_linea fl) x ON x.factura_id = f.id" &
               " WHERE f.tipo_factura IN (@p3) AND f.anulado = 0 AND f.sucursal_id = @p2 AND DATE(f.fecha) BETWEEN @p0 AND @p1" &
               " GROUP BY f.id, f.fecha, f.tipo_factura, f.tipo, f.nro_factura, e.apellido, e.nombre, e.cuil ORDER BY f.fecha, f.nro_factura",
               desde.Date, hasta.Date, Sucursal.id, {"VENTA", "NOTA DE CREDITO", "NOTA DE DEBITO"}, "NOTA DE CREDITO")
    End Sub

End Class
