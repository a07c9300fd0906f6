''' <summary>Subreport: the lines a payment order pays (rptPagoProveedores).</summary>
Public Class rptLstResumen
    Inherits RptSubListado(Of modEntities.orden_pago_linea)

    Public Sub New()
        MyBase.New("rptLstResumen", 3.3R, {"Comprobante", "=nroComprobante"}, {"Importe", "=importe"})
    End Sub
End Class
