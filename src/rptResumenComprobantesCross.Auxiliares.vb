' Turns remito rows into report summary rows and matches points of sale by id; Option Compare Text
' makes the "INTERNO" and "INGRESO" checks below ignore case.
Option Compare Text

Imports modEntidad
Imports modEntities
Imports modFunciones
Imports Telerik.Reporting
Partial Public Class rptResumenComprobantesCross
    Inherits Telerik.Reporting.Report

    Partial Friend NotInheritable Class RemitoRowBuilder
        ''' <summary>
        ''' Both fields must be set before BuildRow runs, because it reads them both.
        ''' </summary>
        Public sucursalActual As sucursal
        Public reporte As rptResumenComprobantesCross

        ''' <summary>
        ''' An internal incoming remito is dated by its delivery date, and any other by fechahora.
        ''' The code joins "40", the first character of pertenece, and "1" for INGRESO or "2"
        ''' otherwise. An annulled remito gives 1, others 0.
        ''' </summary>
        Friend Function BuildRow(a As FilaRemitoImporte(Of String, remito, Decimal, Decimal, String)) As FilaResumenComprobante(Of String, Date, String, String, Decimal, Decimal, Decimal, Decimal, String, Integer, String, String, Decimal, Integer, String, Boolean, String, String, String, String)
            Return New FilaResumenComprobante(Of String, Date, String, String, Decimal, Decimal, Decimal, Decimal, String, Integer, String, String, Decimal, Integer, String, Boolean, String, String, String, String)(a.vTipoComprobante & " " & a.r.v_Tipo, If(a.r.vPertenece = "INTERNO" And a.r.v_Tipo = "INGRESO", a.r.entregado.Date, a.r.fechahora.Date), a.r.num_remito, a.r.vContraparte(sucursalActual.id), a.r.v_SumaCantidad, a.descuento, a.total, 0, a.r.v_Tipo, If(a.r.anulado, 1, 0), a.vTipoComprobante, "", 0, a.r.pto_vta_id, reporte.getPtoVtaNro(a.r.pto_vta_id), False, "40" & a.pertenece.First & If(a.r.v_Tipo = "INGRESO", "1", "2"), "", "", "")
        End Function

    End Class

    Friend NotInheritable Class PtoVtaMatcher

        Public ptoVtaId As Integer

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Compares against ptoVtaId, which stays 0 unless it is set first.
        ''' </summary>
        Friend Function IsMatch(x As pto_vta) As Boolean
            Return x.id = ptoVtaId
        End Function
    End Class

End Class
