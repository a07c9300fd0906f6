Namespace Global.modEntities

    ''' <summary>An expense type, booked to cuenta_id.</summary>
    Public Class gasto_tipo
        Inherits EntidadBase

        Public Property id As Integer
        Public Property descripcion As String = ""
        Public Property pertenece As String = ""
        Public Property tipo As String = ""
        Public Property cuenta_id As Integer
        Public Property centro_costo_id As Integer

        Private _Cuenta As cuenta
        Public ReadOnly Property Cuenta As cuenta
            Get
                ' The account is resolved from cuenta_id through Referencia. gasto.v_cuentasNeto
                ' reads it for every expense line that has a type.
                Return Referencia(_Cuenta, "cuenta", cuenta_id)
            End Get
        End Property

    End Class

End Namespace
