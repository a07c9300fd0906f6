Namespace Global.modEntities

    ''' <summary>
    ''' A formula of a card (tarjeta_cobro_id 0: of its settlements) or of a charge plan (of its
    ''' coupons): coeficiente of the amount booked to cuenta_id.
    ''' </summary>
    Public Class tarjeta_cuenta
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tarjeta_id As Integer
        Public Property tarjeta_cobro_id As Integer
        Public Property cuenta_id As Integer
        Public Property coeficiente As Decimal = 1

        Private _Tarjeta_cobro As tarjeta_cobro
        Public ReadOnly Property Tarjeta_cobro As tarjeta_cobro
            Get
                Return Referencia(_Tarjeta_cobro, "tarjeta_cobro", tarjeta_cobro_id)
            End Get
        End Property

        Private _Tarjeta As tarjeta
        ''' <summary>The card, directly or through the charge plan.</summary>
        Public ReadOnly Property Tarjeta As tarjeta
            Get
                Return Referencia(_Tarjeta, "tarjeta", If(tarjeta_id > 0, tarjeta_id, Tarjeta_cobro.tarjeta_id))
            End Get
        End Property

        Public ReadOnly Property v_TarjetaNombre As String
            Get
                Return Tarjeta.nombre
            End Get
        End Property

        Public ReadOnly Property v_plan_cuotas As Integer
            Get
                Return Tarjeta_cobro.cuota
            End Get
        End Property

    End Class

End Namespace
