Namespace Global.modEntities

    ''' <summary>A withholding or charge that card settlements deduct, booked to cuenta_id.</summary>
    Public Class tarjeta_percepcion
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property tipo As String = ""
        Public Property cuenta_id As Integer

        Private _Cuenta As cuenta
        Public ReadOnly Property Cuenta As cuenta
            Get
                ' The account this withholding kind is booked to, from cuenta_id; settlement
                ' totals group withholdings by this kind's id through
                ' tarjeta_liquidacion_gasto.tarjeta_percepcion_id.
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
        End Property

    End Class

End Namespace
