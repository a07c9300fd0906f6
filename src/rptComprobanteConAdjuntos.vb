' Combines a sale invoice report with its attachment reports into one book. Armar asks getAdjuntos
' for attachments and, only when there are some, builds the book through CargarDatos, which adds
' the invoice first and then each attachment. Text comparison makes the tipo_factura and
' attachment-name checks case-insensitive.
Option Compare Text
Option Strict Off

Imports Telerik.Reporting
Imports modEntities

Public Class rptComprobanteConAdjuntos
    Inherits ReportBook

    ''' <summary>
    ''' Retorna el reporte con sus adjuntos, o el reporte original si no tiene adjuntos
    ''' </summary>
    Public Shared Function Armar([rptFactura] As Report, [Factura] As factura) As IReportDocument
        If rptFactura Is Nothing Then Return rptFactura

        Dim adjuntos = rptComprobanteConAdjuntos.getAdjuntos([Factura])
        If adjuntos.Any = False Then Return rptFactura

        Dim report As New rptComprobanteConAdjuntos
        report.CargarDatos(rptFactura, adjuntos)
        Return report
    End Function

    Public Shared Function getAdjuntos([Factura] As factura) As List(Of Report)
        Dim res As New List(Of Report)

        ' A missing invoice or point of sale, or any type other than VENTA, gives an empty list,
        ' so Armar returns the invoice alone.
        If [Factura] Is Nothing OrElse [Factura].Pto_vta Is Nothing Then Return res
        If ([Factura].tipo_factura <> "VENTA") Then Return res

        For Each adj In [Factura].Pto_vta.vComprobanteFacturaAdjuntosAdic
            If adj = "AUTORIZACION DESCUENTO ECOM" Then
                If rptAutorizacionDescuento.Corresponde([Factura]) Then
                    Dim rptAdj As New rptAutorizacionDescuento
                    rptAdj.CargarDatos([Factura])
                    res.Add(rptAdj)
                End If
            End If
        Next

        Return res
    End Function

    Public Sub CargarDatos(rptFactura As Report, adjuntos As List(Of Report))

        ' Uses the report's Name when its DocumentName is blank or whitespace.
        DocumentName = If(String.IsNullOrWhiteSpace(rptFactura.DocumentName), rptFactura.Name, rptFactura.DocumentName)

        Agregar(rptFactura)
        For Each adj In adjuntos
            Agregar(adj)
        Next
    End Sub

    Private Sub Agregar(rpt As Report)
        ' Each report restarts its page numbering and page count, so the invoice and every
        ' attachment each show their own page 1 of N.
        rpt.PageNumberingStyle = PageNumberingStyle.ResetNumberingAndCount
        ReportSources.Add(New InstanceReportSource With {.ReportDocument = rpt})
    End Sub

End Class
