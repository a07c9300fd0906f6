Namespace Global.modEntities

    ''' <summary>A supplier payment with one of the company's cards (tarjeta_plastico_id): coupon cupon in cuotas.</summary>
    Public Class pago_prov_tarjeta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property pago_prov_id As Integer
        Public Property tarjeta_plastico_id As Integer
        Public Property cupon As String = ""
        ''' <summary>
        ''' Defaults to 1 instalment when the row is built without cuotas.
        ''' </summary>
        Public Property cuotas As Integer = 1

        Private _TarjetaPlastico As tarjeta_plastico
        Public ReadOnly Property TarjetaPlastico As tarjeta_plastico
            Get
                ' The company card is resolved through Referencia from tarjeta_plastico_id.
                Return Referencia(_TarjetaPlastico, "tarjeta_plastico", tarjeta_plastico_id)
            End Get
        End Property

        Public ReadOnly Property vDetalleCupon As String
            Get
                ' For example, cupon "123" and cuotas 3 give "Cupón 123 (3 cuotas)". The word
                ' "cuotas" is not singularised, so the default gives "(1 cuotas)".
                Return "Cupón " & cupon & " (" & cuotas & " cuotas)"
            End Get
        End Property

    End Class

End Namespace
