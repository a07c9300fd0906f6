Namespace Global.modEntities

    ''' <summary>A bank operation of an operation (proceso_id): money from one bank account to another.</summary>
    Public Class banco_operacion
        Inherits EntidadBase

        Public Property id As Integer
        ''' <summary>
        ''' The operation under which the transfer is recorded.
        ''' </summary>
        Public Property proceso_id As Integer
        ''' <summary>
        ''' The origin and destination are both rows of banco_sucursal_cuenta, and each is resolved
        ''' from its own id.
        ''' </summary>
        Public Property banco_sucursal_cuenta_origen_id As Integer
        Public Property banco_sucursal_cuenta_destino_id As Integer

        ''' <summary>
        ''' _Origen and _Destino are separate holders, so the two lookups against the same table
        ''' never share a field.
        ''' </summary>
        Private _Origen As banco_sucursal_cuenta
        Public ReadOnly Property Banco_sucursal_cuenta_origen As banco_sucursal_cuenta
            Get
                Return Referencia(_Origen, "banco_sucursal_cuenta", banco_sucursal_cuenta_origen_id)
            End Get
        End Property

        Private _Destino As banco_sucursal_cuenta
        Public ReadOnly Property Banco_sucursal_cuenta_destino As banco_sucursal_cuenta
            Get
                Return Referencia(_Destino, "banco_sucursal_cuenta", banco_sucursal_cuenta_destino_id)
            End Get
        End Property

    End Class

End Namespace
