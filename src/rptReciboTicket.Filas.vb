''' <summary>A payment row of rptReciboTicket's ctbPagos, named as its cells read it: the payment's id, its label and its amount in pesos.</summary>
Friend NotInheritable Class FilaPagoRecibo(Of TId, TDescripcion, TImporte)
    Public Property id As TId
    Public Property vDescripcionPago As TDescripcion
    Public Property vImportePago As TImporte

    Public Sub New(id As TId, vDescripcionPago As TDescripcion, vImportePago As TImporte)
        Me.id = id : Me.vDescripcionPago = vDescripcionPago : Me.vImportePago = vImportePago
    End Sub
End Class
