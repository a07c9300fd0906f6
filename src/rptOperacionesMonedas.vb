Imports modEntities

''' <summary>
''' Compra/Venta de Moneda Extranjera: the lines of the currency operations of the period at the branches, not
''' annulled; a line that takes a currency in (positive amount) is a COMPRA, one that gives it out a VENTA.
''' Tipo "" lists both; conciliado Nothing takes every operation, else those whose entries are (not) reconciled.
''' </summary>
Public Class rptOperacionesMonedas
    Inherits RptListado

    Public Sub New()
        MyBase.New("Compra/Venta de Moneda Extranjera")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal tipo As String, ByVal sucursales As List(Of sucursal), ByVal conciliado As Boolean?)
        If tipo <> "" Then txtTitulo.Value = tipo & " de Moneda Extranjera"
        Dim Tipo_ = "IF(l.importe > 0, 'COMPRA', 'VENTA')"
        Cargar(Periodo(desde, hasta) & " - " & String.Join(", ", sucursales.Select(Function(s) s.nombre)),
               "SELECT o.fecha AS Fecha, o.nro_operacion AS Numero, " & Tipo_ & " AS Tipo, CONCAT(e.apellido, ' ', e.nombre) AS Entidad, m.nombre AS Moneda," &
               " ABS(l.importe) AS Importe, l.cotizacion AS Cotizacion, ABS(l.importe * l.cotizacion) AS Pesos, s.nombre AS Sucursal" &
               " FROM operacion_moneda o JOIN operacion_moneda_linea l ON l.operacion_moneda_id = o.id JOIN proceso pr ON pr.id = o.proceso_id" &
               " LEFT JOIN entidad e ON e.id = o.entidad_id LEFT JOIN moneda m ON m.id = l.moneda_id LEFT JOIN sucursal s ON s.id = pr.sucursal_id" &
               " WHERE o.fecha >= @p0 AND o.fecha < @p1 AND o.proceso_anulado_id = 0 AND pr.sucursal_id IN (@p2)" &
               If(tipo <> "", " AND " & Tipo_ & " = @p3", "") &
               If(conciliado.HasValue, " AND EXISTS (SELECT 1 FROM libro_diario ld WHERE ld.proceso_id = o.proceso_id AND ld.conciliado = @p4)", "") &
               " ORDER BY o.fecha, o.nro_operacion, l.id",
               desde.Date, hasta.Date.AddDays(1), sucursales.Select(Function(s) s.id).ToList, tipo, conciliado.GetValueOrDefault)
    End Sub

End Class
