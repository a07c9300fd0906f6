Namespace Global.modEntities

    ''' <summary>A vehicle's check at a work order (table vehiculo_estado); the tyres' values are in its adicional JSON.</summary>
    Public Class vehiculo_estado
        Inherits EntidadBase

        Public Property id As Integer
        Public Property vehiculo_id As Integer
        Public Property orden_id As Integer
        Public Property fechahora As Date
        Public Property km_actual As Decimal
        Public Property km_promedio As Decimal
        Public Property adicional As String = ""

        Private _Vehiculo As vehiculo
        Public Property Vehiculo As vehiculo
            Get
                Return Referencia(_Vehiculo, "vehiculo", vehiculo_id)
            End Get
            Set(value As vehiculo)
                _Vehiculo = value
            End Set
        End Property

    End Class

End Namespace
