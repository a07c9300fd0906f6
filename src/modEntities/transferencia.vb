Namespace Global.modEntities

    ''' <summary>A cash transfer from one branch to another: sent by proceso_id, received by proceso_recibido_id.</summary>
    Public Class transferencia
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property proceso_recibido_id As Integer
        Public Property sucursal_origen_id As Integer
        Public Property sucursal_destino_id As Integer
        Public Property nro_transferencia As Integer

        Private _SucursalOrigen As sucursal
        Public ReadOnly Property SucursalOrigen As sucursal
            Get
                Return Referencia(_SucursalOrigen, "sucursal", sucursal_origen_id)
            End Get
        End Property

        Private _SucursalDestino As sucursal
        Public ReadOnly Property SucursalDestino As sucursal
            Get
                Return Referencia(_SucursalDestino, "sucursal", sucursal_destino_id)
            End Get
        End Property

    End Class

End Namespace
