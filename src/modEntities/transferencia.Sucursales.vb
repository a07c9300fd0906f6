Namespace Global.modEntities

    Partial Public Class transferencia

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
