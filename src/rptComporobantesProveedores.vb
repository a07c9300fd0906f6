Imports modEntities

''' <summary>Comprobantes Factura de Proveedores: the supplier invoices of the period, of the chosen types, with their totals.</summary>
Public Class rptComporobantesProveedores
    Inherits RptListado

    ''' <summary>
    ''' Replaces the shared session instance, so every later read of ClsVariablesSesion.Instancia
    ''' sees the session passed here.
    ''' </summary>
    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Comprobantes Factura de Proveedores")
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date, ByVal tipos As List(Of String), ByVal conciliado As Boolean?)
        ' Each line totals quantity times price minus its discount, rounded to two decimals before
        ' the sum; for example 2 * 5 - 1 gives 9. The LEFT JOIN with COALESCE gives 0 for an
        ' invoice with no lines. A null conciliado accepts reconciled and unreconciled invoices
        ' alike, and both date ends are inclusive by calendar day.
        Cargar(Periodo(desde, hasta),
               "SELECT f.fecha AS Fecha, f.tipo_factura AS Tipo, CONCAT(f.tipo, ' ', f.nro_factura) AS Comprobante, TRIM(CONCAT(e.apellido, ' ', e.nombre)) AS Proveedor," &
               " COALESCE(SUM(ROUND(fl.cantidad * fl.precio - fl.bonificacion, 2)), 0) AS Total" &
               " FROM factura f JOIN entidad e ON e.id = f.entidad_id LEFT JOIN factura_linea fl ON fl.factura_id = f.id" &
               " WHERE DATE(f.fecha) BETWEEN @p0 AND @p1 AND f.tipo_factura IN (@p2) AND f.anulado = 0 AND (@p3 IS NULL OR f.conciliado = @p3)" &
               " GROUP BY f.id, f.fecha, f.tipo_factura, f.tipo, f.nro_factura, e.apellido, e.nombre ORDER BY f.fecha, f.id",
               desde.Date, hasta.Date, tipos, conciliado)
    End Sub

End Class
