Namespace Global.modEntities

    ''' <summary>A payment into or out of a bank account (table pago_cuenta).</summary>
    Public Class pago_cuenta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property banco_sucursal_cuenta_id As Integer
        ''' <summary>
        ''' The amount is kept as a plain decimal, with no currency key on this row.
        ''' </summary>
        Public Property importe As Decimal

        Private _Banco_sucursal_cuenta As banco_sucursal_cuenta
        ''' <summary>
        ''' The getter resolves the account through Referencia from banco_sucursal_cuenta_id. The
        ''' setter writes the field the getter hands to Referencia, so a caller can supply the
        ''' account object directly.
        ''' </summary>
        Public Property Banco_sucursal_cuenta As banco_sucursal_cuenta
            Get
                Return Referencia(_Banco_sucursal_cuenta, "banco_sucursal_cuenta", banco_sucursal_cuenta_id)
            End Get
            Set(value As banco_sucursal_cuenta)
                _Banco_sucursal_cuenta = value
            End Set
        End Property

    End Class

End Namespace
