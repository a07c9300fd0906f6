''' <summary>Subreport: the payments of a payment order by payment form (rptPagoProveedores).</summary>
Public Class rptLstPagos
    Inherits RptSubListado(Of modEntities.pago_prov)

    Public Sub New()
        MyBase.New("rptLstPagos", 3.3R, {"Forma de pago", "=Forma_pago.nombre"}, {"Detalle", "=detalle"}, {"Importe", "=importe"})
    End Sub
End Class
