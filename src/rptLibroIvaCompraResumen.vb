Imports modEntities

''' <summary>Libro Compras Resumido: the purchase invoices of the period summed by VAT rate (credit notes subtract).</summary>
Public Class rptLibroIvaCompraResumen
    Inherits RptListado

    Public Sub New(ByVal ClsVarSess As ClsVariablesSesion)
        MyBase.New("Libro Compras Resumido")
        ' Stores the session in the shared instance before any loading.
        ClsVariablesSesion.Instancia = ClsVarSess
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        ' Line amounts include tax, so the net is amount ÷ (1 + (iva + suntuario) / 100). For
        ' example, 1210 at iva 21 with no suntuario gives a net of 1000 and IVA of 210. The DATE()
        ' comparison includes both end days.
        Cargar(Periodo(desde, hasta),
               "SELECT x.iva AS Alicuota, SUM(x.neto) AS Neto, SUM(x.neto * x.iva / 100) AS Iva, SUM(x.neto * (1 + x.iva / 100)) AS Total" &
               " FROM (SELECT fl.iva, (fl.cantidad * fl.precio - fl.bonificacion) / (1 + (fl.iva + fl.suntuario) / 100) * IF(f.tipo_factura = @p2, -1, 1) AS neto" &
               " FROM factura f JOIN factura_linea fl ON fl.factura_id = f.id" &
               " WHERE f.tipo_factura IN (@p3) AND f.anulado = 0 AND DATE(f.fecha) BETWEEN @p0 AND @p1) x" &
               " GROUP BY x.iva ORDER BY x.iva",
               desde.Date, hasta.Date, "NC COMPRA", {"COMPRA", "NC COMPRA", "ND COMPRA"})
    End Sub

End Class
