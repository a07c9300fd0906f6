' Binds the query rows to the crosstab, then fills three summary text boxes with net, exempt and
' non-taxed totals that count each invoice once, using the grouping key chosen by the parAgrupar
' parameter. It switches the page to landscape when the rows carry three or more distinct dato
' values. Depending on a stored setting, it either loads the footer subreport with the same rows
' or hides it. Option Compare Text makes the string comparisons below case-insensitive, so "cf"
' matches "CF".
Option Compare Text

Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports modEntities
Imports modEntities.ClsEnumerados

Partial Public Class RptLibroIVAVentaCross
    Inherits Telerik.Reporting.Report

    Private Sub CargarDataSource()
        Crosstab2.DataSource = consulta

        Dim agruparCalculo = Me.ReportParameters("parAgrupar").Value

        ' consulta must implement IList or this cast throws.
        Dim filas = CType(consulta, IList)

        Select Case agruparCalculo
            Case "CF"
                ' Rows are grouped by grouping key and invoice number, and only the first row's
                ' amount is kept, so an invoice spread over several rows counts once: three rows
                ' of invoice 100 with neto 50 add 50, not 150. C2 formats the sum as currency in
                ' the current culture.
                txtTotalNeto.Value = $"{(From linea In filas.Cast(Of Object) Group By agruparCFNroFac = linea.agruparCFNroFac, nro_factura = linea.nro_factura Into Group Select Group.First.neto).ToList.Sum(Function(valor) CDec(valor)):C2}"

                txtTotalExento.Value = $"{(From linea In filas.Cast(Of Object) Group By agruparCFNroFac = linea.agruparCFNroFac, nro_factura = linea.nro_factura Into Group Select Group.First.exento).ToList.Sum(Function(valor) CDec(valor)):C2}"

                txtTotalNoGravado.Value = $"{(From linea In filas.Cast(Of Object) Group By agruparCFNroFac = linea.agruparCFNroFac, nro_factura = linea.nro_factura Into Group Select Group.First.no_gravado).ToList.Sum(Function(valor) CDec(valor)):C2}"
            Case "LF"
                txtTotalNeto.Value = $"{(From linea In filas.Cast(Of Object) Group By agruparLFNroFac = linea.agruparLFNroFac, nro_factura = linea.nro_factura Into Group Select Group.First.neto).ToList.Sum(Function(valor) CDec(valor)):C2}"

                txtTotalExento.Value = $"{(From linea In filas.Cast(Of Object) Group By agruparLFNroFac = linea.agruparLFNroFac, nro_factura = linea.nro_factura Into Group Select Group.First.exento).ToList.Sum(Function(valor) CDec(valor)):C2}"

                txtTotalNoGravado.Value = $"{(From linea In filas.Cast(Of Object) Group By agruparLFNroFac = linea.agruparLFNroFac, nro_factura = linea.nro_factura Into Group Select Group.First.no_gravado).ToList.Sum(Function(valor) CDec(valor)):C2}"
            ' Any other parameter value, including empty, groups by invoice number alone.
            Case Else
                txtTotalNeto.Value = $"{(From linea In filas.Cast(Of Object) Group By nro_factura = linea.nro_factura Into Group Select Group.First.neto).ToList.Sum(Function(valor) CDec(valor)):C2}"

                txtTotalExento.Value = $"{(From linea In filas.Cast(Of Object) Group By nro_factura = linea.nro_factura Into Group Select Group.First.exento).ToList.Sum(Function(valor) CDec(valor)):C2}"

                txtTotalNoGravado.Value = $"{(From linea In filas.Cast(Of Object) Group By nro_factura = linea.nro_factura Into Group Select Group.First.no_gravado).ToList.Sum(Function(valor) CDec(valor)):C2}"
        End Select

        ' With fewer than three distinct dato values, the page orientation is left as it is.
        If (From linea In filas.Cast(Of Object) Select linea.dato Distinct).Count >= 3 Then
            Me.Report.PageSettings.Landscape = True
        End If

        ' "0" is the default passed in, and only "1" attaches the totals subreport.
        If parametro.GetValor("LIBRO IVA VENTA TOTALES", "0", "1=El Libro Iva Venta incluye una sección de totales por Tipo de Comprobante y por Condición del Cliente ante el Iva. 0=No incluye estos totales.", ClsEnumerados.Acceso.Reportes, "REPORTES") = "1" Then
            Dim rptPie As New rptLibroIvaVentaPIE
            ' The subreport gets the same rows as the crosstab, so its totals cover the same
            ' invoices.
            rptPie.CargarDatos(filas)
            srpPie.ReportSource = rptPie
        Else
            srpPie.Visible = False
        End If
    End Sub

End Class
