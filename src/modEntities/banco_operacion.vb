Namespace Global.modEntities

    ''' <summary>A deposit or withdrawal between bank accounts (table banco_operacion).</summary>
    Public Class banco_operacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property proceso_id As Integer
        Public Property banco_sucursal_cuenta_origen_id As Integer
        Public Property banco_sucursal_cuenta_destino_id As Integer

        Private _Banco_sucursal_cuenta_origen As banco_sucursal_cuenta
        Public ReadOnly Property Banco_sucursal_cuenta_origen As banco_sucursal_cuenta
            Get
                Return Referencia(_Banco_sucursal_cuenta_origen, "banco_sucursal_cuenta", banco_sucursal_cuenta_origen_id)
            End Get
        End Property

        Private _Banco_sucursal_cuenta_destino As banco_sucursal_cuenta
        Public ReadOnly Property Banco_sucursal_cuenta_destino As banco_sucursal_cuenta
            Get
                Return Referencia(_Banco_sucursal_cuenta_destino, "banco_sucursal_cuenta", banco_sucursal_cuenta_destino_id)
            End Get
        End Property
    End Class

End Namespace
