Namespace Global.modEntities

    ''' <summary>The pick-up of a delivery-order line by a delivery note (table orden_entrega_retiro_linea).</summary>
    Public Class orden_entrega_retiro_linea
        Inherits EntidadBase

        Public Property id As Integer
        Public Property orden_entrega_linea_id As Integer
        ''' <summary>
        ''' The quantity this row picked up; orden_entrega_linea subtracts the sum of these rows
        ''' from its own cantidad to get what is still pending.
        ''' </summary>
        Public Property cantidad As Decimal

        Private _Orden_entrega_linea As orden_entrega_linea
        ''' <summary>
        ''' The setter lets a caller attach a line already in memory, so the getter passes a filled
        ''' field to Referencia.
        ''' </summary>
        Public Property Orden_entrega_linea As orden_entrega_linea
            Get
                Return Referencia(_Orden_entrega_linea, "orden_entrega_linea", orden_entrega_linea_id)
            End Get
            Set(value As orden_entrega_linea)
                _Orden_entrega_linea = value
            End Set
        End Property

    End Class

End Namespace
