Imports modEntities

''' <summary>Informe Total Anual de Ventas por Mes: per product category, the sales of each month of the chosen year and of the current one, of a seller and a client when given.</summary>
Public Class rptInformeTotalAnualVentasporMes
    Inherits RptListado

    Public Sub New()
        MyBase.New("Informe Total Anual de Ventas por Mes")
    End Sub

    Public Sub CargarDatos(ByVal anio As Date, ByVal vendedor As usuario, ByVal cliente As cliente)
        ' Builds twelve pivot columns. For m = 3, only rows dated in March add their line net
        ' (cantidad × precio − bonificacion) and all others add 0. Each column is named with the
        ' current culture's abbreviated month name, backquoted so the name is accepted as an
        ' identifier.
        Dim Meses = String.Join(",", Enumerable.Range(1, 12).Select(Function(m) " CAST(SUM(CASE WHEN MONTH(f.fecha) = " & m & " THEN fl.cantidad * fl.precio - fl.bonificacion ELSE 0 END) AS DECIMAL(18,2)) AS `" & Globalization.CultureInfo.CurrentCulture.DateTimeFormat.GetAbbreviatedMonthName(m) & "`"))
        ' 0 means no seller or client, and the query's "@p2 = 0 OR" and "@p3 = 0 OR" tests then
        ' let every invoice through.
        Dim VendedorId = If(vendedor Is Nothing, 0, vendedor.id)
        Dim ClienteId = If(cliente Is Nothing, 0, cliente.id)
        ' Gives one row per rubro and year. When the chosen year is the current one, IN gets the
        ' same year twice and only one row per rubro results. Lines without a rubro are grouped
        ' under an empty name.
        Cargar("Años " & anio.Year & " y " & ClsMain.FechaHoy.Year &
               If(VendedorId > 0, vbCrLf & "Vendedor: " & vendedor.ApeyNom, "") &
               If(ClienteId > 0, vbCrLf & "Cliente: " & cliente.AyN, ""),
               "SELECT IFNULL(r.descripcion, '') AS Rubro, YEAR(f.fecha) AS Anio," & Meses & ", CAST(SUM(fl.cantidad * fl.precio - fl.bonificacion) AS DECIMAL(18,2)) AS Total" &
               " FROM factura f JOIN factura_linea fl ON fl.factura_id = f.id LEFT JOIN producto p ON p.id = fl.producto_id LEFT JOIN rubro r ON r.id = p.rubro_id" &
               " WHERE f.tipo_factura = 'VENTA' AND f.anulado = 0 AND YEAR(f.fecha) IN (@p0, @p1)" &
               " AND (@p2 = 0 OR f.usuario_id = @p2) AND (@p3 = 0 OR f.entidad_id = @p3)" &
               " GROUP BY r.descripcion, YEAR(f.fecha) ORDER BY Rubro, Anio",
               anio.Year, ClsMain.FechaHoy.Year, VendedorId, ClienteId)
    End Sub

End Class
