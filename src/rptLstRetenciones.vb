''' <summary>Subreport: the withholdings of a payment order (rptPagoProveedores).</summary>
Public Class rptLstRetenciones
    Inherits RptSubListado(Of modEntities.orden_pago_retencion)

    Public Sub New()
        MyBase.New("rptLstRetenciones", 3.3R, {"Retención", "=Retencion.nombre"}, {"Nro", "=nro_retencion"}, {"Importe", "=importe_retenido"})
    End Sub
End Class
