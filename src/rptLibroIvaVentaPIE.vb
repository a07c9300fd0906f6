''' <summary>
''' The totals section of RptLibroIVAVentaCross (parameter "LIBRO IVA VENTA TOTALES"): the amounts of its cross
''' table's rows summed by column, per voucher type and per client's IVA condition.
''' </summary>
Public Class rptLibroIvaVentaPIE
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
    Friend WithEvents tblTipoComprobante As New Telerik.Reporting.Table With {.Name = "tblTipoComprobante"}
    Friend WithEvents tblCondicionIva As New Telerik.Reporting.Table With {.Name = "tblCondicionIva"}

    Public Sub New()
        detail.Items.AddRange({tblTipoComprobante, tblCondicionIva})
        Items.Add(detail)
    End Sub

    Public Sub CargarDatos(ByVal Lineas As IList)
        Dim Filas = Lineas.Cast(Of Object).ToList
        tblTipoComprobante.DataSource = (From l In Filas Group By Tipo = CStr(l.comprobante_tipo), Columna = CStr(l.dato) Into Importe = Sum(CDec(l.importe))).ToList
        tblCondicionIva.DataSource = (From l In Filas Group By Condicion = CStr(l.iva), Columna = CStr(l.dato) Into Importe = Sum(CDec(l.importe))).ToList
    End Sub

End Class
