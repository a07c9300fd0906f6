Namespace Global.modEntities

    ''' <summary>A row of the table plan_financiacion: a financing plan of a payment form, and the account its interest posts to.</summary>
    Public Class plan_financiacion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property nombre As String = ""
        Public Property forma_pago_id As Integer
        Public Property cuenta_interes_id As Integer

        Private _FormaPago As forma_pago

        Public ReadOnly Property FormaPago As forma_pago
            Get
                Return Referencia(_FormaPago, "forma_pago", forma_pago_id)
            End Get
        End Property

        Private _CuentaInteres As cuenta

        Public ReadOnly Property CuentaInteres As cuenta
            Get
                Return Referencia(_CuentaInteres, "cuenta", cuenta_interes_id)
            End Get
        End Property

    End Class

End Namespace
