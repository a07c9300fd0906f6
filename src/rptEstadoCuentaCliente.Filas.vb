''' <summary>A line of rptEstadoCuentaCliente, named as its detail binds it.</summary>
Friend NotInheritable Class FilaMovimientoCliente(Of T0, T1, T2, T3, T4, T5, T6, T7)
    ''' <summary>
    ''' Each property takes its type from its own type parameter, so whoever creates a row must name
    ''' all eight types explicitly.
    ''' </summary>
    Public Property id As T0
    Public Property Fecha As T1
    Public Property detalle As T2
    Public Property comprobante As T3
    Public Property cuota_cuotas As T4
    Public Property importe As T5
    Public Property vencimiento As T6
    Public Property observaciones As T7

    ''' <summary>
    ''' The arguments are stored by position, so they must be passed in this order.
    ''' </summary>
    Public Sub New(id As T0, Fecha As T1, detalle As T2, comprobante As T3, cuota_cuotas As T4, importe As T5, vencimiento As T6, observaciones As T7)
        Me.id = id : Me.Fecha = Fecha : Me.detalle = detalle : Me.comprobante = comprobante
        Me.cuota_cuotas = cuota_cuotas : Me.importe = importe : Me.vencimiento = vencimiento : Me.observaciones = observaciones
    End Sub
End Class
