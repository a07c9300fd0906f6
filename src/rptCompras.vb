Imports modEntities

''' <summary>Compras: the purchase invoices of the period, of every branch.</summary>
Public Class rptCompras
    Inherits RptListado

    Public Sub New()
        MyBase.New("Compras")
    End Sub

    Public Sub CargarDatos(ByVal desde As Date, ByVal hasta As Date)
        txtFechas.Value = Periodo(desde, hasta)
        ' Each invoice becomes a row with its date, a voucher label made of invoice type, type and
        ' number joined by single spaces, the supplier's name and the invoice total.
        tblDatos.DataSource = factura.FillListByCompras(desde, hasta, "AMBOS", True, 0, Nothing).
            Select(Function(f) New With {.Fecha = f.fecha, .Comprobante = f.tipo_factura & " " & f.tipo & " " & f.nro_factura, .Proveedor = f.Entidad.ApeyNom, .Total = f.v_TotalFactura}).ToList
    End Sub

End Class
