Namespace Global.modEntities

    ''' <summary>A charge plan of a card: its number of instalments (cuota).</summary>
    Public Class tarjeta_cobro
        Inherits EntidadBase

        Public Property id As Integer
        Public Property tarjeta_id As Integer
        Public Property nombre As String = ""
        ''' <summary>
        ''' Starts at 1, so a new plan counts as a single payment until set;
        ''' tarjeta_cuenta.v_plan_cuotas reads this value.
        ''' </summary>
        Public Property cuota As Integer = 1

        Private _Tarjeta As tarjeta
        Public Property Tarjeta As tarjeta
            Get
                Return Referencia(_Tarjeta, "tarjeta", tarjeta_id)
            End Get
            Set(value As tarjeta)
                _Tarjeta = value
            End Set
        End Property

        Private _lst_TarjetaCuenta As List(Of tarjeta_cuenta)
        ''' <summary>The coupon formulas of the plan.</summary>
        Public ReadOnly Property lst_TarjetaCuenta As List(Of tarjeta_cuenta)
            Get
                ' Gets the tarjeta_cuenta rows whose tarjeta_cobro_id equals this plan's id; for a
                ' plan with a nonzero id this leaves out the card's own rows, which carry 0.
                Return Hijos(_lst_TarjetaCuenta, "tarjeta_cuenta", "tarjeta_cobro_id", id)
            End Get
        End Property

    End Class

End Namespace
